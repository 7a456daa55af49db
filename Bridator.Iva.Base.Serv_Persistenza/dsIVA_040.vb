' Defines a typed ADO.NET DataSet that holds one table, IVA_040, along with its typed table and
' row classes. The table class builds seventeen columns and a three-column primary key. The row
' class wraps each column in a typed property that reads through the GetField* helpers and writes
' through SetField. The DataSet caches its table in dtIVA_040, and the table caches its columns in
' fields. These caches are filled either by InitClass on fresh construction or by InitVars after
' deserialization or cloning, so InitVars must run whenever the tables were created by other code.
Option Explicit On
Option Infer Off

Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable with a custom deserialization constructor below; DebuggerStepThrough makes the
''' debugger step over this class's code.
''' </summary>
<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_040
    Inherits DataSetBase

#Region " Class Member Declarations "
    ''' <summary>
    ''' Cached typed reference to the table, returned by _IVA_040. It must be kept in step with
    ''' Me.Tables by InitClass or InitVars, or the property returns Nothing or a stale table.
    ''' </summary>
    Private dtIVA_040 As _IVA_040DataTable

#End Region

#Region "Costruttori"
    ''' <summary>
    ''' Fresh instance: the schema is built in code rather than read from anywhere.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: the schema travels as an XML string under the "XmlSchema" key, and
    ''' GetSerializationData reads the row data afterwards.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim XmlSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        ' When no schema string is present, the fixed schema is built in code instead, as the
        ' default constructor does.
        If Not (XmlSchema Is Nothing) Then
            Dim ds As DataSet
            ds = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(XmlSchema)))
            ' The table is created through the constructor overload that takes only the name and
            ' adds no columns; its columns arrive with the Merge below.
            If Not (ds.Tables("IVA_040") Is Nothing) Then
                Me.Tables.Add(New _IVA_040DataTable(ds.Tables("IVA_040")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints

            ' Merge with MissingSchemaAction.Add copies the columns of the schema-only DataSet
            ' into the empty typed table, so afterwards IVA_040 has the columns described by the
            ' received schema.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' The typed table's column fields are still Nothing here because its constructor
            ' skipped InitClass. InitVars binds them by name; without this step every row accessor
            ' would fail.
            InitVars()
        Else
            ' Same setup as the default constructor, so the data read below lands in the built-in
            ' schema.
            InitClass()
        End If
        ' Runs in both branches, so the data is read into whichever schema was just built.
        Me.GetSerializationData(info, context)
    End Sub

#End Region

#Region " Define Tables in DataSet "
    ''' <summary>
    ''' Rebinds the cached table field after the tables were created outside InitClass. If no table
    ''' named IVA_040 exists, the field stays Nothing and column binding is skipped.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_040 = CType(Me.Tables("IVA_040"), _IVA_040DataTable)
        If Not (Me.dtIVA_040 Is Nothing) Then Me.dtIVA_040.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the DataSet from scratch; with EnforceConstraints True the unique key on the table is
    ''' checked on every row change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_040"
        Me.EnforceConstraints = True

        ' tables 
        Me.dtIVA_040 = New _IVA_040DataTable()
        Me.Tables.Add(Me.dtIVA_040)
    End Sub

    ''' <summary>
    ''' Returning False here and for Relations marks those collections as not serialized as
    ''' properties; the schema-based constructor above rebuilds the tables instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Linear search that returns the first table whose runtime type is exactly objtype. A subclass
    ''' of objtype does not match, and Nothing is returned when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If (dt.GetType Is objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
#End Region

#Region " Table: IVA_040 "
    Public ReadOnly Property _IVA_040() As _IVA_040DataTable
        Get
            Return Me.dtIVA_040
        End Get
    End Property

    ''' <summary>
    ''' InitVars makes the copy's dtIVA_040 point at the copy's own table, so the _IVA_040 property
    ''' of the clone does not stay unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim dts As dsIVA_040 = CType(MyBase.Clone(), dsIVA_040)
        dts.InitVars()
        Return dts
    End Function
#End Region

