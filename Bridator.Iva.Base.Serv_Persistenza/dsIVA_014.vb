' Defines a typed DataSet that holds a single table named IVA_014, along with its strongly typed
' table and row classes, built on the framework's DataSetBase, DataTableBase and DataRowBase. The
' dataset gets the table in one of two ways: it builds it in code through InitClass, or, when
' deserialized, rebuilds it from an XML schema carried in the serialization info. Either way it
' then points its dtIVA_014 field at that table. The table class builds twenty-three columns, a
' composite primary key and an auto-numbered Sys_Identity column, and keeps each column in a field
' that InitVars must re-bind whenever the table is rebuilt or cloned. Each row keeps a reference
' to its typed table and reads and writes fields through base-class helpers, passing both the
' column value and the column name.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.IO

Imports Bridator.Framework.Base.Serv_DefBase


''' <summary>
''' Typed dataset exposing the IVA_014 table; DebuggerStepThrough makes the debugger step over its
''' members, so breakpoints are needed to stop inside them.
''' </summary>
<Serializable(), DebuggerStepThrough()>  _
Public Class dsIVA_014
    Inherits DataSetBase

    ''' <summary>
    ''' Typed reference to the IVA_014 table in Tables. It is set by InitClass on normal
    ''' construction and by InitVars after deserialization or Clone. It is Nothing if no table of
    ''' that name is present.
    ''' </summary>
    Private dtIVA_014 As _IVA_014DataTable


    ''' <summary>
    ''' Normal construction path: the base DataSet is created empty, then InitClass adds the IVA_014
    ''' table with its full column set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor, used by the runtime when a serialized instance is read back.
    ''' The table schema travels as an XML string under the "XmlSchema" key, and the row data is
    ''' restored last by GetSerializationData.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' With Option Strict Off, the Object returned by GetValue is converted to String
        ' implicitly.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(String))
        ' When a schema was stored, the tables are rebuilt from it. Otherwise the default schema
        ' from InitClass is used, so the data read afterwards still has columns to land in.
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet
            ' The schema is parsed into a throwaway DataSet, which serves only as the source of
            ' table definitions and settings.
            ds.ReadXmlSchema(New XmlTextReader(New StringReader(strSchema)))
            If Not (ds.Tables("IVA_014") Is Nothing) Then
                ' The typed table is created from the schema table's name only, since this
                ' constructor does not run InitClass. Its columns arrive in the Merge below.
                Me.Tables.Add(New _IVA_014DataTable(ds.Tables("IVA_014")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging with MissingSchemaAction.Add copies into this dataset every column and table
            ' that the schema defines and this dataset lacks. That is how the typed table gets its
            ' columns, and how any other table in the schema is added as a plain DataTable.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must run after Merge, because only then do the columns it looks up by name
            ' exist.
            InitVars()
        Else
            InitClass()
        End If
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the dtIVA_014 field, and through it the table's column fields, to the objects
    ''' currently in Tables. It is called after deserialization and Clone, where the tables are not
    ''' created by InitClass.
    ''' </summary>
    Friend Sub InitVars()
        ' If a table named IVA_014 exists but is not of the typed class, this conversion throws an
        ' InvalidCastException. If no such table exists, the field becomes Nothing and the nested
        ' InitVars is skipped.
        dtIVA_014 = CType(Me.Tables("IVA_014"), _IVA_014DataTable)
        If Not (dtIVA_014 Is Nothing) Then
            dtIVA_014.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds the default schema in code. EnforceConstraints True means that the primary-key
    ''' uniqueness and non-null column rules are checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_014"
        Me.EnforceConstraints = True
        dtIVA_014 = New _IVA_014DataTable
        Me.Tables.Add(dtIVA_014)
    End Sub


    ''' <summary>
    ''' Tells the base DataSet's designer serialization not to write the Tables collection. The
    ''' typed constructors recreate the table, so writing it would be redundant.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not serialized. The dataset defines none, and the constructors would
    ''' rebuild any that it did.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype, or Nothing when none matches.
    ''' The comparison uses Is on Type objects, so a table whose class derives from objtype does not
    ''' match.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In MyBase.Tables
            If dt.GetType() Is objtype Then
                ' The DataTable is narrowed to DataTableBase implicitly under Option Strict Off. A
                ' match on a type that does not derive from DataTableBase would throw here.
                Return dt
            End If

        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Typed accessor for the single table. It can be Nothing only after deserializing a schema
    ''' that lacked IVA_014.
    ''' </summary>
    Public ReadOnly Property _IVA_014() As _IVA_014DataTable
        Get
            Return dtIVA_014
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema but not the rows. InitVars is then needed so that the
    ''' copy's dtIVA_014 and column fields point at the copy's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim newDS As dsIVA_014 = CType(MyBase.Clone, dsIVA_014)
        newDS.InitVars()
        Return newDS
    End Function

    ''' <summary>
    ''' Typed table for IVA_014. It defines the columns and the primary key, creates _IVA_014Row
    ''' instances for new rows, and exposes lookup by primary key and enumeration of its rows.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class _IVA_014DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, one per column. Accessors and row properties read these
        ''' fields, so each must be kept in step with the columns actually in the table.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcVM1 As DataColumn
        Private dcVM2 As DataColumn
        Private dcVM3 As DataColumn
        Private dcVM4 As DataColumn
        Private dcVM5 As DataColumn
        Private dcVM6 As DataColumn
        Private dcVM7 As DataColumn
        Private dcVM8 As DataColumn
        Private dcVM9 As DataColumn
        Private dcVM10 As DataColumn
        Private dcVM11 As DataColumn
        Private dcVM12 As DataColumn
        Private dcForzaDati As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Construction used by the dataset's InitClass: it builds all columns through InitClass,
        ''' then sets the framework's table properties inherited from DataTableBase.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_014")
            InitClass()
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Construction used when deserializing. Only the table name is taken from the schema
        ''' table, and InitClass is not called, so the table starts with no columns until the
        ''' dataset merges the schema into it. It assigns the same base properties as the
        ''' parameterless constructor, so a table built either way carries identical settings.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0

            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Looks up each column by name. DataColumnCollection returns Nothing for a missing name,
        ''' so a schema lacking a column leaves that field Nothing instead of failing here.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcVM1 = MyBase.Columns("VM1")
            dcVM2 = MyBase.Columns("VM2")
            dcVM3 = MyBase.Columns("VM3")
            dcVM4 = MyBase.Columns("VM4")
            dcVM5 = MyBase.Columns("VM5")
            dcVM6 = MyBase.Columns("VM6")
            dcVM7 = MyBase.Columns("VM7")
            dcVM8 = MyBase.Columns("VM8")
            dcVM9 = MyBase.Columns("VM9")
            dcVM10 = MyBase.Columns("VM10")
            dcVM11 = MyBase.Columns("VM11")
            dcVM12 = MyBase.Columns("VM12")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order, adds them to the table, and finally declares the
        ''' composite primary key. The order of addition sets each column's ordinal.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength makes ADO.NET reject longer strings with an ArgumentException. For
            ' example, assigning "AB" to FLAG fails, while "A" is accepted.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts at most six characters, and OraVar, below, at most four.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The extended property "PK" is a marker that the data framework can read. It is set
            ' on ChiavePadre and ChiaveCustom, while the key constraint at the end of this method
            ' also includes Sys_NumArc.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calcolo is a 16-bit Short, while VM1 through VM12 below are 64-bit Long values.
            dcCalcolo = New DataColumn("Calcolo", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            dcVM1 = New DataColumn("VM1", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM1)
            dcVM2 = New DataColumn("VM2", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM2)
            dcVM3 = New DataColumn("VM3", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM3)
            dcVM4 = New DataColumn("VM4", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM4)
            dcVM5 = New DataColumn("VM5", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM5)
            dcVM6 = New DataColumn("VM6", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM6)
            dcVM7 = New DataColumn("VM7", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM7)
            dcVM8 = New DataColumn("VM8", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM8)
            dcVM9 = New DataColumn("VM9", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM9)
            dcVM10 = New DataColumn("VM10", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM10)
            dcVM11 = New DataColumn("VM11", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM11)
            dcVM12 = New DataColumn("VM12", GetType(Long), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcVM12)
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_Identity may not be null and is numbered automatically. In a fresh table, the
            ' first row created gets 1, the next gets 2, and so on, because both the seed and the
            ' step are 1.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, System.Data.MappingType.Element)
            ' Sys_NumDic has no default and does not allow nulls. A row must therefore have it set
            ' before being added, or, with constraints enforced, the add throws a
            ' NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' The True argument makes this unique constraint the table's primary key, over
            ' ChiavePadre, ChiaveCustom and Sys_NumArc in that order. Two rows may share any one
            ' or two of these values, but not all three, and FindByKey relies on this key.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_014", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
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

        Public ReadOnly Property VM1Column() As DataColumn
            Get
                Return dcVM1
            End Get
        End Property

        Public ReadOnly Property VM2Column() As DataColumn
            Get
                Return dcVM2
            End Get
        End Property

        Public ReadOnly Property VM3Column() As DataColumn
            Get
                Return dcVM3
            End Get
        End Property

        Public ReadOnly Property VM4Column() As DataColumn
            Get
                Return dcVM4
            End Get
        End Property

        Public ReadOnly Property VM5Column() As DataColumn
            Get
                Return dcVM5
            End Get
        End Property

        Public ReadOnly Property VM6Column() As DataColumn
            Get
                Return dcVM6
            End Get
        End Property

        Public ReadOnly Property VM7Column() As DataColumn
            Get
                Return dcVM7
            End Get
        End Property

        Public ReadOnly Property VM8Column() As DataColumn
            Get
                Return dcVM8
            End Get
        End Property

        Public ReadOnly Property VM9Column() As DataColumn
            Get
                Return dcVM9
            End Get
        End Property

        Public ReadOnly Property VM10Column() As DataColumn
            Get
                Return dcVM10
            End Get
        End Property

        Public ReadOnly Property VM11Column() As DataColumn
            Get
                Return dcVM11
            End Get
        End Property

        Public ReadOnly Property VM12Column() As DataColumn
            Get
                Return dcVM12
            End Get
        End Property

        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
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
        ''' Number of rows in the table, including rows that are marked Deleted but not yet
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns the row at the given position cast to the typed row class. An index outside 0 to
        ''' Count - 1 throws an IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_014Row
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row in this table an
                ' _IVA_014Row.
                Return CType(Me.Rows(index), _IVA_014Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the schema only. InitVars then points the column fields at the
        ''' clone's own columns instead of this table's.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim newTable As _IVA_014DataTable = CType(MyBase.Clone, _IVA_014DataTable)
            newTable.InitVars()
            Return newTable
        End Function

        ''' <summary>
        ''' Creates a detached row carrying this table's schema and the next Sys_Identity value. It
        ''' is not in the table until Add_IVA_014Row is called.
        ''' </summary>
        Public Function New_IVA_014Row() As _IVA_014Row
            Return CType(Me.NewRow, _IVA_014Row)
        End Function


        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so no deletion is recorded for later change tracking.
        ''' </summary>
        Public Sub Remove_IVA_014Row(ByVal row As _IVA_014Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding the row runs the primary-key and non-null checks. A duplicate key triple, or a
        ''' missing Sys_NumDic, throws here.
        ''' </summary>
        Public Sub Add_IVA_014Row(ByVal row As _IVA_014Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the Rows collection, so each item is an _IVA_014Row typed as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' ADO.NET calls this for every new row, which is what makes all rows of this table typed
        ''' _IVA_014Row instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_014Row(builder)
        End Function

        ''' <summary>
        ''' Reports the row class to ADO.NET, which uses it, for example, when creating arrays of
        ''' rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_014Row)
        End Function

        ''' <summary>
        ''' Looks up a row by primary key, with values passed in key order: ChiavePadre,
        ''' ChiaveCustom, Sys_NumArc. For example, FindByKey("A1", "B2", "003") returns the row
        ''' holding exactly those three values, or Nothing when there is none.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_014Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_014Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row for IVA_014. Each property reads or writes one column through the DataRowBase
    ''' helpers, passing the current value and the column name.
    ''' </summary>
    <DebuggerStepThrough()>  _
    Public Class _IVA_014Row
        Inherits DataRowBase

        ''' <summary>
        ''' The owning typed table, used to reach its cached column objects.
        ''' </summary>
        Private dtIVA_014 As _IVA_014DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by the DataRowBuilder. The cast holds because only
            ' _IVA_014DataTable creates these rows.
            dtIVA_014 = CType(Me.Table, _IVA_014DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' The base helper receives the raw column value, which may be DBNull, together
                ' with the column name. The conversion to String happens there.
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.FLAGColumn), dtIVA_014.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through the base SetField helper, which receives the current value,
                ' the new value and the column name. Any MaxLength check from the column still
                ' applies to the stored value.
                MyBase.SetField(Me.Item(dtIVA_014.FLAGColumn), Value, dtIVA_014.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.DatVarColumn), dtIVA_014.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.DatVarColumn), Value, dtIVA_014.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.OraVarColumn), dtIVA_014.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.OraVarColumn), Value, dtIVA_014.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.FlagEditColumn), dtIVA_014.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.FlagEditColumn), Value, dtIVA_014.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.ChiavePadreColumn), dtIVA_014.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.ChiavePadreColumn), Value, dtIVA_014.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.ChiaveCustomColumn), dtIVA_014.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.ChiaveCustomColumn), Value, dtIVA_014.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' Calcolo is read through the Short helper, to match the column's Short type.
                Return MyBase.GetFieldShort(Me.Item(dtIVA_014.CalcoloColumn), dtIVA_014.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me.Item(dtIVA_014.CalcoloColumn), Value, dtIVA_014.CalcoloColumn.ColumnName)
            End Set
        End Property

        Public Property VM1() As Long
            Get
                ' The parameterless VM1 passes False as the helper's third argument. The overload
                ' that takes bolNegative, just below, lets the caller choose that argument.
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM1Column), dtIVA_014.VM1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM1Column), Value, dtIVA_014.VM1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of VM1 that forwards bolNegative unchanged to GetFieldlong. VM2
        ''' through VM12 follow the same pattern of one property plus one overload.
        ''' </summary>
        Public ReadOnly Property VM1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM1Column), dtIVA_014.VM1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM2() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM2Column), dtIVA_014.VM2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM2Column), Value, dtIVA_014.VM2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM2Column), dtIVA_014.VM2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM3() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM3Column), dtIVA_014.VM3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM3Column), Value, dtIVA_014.VM3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM3Column), dtIVA_014.VM3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM4() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM4Column), dtIVA_014.VM4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM4Column), Value, dtIVA_014.VM4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM4Column), dtIVA_014.VM4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM5() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM5Column), dtIVA_014.VM5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM5Column), Value, dtIVA_014.VM5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM5Column), dtIVA_014.VM5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM6() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM6Column), dtIVA_014.VM6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM6Column), Value, dtIVA_014.VM6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM6Column), dtIVA_014.VM6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM7() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM7Column), dtIVA_014.VM7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM7Column), Value, dtIVA_014.VM7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM7Column), dtIVA_014.VM7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM8() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM8Column), dtIVA_014.VM8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM8Column), Value, dtIVA_014.VM8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM8Column), dtIVA_014.VM8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM9() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM9Column), dtIVA_014.VM9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM9Column), Value, dtIVA_014.VM9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM9Column), dtIVA_014.VM9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM10() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM10Column), dtIVA_014.VM10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM10Column), Value, dtIVA_014.VM10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM10Column), dtIVA_014.VM10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM11() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM11Column), dtIVA_014.VM11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM11Column), Value, dtIVA_014.VM11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM11Column), dtIVA_014.VM11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VM12() As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM12Column), dtIVA_014.VM12Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me.Item(dtIVA_014.VM12Column), Value, dtIVA_014.VM12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM12(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me.Item(dtIVA_014.VM12Column), dtIVA_014.VM12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.ForzaDatiColumn), dtIVA_014.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.ForzaDatiColumn), Value, dtIVA_014.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me.Item(dtIVA_014.Sys_NumArcColumn), dtIVA_014.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me.Item(dtIVA_014.Sys_NumArcColumn), Value, dtIVA_014.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is normally filled by auto-increment when the row is created. Setting it by
        ''' hand can duplicate a value, because the column carries no unique constraint of its own.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me.Item(dtIVA_014.Sys_IdentityColumn), dtIVA_014.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(dtIVA_014.Sys_IdentityColumn), Value, dtIVA_014.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic is read through the Integer helper. Its column does not allow nulls
                ' once the row is in the table.
                Return MyBase.GetFieldInt(Me.Item(dtIVA_014.Sys_NumDicColumn), dtIVA_014.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me.Item(dtIVA_014.Sys_NumDicColumn), Value, dtIVA_014.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
