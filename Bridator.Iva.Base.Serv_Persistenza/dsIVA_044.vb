' Defines a typed ADO.NET DataSet holding one table, IVA_044, with a typed table class and a typed
' row class. The DataSet builds the table in InitClass, or rebuilds it from an XML schema when
' deserialized. In both cases it keeps a reference to the table in a private field. The table
' class creates its columns and a three-column primary key, and caches each DataColumn in a field.
' The row class reads and writes values through those cached columns and the base-class
' GetField/SetField helpers. After anything that replaces tables or columns (deserialization,
' Clone), InitVars must run again so that the cached fields point at the live table and columns.
Option Explicit On
Option Infer Off
Imports Bridator.Framework.Base.Serv_DefBase
''' <summary>
'''Classe tipizzata generata automaticamente
'''</summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_044
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. InitClass or InitVars assigns it. It stays
    ''' Nothing if a deserialized schema has no table named IVA_044.
    ''' </summary>
    Private dtIVA_044 As _IVA_044DataTable

    ''' <summary>
    ''' Normal construction path: the base constructor runs first, then InitClass adds the freshly
    ''' built IVA_044 table.
    ''' </summary>
    Public Sub New()

        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor: it rebuilds the schema from the serialized XML text before the
    ''' data is loaded.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strXmlSchema As String = info.GetValue("XmlSchema", GetType(String))
        If strXmlSchema IsNot Nothing Then
            ' DataSet creatasi tramite deserializzazione: XmlSchema valorizzato
            Dim ds As New DataSet
            ' Loads only the schema into a scratch DataSet; no rows are read here.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strXmlSchema)))
            ' The typed table is added before Merge so that Merge finds a table with this name and
            ' fills it, rather than creating a plain DataTable. This wrapper is built without
            ' columns; Merge with MissingSchemaAction.Add supplies them.
            If ds.Tables("IVA_044") IsNot Nothing Then
                Me.Tables.Add(New _IVA_044DataTable(ds.Tables("IVA_044")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after Merge, because the columns exist only then; InitVars binds the
            ' DataSet field and every column field by name.
            Me.InitVars()
        Else
            ' No schema text was serialized, so the table is built from scratch just as in the
            ' parameterless constructor.
            InitClass()
        End If
        ' Loads the serialized data into the tables that now exist; it needs the schema above to
        ' be in place first.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached table field by name. The table then re-binds its column fields, which
    ''' row properties use for every access.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_044 = CType(Me.Tables("IVA_044"), _IVA_044DataTable)
        If dtIVA_044 IsNot Nothing Then dtIVA_044.InitVars()
    End Sub

    ''' <summary>
    ''' Sets the DataSet name and constraint checking, then creates the typed table and registers it
    ''' in Tables. With EnforceConstraints True, a duplicate key raises an error as soon as it
    ''' happens.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_044"
        Me.EnforceConstraints = True
        dtIVA_044 = New _IVA_044DataTable
        Me.Tables.Add(dtIVA_044)
    End Sub

    ''' <summary>
    ''' Returning False keeps Tables out of designer serialization; the table is rebuilt by the
    ''' constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans Tables for a table whose runtime type equals objtype exactly; a subclass does not
    ''' match. Returns Nothing when no table matches, for example
    ''' GetTabellaByType(GetType(DataTable)) here.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dtb As DataTable
        For Each dtb In Me.Tables
            If Equals(dtb.GetType(), objtype) Then
                Return dtb
            End If
        Next
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables, so it depends on InitClass or InitVars
    ''' having run.
    ''' </summary>
    Public ReadOnly Property _IVA_044() As _IVA_044DataTable
        Get
            Return dtIVA_044
        End Get
    End Property

    ''' <summary>
    ''' The base Clone yields an instance of this same runtime type, which makes the cast valid.
    ''' InitVars then re-binds the field to the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dsIVA_044 As dsIVA_044
        dsIVA_044 = CType(MyBase.Clone, dsIVA_044)
        dsIVA_044.InitVars()
        Return dsIVA_044
    End Function
    ''' <summary>
    ''' Typed table: owns the column definitions, the primary key, typed row creation and typed
    ''' access to rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_044DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        ''' <summary>
        ''' Column fields are filled by InitClass when the table is built, or by InitVars after a
        ''' schema merge or Clone. Row properties read them on every access.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcS20c1 As DataColumn
        Private dcS20c2 As DataColumn
        Private dcS21c1 As DataColumn
        Private dcS21c2 As DataColumn
        Private dcS22c1 As DataColumn
        Private dcS22DiCui As DataColumn
        Private dcS30 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used when building from scratch: the columns are created first, then the base-class
        ''' properties are set.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_044")
            InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Used during deserialization: only the name and base-class properties are set, and the
        ''' columns arrive later through the DataSet's Merge. Both constructors set the same five
        ''' properties, so either path gives the same settings.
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
        ''' Looks columns up by name. A column missing from a merged schema leaves its field
        ''' Nothing, and the matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcCalcolo = Me.Columns("Calcolo")
            dcS20c1 = Me.Columns("S20c1")
            dcS20c2 = Me.Columns("S20c2")
            dcS21c1 = Me.Columns("S21c1")
            dcS21c2 = Me.Columns("S21c2")
            dcS22c1 = Me.Columns("S22c1")
            dcS22DiCui = Me.Columns("S22DiCui")
            dcS30 = Me.Columns("S30")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")
        End Sub
        ''' <summary>
        ''' Column order here fixes the column order of the table. MaxLength limits make an
        ''' over-long string assignment fail; for example, a 7-character DatVar is rejected because
        ''' its limit is 6.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Me.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Me.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Me.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property is metadata for code that reads ExtendedProperties. It does
            ' not by itself create a key.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Me.Columns.Add(dcChiaveCustom)
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcCalcolo)
            dcS20c1 = New DataColumn("S20c1", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS20c1)
            dcS20c2 = New DataColumn("S20c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS20c2)
            dcS21c1 = New DataColumn("S21c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS21c1)
            dcS21c2 = New DataColumn("S21c2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS21c2)
            dcS22c1 = New DataColumn("S22c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS22c1)
            dcS22DiCui = New DataColumn("S22DiCui", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS22DiCui)
            dcS30 = New DataColumn("S30", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(dcS30)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Me.Columns.Add(dcSys_NumArc)
            ' Sys_Identity cannot be null and numbers itself: the first row made by NewRow gets 1,
            ' the next 2, and so on.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Me.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and cannot be null, so it must be set before the row is
            ' added, or Rows.Add fails.
            dcSys_NumDic.AllowDBNull = False
            Me.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key on ChiavePadre,
            ' ChiaveCustom and Sys_NumArc. Those columns then reject nulls, the combination must
            ' be unique, and FindByKey depends on it.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_044", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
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
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        Public ReadOnly Property S20c1Column() As DataColumn
            Get
                Return dcS20c1
            End Get
        End Property
        Public ReadOnly Property S20c2Column() As DataColumn
            Get
                Return dcS20c2
            End Get
        End Property
        Public ReadOnly Property S21c1Column() As DataColumn
            Get
                Return dcS21c1
            End Get
        End Property
        Public ReadOnly Property S21c2Column() As DataColumn
            Get
                Return dcS21c2
            End Get
        End Property
        Public ReadOnly Property S22c1Column() As DataColumn
            Get
                Return dcS22c1
            End Get
        End Property
        Public ReadOnly Property S22DiCuiColumn() As DataColumn
            Get
                Return dcS22DiCui
            End Get
        End Property
        Public ReadOnly Property S30Column() As DataColumn
            Get
                Return dcS30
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
        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property


        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes every row an _IVA_044Row. An index
        ''' outside 0 to Count-1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_044Row
            Get
                Return CType(Me.Rows(index), _IVA_044Row)
            End Get
        End Property


        ''' <summary>
        ''' Same pattern as the DataSet's Clone: after the base copies the structure, InitVars
        ''' re-binds the column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As _IVA_044DataTable
            dt = CType(MyBase.Clone, _IVA_044DataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The new row is detached. Its Sys_Identity is already assigned, but it joins the table
        ''' only through Add_IVA_044Row.
        ''' </summary>
        Public Function New_IVA_044Row() As _IVA_044Row

            Return CType(Me.NewRow, _IVA_044Row)

        End Function

        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so no
        ''' deletion remains to be sent anywhere.
        ''' </summary>
        Public Sub Remove_IVA_044Row(ByVal row As _IVA_044Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the primary-key uniqueness and the not-null rules; a duplicate key or a
        ''' null Sys_NumDic throws here.
        ''' </summary>
        Public Sub Add_IVA_044Row(ByVal row As _IVA_044Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table directly. The items come back typed as Object, but each
        ''' is an _IVA_044Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        ''' <summary>
        ''' Called by NewRow, and for every row the table creates, so that rows are always the typed
        ''' subclass.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_044Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type to expect; it must match NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_044Row)
        End Function

        ''' <summary>
        ''' Looks up by primary key, with values in the constraint's column order: ChiavePadre,
        ''' ChiaveCustom, Sys_NumArc. Returns Nothing when nothing matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_044Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_044Row)
        End Function
    End Class
    ''' <summary>
    ''' Typed row: each property maps one column to a .NET type through the base-class field
    ''' helpers.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_044Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed table reference, cached once at construction so that property accessors need no
        ''' cast on each call.
        ''' </summary>
        Private dtIVA_044 As _IVA_044DataTable

        ''' <summary>
        ''' Rows are made only by the table's NewRowFromBuilder, so Me.Table is always an
        ''' _IVA_044DataTable here.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_044 = CType(Me.Table, _IVA_044DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Passes both the field value and the column name to the base helper, which
                ' produces the string result.
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.FLAGColumn), dtIVA_044.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.FLAGColumn), value, dtIVA_044.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.DatVarColumn), dtIVA_044.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.DatVarColumn), value, dtIVA_044.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.OraVarColumn), dtIVA_044.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.OraVarColumn), value, dtIVA_044.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.FlagEditColumn), dtIVA_044.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.FlagEditColumn), value, dtIVA_044.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.ChiavePadreColumn), dtIVA_044.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.ChiavePadreColumn), value, dtIVA_044.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.ChiaveCustomColumn), dtIVA_044.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.ChiaveCustomColumn), value, dtIVA_044.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Calcolo accepts only the values 0 and 1 on assignment.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIVA_044.CalcoloColumn), dtIVA_044.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the text form. 0 gives "0" and 1 gives "1",
                ' which are found, while 2 gives "2" and 10 gives "10", which are not. So only 0
                ' and 1 get through.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_044", value.ToString))
                    ' A rejected value shows a message box and leaves the stored value unchanged;
                    ' the caller gets no exception.
                    Return
                End If
                MyBase.SetField(Me(Me.dtIVA_044.CalcoloColumn), value, dtIVA_044.CalcoloColumn.ColumnName)
            End Set
        End Property
        Public Property S20c1() As Long
            Get
                ' The parameterless form always passes False as the third argument; the overload
                ' below lets the caller choose it.
                Return MyBase.GetFieldLong(Me(Me.dtIVA_044.S20c1Column), dtIVA_044.S20c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIVA_044.S20c1Column), value, dtIVA_044.S20c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only overload that passes bolNegative straight to GetFieldLong. There is no
        ''' matching setter, so writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property S20c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dtIVA_044.S20c1Column), dtIVA_044.S20c1Column.ColumnName, bolNegative)
            End Get

        End Property
        Public Property S20c2() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIVA_044.S20c2Column), dtIVA_044.S20c2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIVA_044.S20c2Column), value, dtIVA_044.S20c2Column.ColumnName)
            End Set
        End Property
        Public Property S21c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIVA_044.S21c1Column), dtIVA_044.S21c1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIVA_044.S21c1Column), value, dtIVA_044.S21c1Column.ColumnName)
            End Set
        End Property
        Public Property S21c2() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIVA_044.S21c2Column), dtIVA_044.S21c2Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIVA_044.S21c2Column), value, dtIVA_044.S21c2Column.ColumnName)
            End Set
        End Property
        Public Property S22c1() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIVA_044.S22c1Column), dtIVA_044.S22c1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIVA_044.S22c1Column), value, dtIVA_044.S22c1Column.ColumnName)
            End Set
        End Property
        Public Property S22DiCui() As Short
            Get
                Return MyBase.GetFieldShort(Me(Me.dtIVA_044.S22DiCuiColumn), dtIVA_044.S22DiCuiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(Me(Me.dtIVA_044.S22DiCuiColumn), value, dtIVA_044.S22DiCuiColumn.ColumnName)
            End Set
        End Property
        Public Property S30() As Long
            Get
                ' Same pattern as S20c1: False is passed by default, and the overload below takes
                ' it from the caller.
                Return MyBase.GetFieldLong(Me(Me.dtIVA_044.S30Column), dtIVA_044.S30Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Me(Me.dtIVA_044.S30Column), value, dtIVA_044.S30Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S30(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(Me(Me.dtIVA_044.S30Column), dtIVA_044.S30Column.ColumnName, bolNegative)
            End Get

        End Property
        ''' <summary>
        ''' Part of the primary key together with ChiavePadre and ChiaveCustom. Changing it on an
        ''' attached row must keep the three-column combination unique.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_044.Sys_NumArcColumn), dtIVA_044.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Me(Me.dtIVA_044.Sys_NumArcColumn), value, dtIVA_044.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Normally set by auto-increment when the row is created. Writing it by hand can collide
        ''' with values the table hands out later.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIVA_044.Sys_IdentityColumn), dtIVA_044.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Me(Me.dtIVA_044.Sys_IdentityColumn), value, dtIVA_044.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Required before the row is added to the table, because the column rejects nulls and has
        ''' no default.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIVA_044.Sys_NumDicColumn), dtIVA_044.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Int32)
                MyBase.SetField(Me(Me.dtIVA_044.Sys_NumDicColumn), value, dtIVA_044.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
