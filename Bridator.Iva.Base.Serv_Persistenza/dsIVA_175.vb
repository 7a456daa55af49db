' Defines a typed ADO.NET dataset that holds one table, IVA_175, with a typed table class and a
' typed row class for the thirteen columns that InitClass defines. A new dataset builds the table
' and its columns directly. A deserialized one instead rebuilds the table from an XML schema
' string and merges the columns in. In both cases the cached table and column fields are bound
' only by InitVars, which must run after the columns exist, and which also follows every Clone.
' Rows the table creates come from NewRowFromBuilder, so they are _IVA_175Row objects. Each row
' property reads and writes its column through helpers inherited from DataRowBase.
Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Runtime.Serialization

''' <summary>
''' Serializable, so the protected constructor taking SerializationInfo is the matching
''' deserialization entry point; DebuggerStepThrough makes the debugger step over this code.
''' </summary>
<System.Serializable(),
 System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_175
    Inherits DataSetBase

#Region "Variabili privare"
    ''' <summary>
    ''' Cached reference to the IVA_175 table, set by InitClass or InitVars; it stays Nothing after
    ''' deserialization if the schema has no table of that name.
    ''' </summary>
    Private dtIVA_175 As _IVA_175DataTable
#End Region

#Region "Costruttore"
    Public Sub New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from a serialized stream: the schema is read first, so that tables and
    ''' columns exist before MyBase.GetSerializationData loads the stored data into them.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If (Not strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The typed table is added empty, carrying only the name, before Merge, so that Merge
            ' fills it with columns instead of adding a plain DataTable for IVA_175.
            If (Not ds.Tables("IVA_175") Is Nothing) Then Me.Tables.Add(New _IVA_175DataTable(ds.Tables("IVA_175")))

            Me.DataSetName = ds.DataSetName
            ' Constraint enforcement is copied from the schema before merging, so the merged
            ' structure is checked under the same setting.
            Me.EnforceConstraints = ds.EnforceConstraints

            ' ds holds schema only, so Merge brings over columns and constraints but no rows;
            ' MissingSchemaAction.Add creates whatever this dataset lacks.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Must follow Merge: before it the typed table has no columns, and every Columns
            ' lookup in the table's InitVars would return Nothing.
            Call InitVars()
        Else
            ' No schema string in the stream means no structure to copy, so the default table
            ' layout is built instead.
            Call InitClass()
        End If

        Call MyBase.GetSerializationData(info, context)
    End Sub
#End Region

#Region "InitVars"
    ''' <summary>
    ''' Re-reads the table by name and rebinds its column fields; required after deserialization and
    ''' cloning, where the table object is not the one InitClass created.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_175 = CType(Tables("IVA_175"), _IVA_175DataTable)
        If Not dtIVA_175 Is Nothing Then Call dtIVA_175.InitVars()
    End Sub
#End Region

#Region "InitClass"
    ''' <summary>
    ''' Builds the default structure: one typed table whose constructor creates all columns and the
    ''' unique key.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_175"
        Me.EnforceConstraints = True

        dtIVA_175 = New _IVA_175DataTable()
        Tables.Add(dtIVA_175)
    End Sub
#End Region

#Region "Funzioni DataSetBase"
    ''' <summary>
    ''' Returning False keeps Tables out of property-based serialization; the table structure is
    ''' instead rebuilt from the XmlSchema entry in the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches the exact runtime type, not subclasses; returns Nothing when no table has that type.
    ''' </summary>
    Public Overloads Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim dtCurr As DataTable

        For Each dtCurr In Tables
            If (dtCurr.GetType() Is objtype) Then Return CType(dtCurr, DataTableBase)
        Next

        Return Nothing
    End Function

    Public ReadOnly Property _IVA_175() As _IVA_175DataTable
        Get
            Return dtIVA_175
        End Get
    End Property
#End Region

    ''' <summary>
    ''' The copy gets its own tables, so InitVars points its typed field at the copy's IVA_175 table
    ''' rather than leaving it unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim clonedSet As dsIVA_175 = CType(MyBase.Clone(), dsIVA_175)

        Call clonedSet.InitVars()

        Return clonedSet
    End Function

    ''' <summary>
    ''' Typed table for IVA_175; it enumerates its rows directly and offers index access and key
    ''' lookup on top of DataTableBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_175DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

#Region "Variabili private columns"
        ''' <summary>
        ''' Column fields are assigned either by InitClass, which creates them, or by InitVars,
        ''' which looks them up by name in an existing table.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcData As DataColumn
        Private dcParIva As DataColumn
        Private dcPerc As DataColumn
        Private dcRevoca As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_ProcessId As DataColumn
        Private dcSys_UserNumber As DataColumn