#Region " _IVA_040DataTable "
    ''' <summary>
    ''' Typed table; it can be enumerated directly with For Each, which yields its rows.
    ''' </summary>
    <DebuggerStepThrough()> _
     Public Class _IVA_040DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region " Column Member Declarations "
        ''' <summary>
        ''' Column references are cached so row accessors avoid name lookups; InitClass sets them
        ''' and InitVars rebinds them.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcData As DataColumn
        Private dcParIva As DataColumn
        Private dcDenom As DataColumn
        Private dcPerc As DataColumn
        Private dcNumInsSez1 As DataColumn
        Private dcNumInsSez2 As DataColumn
        Private dcRevoca As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

#End Region

#Region "Costruttori"
        ''' <summary>
        ''' Builds all columns in code, then sets the DataTableBase settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_040")
            InitClass()

            ' NomeDatabase, YearForDbUnico, Schema, OrdineAggiornamento and ProgramNs get the same
            ' values in both constructors, so a table rebuilt from an XML schema carries the same
            ' settings as one built in code.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub
        ''' <summary>
        ''' Only the name of the given table is used: its columns and rows are not copied and
        ''' InitClass is not called. The caller must add columns and then call InitVars, as the
        ''' DataSet's deserialization constructor does.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"

        End Sub
#End Region