#End Region

#Region "Costruttore"
        ''' <summary>
        ''' Used for a fresh table: columns and constraint come from InitClass.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_175")
            Call InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Copies only the name of the given table; columns arrive later, for example through
        ''' Merge, and InitVars must then be called to bind the fields.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
#End Region

#Region "InitVars"
        ''' <summary>
        ''' Columns missing from the table leave the matching field Nothing, and row properties that
        ''' use that column then fail.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcData = Columns("Data")
            dcParIva = Columns("ParIva")
            dcPerc = Columns("Perc")
            dcRevoca = Columns("Revoca")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_ProcessId = Columns("Sys_ProcessId")
            dcSys_UserNumber = Columns("Sys_UserNumber")
        End Sub
#End Region

#Region "InitClass"
        ''' <summary>
        ''' Column order here is the table's column order; the string MaxLength values limit
        ''' assigned text, so the column rejects a longer string.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK extended property marks only these two columns; the uniqueness rule at the
            ' end of this method also includes the process and user numbers.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)
            dcData = New DataColumn("Data", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcData.MaxLength = 8
            Columns.Add(dcData)
            dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcParIva.MaxLength = 11
            Columns.Add(dcParIva)
            ' Decimal column with no length limit and no default value.
            dcPerc = New DataColumn("Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcPerc)
            dcRevoca = New DataColumn("Revoca", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcRevoca.MaxLength = 1
            Columns.Add(dcRevoca)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Seed 1, step 1: the first row added to an empty table gets 1, the next gets 2, and
            ' so on; AllowDBNull False is met because the table supplies the value.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)
            dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_ProcessId)
            dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Columns.Add(dcSys_UserNumber)

            ' The True argument makes this constraint the primary key, which makes the four
            ' columns non-nullable and enables Rows.Find. Adding a second row with the same key,
            ' for example ("A","B",1,2) twice, throws a ConstraintException while
            ' EnforceConstraints is on.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_175", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_ProcessId, dcSys_UserNumber}, True))
        End Sub
#End Region

#Region "Colonne della tabella"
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

        Public ReadOnly Property DataColumn() As DataColumn
            Get
                Return dcData
            End Get
        End Property

        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return dcParIva
            End Get
        End Property

        Public ReadOnly Property PercColumn() As DataColumn
            Get
                Return dcPerc
            End Get
        End Property

        Public ReadOnly Property RevocaColumn() As DataColumn
            Get
                Return dcRevoca
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return dcSys_ProcessId
            End Get
        End Property

        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return dcSys_UserNumber
            End Get
        End Property
#End Region

#Region "CollectionBase"
        ''' <summary>
        ''' Counts all rows held by the table, including rows marked deleted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the positional row to the typed row; an index outside 0 to Count-1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_175Row
            Get
                Return CType(Rows(index), _IVA_175Row)
            End Get
        End Property
#End Region

#Region "Clone"
        ''' <summary>
        ''' The base clone is built without this table's field bindings, so InitVars binds the
        ''' copy's column fields to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim clonedTable As _IVA_175DataTable = CType(MyBase.Clone(), _IVA_175DataTable)
            Call clonedTable.InitVars()

            Return clonedTable
        End Function
#End Region