#Region " Column and DataRow Accessors "
        ''' <summary>
        ''' Binds each column field by name; a name absent from Columns leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcData = MyBase.Columns("Data")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcDenom = MyBase.Columns("Denom")
            Me.dcPerc = MyBase.Columns("Perc")
            Me.dcNumInsSez1 = MyBase.Columns("NumInsSez1")
            Me.dcNumInsSez2 = MyBase.Columns("NumInsSez2")
            Me.dcRevoca = MyBase.Columns("Revoca")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Declares every column with its type and, for strings, a maximum length, in table order,
        ''' then adds the key constraint.
        ''' </summary>
        Private Sub InitClass()
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength caps the stored string; for example, FLAG holds one character and ParIva
            ' up to 11.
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

            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property tags ChiavePadre and ChiaveCustom as key columns for code
            ' that reads ExtendedProperties.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' Calcolo is a 16-bit integer; the row setter admits only 0 and 1.
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            Me.dcData = New DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcData.MaxLength = 8
            MyBase.Columns.Add(Me.dcData)
            Me.dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)
            Me.dcDenom = New DataColumn("Denom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDenom.MaxLength = 60
            MyBase.Columns.Add(Me.dcDenom)
            ' Numeric columns such as Perc have no MaxLength; Decimal holds fractional values
            ' exactly.
            Me.dcPerc = New DataColumn("Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPerc)
            Me.dcNumInsSez1 = New DataColumn("NumInsSez1", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumInsSez1)
            Me.dcNumInsSez2 = New DataColumn("NumInsSez2", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumInsSez2)
            Me.dcRevoca = New DataColumn("Revoca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRevoca.MaxLength = 1
            MyBase.Columns.Add(Me.dcRevoca)

            ' System Columns
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc is the third column of the unique key, so two rows may share ChiavePadre
            ' and ChiaveCustom if this value differs.
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            ' Sys_Identity numbers new rows itself: with seed 1 and step 1, the first row added
            ' gets 1, the next gets 2, and so on within this table instance.
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic cannot be null and has no default, so it must be set before the row is
            ' added to the table, or Rows.Add throws.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' pk(2) declares three elements, indexes 0 to 2, in VB.
            Dim pk(2) As DataColumn
            pk(0) = dcChiavePadre
            pk(1) = dcChiaveCustom
            pk(2) = dcSys_NumArc
            ' The True argument makes this constraint the table's primary key, which is what
            ' Rows.Find in FindByKey searches. Adding a row whose three key values equal an
            ' existing row's throws a ConstraintException, and the key columns stop accepting
            ' nulls.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_040", pk, True))
        End Sub

        ''' <summary>
        ''' Read-only access to the cached column objects; the row accessors reach their columns
        ''' through these properties.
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

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property

        Public ReadOnly Property DataColumn() As DataColumn
            Get
                Return Me.dcData
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property

        Public ReadOnly Property DenomColumn() As DataColumn
            Get
                Return Me.dcDenom
            End Get
        End Property

        Public ReadOnly Property PercColumn() As DataColumn
            Get
                Return Me.dcPerc
            End Get
        End Property
        Public ReadOnly Property NumInsSez1Column() As DataColumn
            Get
                Return Me.dcNumInsSez1
            End Get
        End Property

        Public ReadOnly Property NumInsSez2Column() As DataColumn
            Get
                Return Me.dcNumInsSez2
            End Get
        End Property

        Public ReadOnly Property RevocaColumn() As DataColumn
            Get
                Return Me.dcRevoca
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
        ''' Same as Rows.Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index; an index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_040Row
            Get
                Return CType(Me.Rows(index), _IVA_040Row)
            End Get
        End Property

        ''' <summary>
        ''' As in the DataSet's Clone, InitVars rebinds the copy's column fields to the copy's own
        ''' columns.
        ''' </summary>
        Public Overloads Overrides Function Clone() As DataTable
            Dim udt As _IVA_040DataTable = CType(MyBase.Clone, _IVA_040DataTable)
            udt.InitVars()
            Return udt
        End Function
        ''' <summary>
        ''' Creates a detached row of the typed class through NewRowFromBuilder; it is not in the
        ''' table until Add_IVA_040Row is called.
        ''' </summary>
        Public Function New_IVA_040Row() As _IVA_040Row
            Return CType(Me.NewRow, _IVA_040Row)
        End Function

        Public Sub Remove_IVA_040Row(ByVal row As _IVA_040Row)
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_040Row(ByVal row As _IVA_040Row)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' Overriding NewRowFromBuilder and GetRowType makes NewRow and data loading create
        ''' _IVA_040Row objects, so the casts in Item and New_IVA_040Row succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_040Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_040Row)
        End Function

        ''' <summary>
        ''' Values must follow key order: ChiavePadre, ChiaveCustom, Sys_NumArc. Returns Nothing
        ''' when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_040Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_040Row)
        End Function
#End Region

    End Class
#End Region

#Region " _IVA_040Row "
    ''' <summary>
    ''' Typed row; each property reaches its column through the cached table and delegates to the
    ''' GetField* and SetField helpers of DataRowBase.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_040Row
        Inherits DataRowBase

#Region " Column Member Variables "
        ''' <summary>
        ''' Owning table, cached at construction so the accessors can use its typed column
        ''' properties.
        ''' </summary>
        Private dtIVA_040 As _IVA_040DataTable
#End Region

#Region "Costruttori"
        ''' <summary>
        ''' The base constructor attaches the row to the builder's table, so this cast yields the
        ''' _IVA_040DataTable that created the row.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_040 = CType(Me.Table, _IVA_040DataTable)
        End Sub
#End Region


#Region " Column Accessors "

        ''' <summary>
        ''' Each string property passes the current cell value and the column name to
        ''' GetFieldString; writes pass the same pair to SetField.
        ''' </summary>
        Public Property FLAG() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.FLAGColumn), dtIVA_040.FLAGColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.FLAGColumn), Value, dtIVA_040.FLAGColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property DatVar() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.DatVarColumn), dtIVA_040.DatVarColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.DatVarColumn), Value, dtIVA_040.DatVarColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property OraVar() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.OraVarColumn), dtIVA_040.OraVarColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.OraVarColumn), Value, dtIVA_040.OraVarColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.FlagEditColumn), dtIVA_040.FlagEditColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.FlagEditColumn), Value, dtIVA_040.FlagEditColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property ChiavePadre() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.ChiavePadreColumn), dtIVA_040.ChiavePadreColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.ChiavePadreColumn), Value, dtIVA_040.ChiavePadreColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property ChiaveCustom() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.ChiaveCustomColumn), dtIVA_040.ChiaveCustomColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.ChiaveCustomColumn), Value, dtIVA_040.ChiaveCustomColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property Calcolo() As Int16
            Get
                With Me
                    Return .GetFieldShort(Me(Me.dtIVA_040.CalcoloColumn), dtIVA_040.CalcoloColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                ' The value's text is tested as a substring of "0|1", so for an Int16 only 0 and 1
                ' pass. For example, 2 gives "2" and -1 gives "-1", and neither is found.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a message box and leaves the stored value unchanged;
                    ' no exception reaches the caller.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_040", Value.ToString))
                Else
                    With Me
                        .SetField(Me(Me.dtIVA_040.CalcoloColumn), Value, dtIVA_040.CalcoloColumn.ColumnName)
                    End With
                End If
            End Set
        End Property

        Public Property Data() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.DataColumn), dtIVA_040.DataColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.DataColumn), Value, dtIVA_040.DataColumn.ColumnName)
                End With
            End Set
        End Property


        Public Property ParIva() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.ParIvaColumn), dtIVA_040.ParIvaColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.ParIvaColumn), Value, dtIVA_040.ParIvaColumn.ColumnName)
                End With
            End Set
        End Property

        Public Property Denom() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.DenomColumn), dtIVA_040.DenomColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.DenomColumn), Value, dtIVA_040.DenomColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' This overload reads with bolNegative set to False; the indexed Perc overload passes the
        ''' caller's flag to GetFieldDec instead.
        ''' </summary>
        Public Property Perc() As Decimal
            Get
                With Me
                    Return .GetFieldDec(Me(Me.dtIVA_040.PercColumn), dtIVA_040.PercColumn.ColumnName, False)
                End With
            End Get
            Set(ByVal Value As Decimal)
                With Me
                    .SetField(Me(Me.dtIVA_040.PercColumn), Value, dtIVA_040.PercColumn.ColumnName)
                End With
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload; writes go through the parameterless Perc.
        ''' </summary>
        Public ReadOnly Property Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                With Me
                    Return .GetFieldDec(Me(Me.dtIVA_040.PercColumn), dtIVA_040.PercColumn.ColumnName, bolNegative)
                End With
            End Get
        End Property

        ''' <summary>
        ''' Int16 like Calcolo, but this setter performs no range check.
        ''' </summary>
        Public Property NumInsSez1() As Int16
            Get
                With Me
                    Return .GetFieldShort(Me(Me.dtIVA_040.NumInsSez1Column), dtIVA_040.NumInsSez1Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With Me
                    .SetField(Me(Me.dtIVA_040.NumInsSez1Column), Value, dtIVA_040.NumInsSez1Column.ColumnName)
                End With
            End Set
        End Property

        Public Property NumInsSez2() As Int16
            Get
                With Me
                    Return .GetFieldShort(Me(Me.dtIVA_040.NumInsSez2Column), dtIVA_040.NumInsSez2Column.ColumnName)
                End With
            End Get
            Set(ByVal Value As Int16)
                With Me
                    .SetField(Me(Me.dtIVA_040.NumInsSez2Column), Value, dtIVA_040.NumInsSez2Column.ColumnName)
                End With
            End Set
        End Property

        Public Property Revoca() As String
            Get
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.RevocaColumn), dtIVA_040.RevocaColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.RevocaColumn), Value, dtIVA_040.RevocaColumn.ColumnName)
                End With
            End Set
        End Property


        ' System Columns

        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is part of the primary key, so changing it on a row already in the
                ' table is checked against the unique constraint.
                With Me
                    Return .GetFieldString(Me(Me.dtIVA_040.Sys_NumArcColumn), dtIVA_040.Sys_NumArcColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As String)
                With Me
                    .SetField(Me(Me.dtIVA_040.Sys_NumArcColumn), Value, dtIVA_040.Sys_NumArcColumn.ColumnName)
                End With
            End Set
        End Property
        ''' <summary>
        ''' The column autoincrements, so a value set here replaces the generated number for this
        ''' row.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                With Me
                    Return .GetFieldInt(Me(Me.dtIVA_040.Sys_IdentityColumn), dtIVA_040.Sys_IdentityColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As Int32)
                With Me
                    .SetField(Me(Me.dtIVA_040.Sys_IdentityColumn), Value, dtIVA_040.Sys_IdentityColumn.ColumnName)
                End With
            End Set
        End Property
        ''' <summary>
        ''' Required column with no default; InitClass sets AllowDBNull False on it.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                With Me
                    Return .GetFieldInt(Me(Me.dtIVA_040.Sys_NumDicColumn), dtIVA_040.Sys_NumDicColumn.ColumnName)
                End With
            End Get
            Set(ByVal Value As Int32)
                With Me
                    .SetField(Me(Me.dtIVA_040.Sys_NumDicColumn), Value, dtIVA_040.Sys_NumDicColumn.ColumnName)
                End With
            End Set
        End Property

#End Region

    End Class
#End Region

End Class