#Region "Funzioni index-based"
        ''' <summary>
        ''' The row is created detached; it joins the table only through Add_IVA_175Row.
        ''' </summary>
        Public Function New_IVA_175Row() As _IVA_175Row
            Return CType(Me.NewRow(), _IVA_175Row)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it deleted.
        ''' </summary>
        Public Sub Remove_IVA_175Row(ByVal row As _IVA_175Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the four-column key, so a null key value or a duplicate key throws here.
        ''' </summary>
        Public Sub Add_IVA_175Row(ByVal row As _IVA_175Row)
            Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each walk the table's rows directly; items come back as Object and need casting
        ''' to _IVA_175Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Rows.GetEnumerator()
        End Function
#End Region

#Region "Funzioni di utility"
        ''' <summary>
        ''' Every row the table creates, through NewRow or while loading data, goes through this
        ''' override, which is what makes the casts in Item and FindByKey valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_175Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_175Row)
        End Function

        ''' <summary>
        ''' Values must follow the key column order ChiavePadre, ChiaveCustom, Sys_ProcessId,
        ''' Sys_UserNumber; returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_ProcessId As Int32, ByVal Sys_UserNumber As Int32) As _IVA_175Row
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_ProcessId, Sys_UserNumber}), _IVA_175Row)
        End Function
#End Region

    End Class

    ''' <summary>
    ''' Typed row; each property passes the current column value and the column name to the
    ''' DataRowBase getters and setters.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_175Row
        Inherits DataRowBase

#Region "Variabili private"
        ''' <summary>
        ''' Cached at construction from the row's owning table, so every property reaches its
        ''' columns without casting again.
        ''' </summary>
        Private dtIVA_175 As _IVA_175DataTable
#End Region

#Region "Costruttore"
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtIVA_175 = CType(Me.Table, _IVA_175DataTable)
        End Sub
#End Region

#Region "Accesso ai campi"
        Public Property FLAG() As String
            Get
                ' The column value is read through the table's column field, so a field left
                ' unbound by InitVars makes this access fail.
                Return MyBase.GetFieldString(Me(dtIVA_175.FLAGColumn), dtIVA_175.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.FLAGColumn), Value, dtIVA_175.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.DatVarColumn), dtIVA_175.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.DatVarColumn), Value, dtIVA_175.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.OraVarColumn), dtIVA_175.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.OraVarColumn), Value, dtIVA_175.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.FlagEditColumn), dtIVA_175.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.FlagEditColumn), Value, dtIVA_175.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.ChiavePadreColumn), dtIVA_175.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.ChiavePadreColumn), Value, dtIVA_175.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.ChiaveCustomColumn), dtIVA_175.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.ChiaveCustomColumn), Value, dtIVA_175.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Data() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.DataColumn), dtIVA_175.DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.DataColumn), Value, dtIVA_175.DataColumn.ColumnName)
            End Set
        End Property

        Public Property ParIva() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.ParIvaColumn), dtIVA_175.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.ParIvaColumn), Value, dtIVA_175.ParIvaColumn.ColumnName)
            End Set
        End Property

        Public Property Perc() As Decimal
            Get
                ' Passes False for the flag; the overload taking bolNegative is the same read with
                ' the caller's flag forwarded instead.
                Return MyBase.GetFieldDec(Me(dtIVA_175.PercColumn), dtIVA_175.PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_175.PercColumn), Value, dtIVA_175.PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only: Perc can only be set through the overload without a parameter.
        ''' </summary>
        Public ReadOnly Property Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_175.PercColumn), dtIVA_175.PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Revoca() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_175.RevocaColumn), dtIVA_175.RevocaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_175.RevocaColumn), Value, dtIVA_175.RevocaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_175.Sys_IdentityColumn), dtIVA_175.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' The column is auto-incremented, but this setter can still overwrite the
                ' generated value.
                MyBase.SetField(Me(dtIVA_175.Sys_IdentityColumn), Value, dtIVA_175.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_ProcessId() As Int32
            Get
                ' Sys_ProcessId and Sys_UserNumber are part of the key, so changing them on an
                ' attached row is checked against the unique constraint.
                Return MyBase.GetFieldInt(Me(dtIVA_175.Sys_ProcessIdColumn), dtIVA_175.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dtIVA_175.Sys_ProcessIdColumn), Value, dtIVA_175.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_UserNumber() As Int32
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_175.Sys_UserNumberColumn), dtIVA_175.Sys_UserNumberColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                MyBase.SetField(Me(dtIVA_175.Sys_UserNumberColumn), Value, dtIVA_175.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
