' Defines a typed DataSet that holds one table, IVA_036, with fifteen columns, together with its
' typed table and row classes. The set creates the table either from scratch or from a serialized
' XML schema. The table defines column types, string lengths and a five-column primary key. Each
' row exposes one property per column, and each property goes through the base row's
' GetFieldString, GetFieldlong, GetFieldInt and SetField helpers. The row properties read columns
' through cached DataColumn fields, so InitVars must rebind those fields whenever a table is
' rebuilt from a schema or cloned. Option Strict Off lets the Object returned by GetValue, and the
' DataTable in GetTabellaByType, convert implicitly.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), DebuggerStepThrough()> _
Public Class dsIVA_036
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    ''' <summary>
    ''' Cached typed table returned by the _IVA_036 property. It is set by InitClass or InitVars,
    ''' and it stays Nothing when a deserialized schema has no IVA_036 table.
    ''' </summary>
    Private dtIVA_036 As _IVA_036DataTable

    ''' <summary>
    ''' Builds the schema from code: the set name, constraint checking and the empty typed table
    ''' with all its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.InitClass()

    End Sub

    ''' <summary>
    ''' Rebuilds the set from the "XmlSchema" entry, when that entry is present, before the base
    ''' class reads the rest of the serialization data.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()

        'Get the XmlSchema as a SerializationInfo.
        Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))

        ' Not applies to the whole Is test, so this branch runs when a schema string was stored.
        If (Not (strSchema) Is Nothing) Then

            ' The temporary set only reads a schema, so it carries tables, columns and constraints
            ' but no rows.
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IVA_036")) Is Nothing) Then
                ' This typed table is created with just the name and no columns. The columns
                ' arrive through the Merge below.
                Me.Tables.Add(New _IVA_036DataTable(ds.Tables("IVA_036")))
            End If

            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge matches tables by name, and MissingSchemaAction.Add copies the schema's
            ' columns and constraints into the typed table added above.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must come after Merge, because the column fields can only be bound once the columns
            ' exist. Otherwise every row property would hit a Nothing column.
            Me.InitVars()
        Else
            ' No schema was stored, so the set falls back to the same layout as the public
            ' constructor.
            Me.InitClass()
        End If

        ' Called in both branches, only after the table and its column fields are in place.
        MyBase.GetSerializationData(info, context)

    End Sub


    ''' <summary>
    ''' Rebinds the cached table and column fields by name. If the cast fails because a table named
    ''' IVA_036 exists but is not the typed class, an InvalidCastException is raised.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_036 = CType(Me.Tables("IVA_036"), _IVA_036DataTable)

        If (Not dtIVA_036 Is Nothing) Then
            dtIVA_036.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' With EnforceConstraints True, the table's primary key is checked on every row add and every
    ''' key change.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_036"

        Me.EnforceConstraints = True
        Me.dtIVA_036 = New _IVA_036DataTable
        Me.Tables.Add(dtIVA_036)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties out of designer serialization. The
    ''' table layout is always rebuilt by the constructors instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, so a derived type does
    ''' not match. Returns Nothing when no table matches or the set is empty.
    ''' </summary>
    Public Function GetTabellaByType(objtype As Type) As DataTableBase
        Dim dtTmp As System.Data.DataTable

        For Each dtTmp In Me.Tables
            If Object.Equals(dtTmp.GetType(), objtype) Then
                Return dtTmp
            End If
        Next

        Return Nothing
    End Function


    ''' <summary>
    ''' Nothing after deserialization if the stored schema had no IVA_036 table.
    ''' </summary>
    Public ReadOnly Property _IVA_036() As _IVA_036DataTable
        Get
            Return dtIVA_036
        End Get
    End Property

    ''' <summary>
    ''' The clone's cached table field must point at the clone's own table, so InitVars rebinds it
    ''' by name after the base copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_036 = CType(MyBase.Clone(), dsIVA_036)

        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Implementing IEnumerable lets For Each over the table yield its rows directly.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_036DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects used by the Column properties and, through them, by every row
        ''' property. They are filled by InitClass or by InitVars.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcAnno As DataColumn
        Private dcGruppo As DataColumn
        Private dcImporto As DataColumn
        Private dcCodFis As DataColumn
        Private dcModulo As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn


        ''' <summary>
        ''' Builds all columns first, then sets the base-class fields with fixed values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_036")
            Me.InitClass()
            nomedatabase = "TELROTRO-2025"
            yearfordbunico = "2025"
            Schema = ""
            ordineaggiornamento = 0
            ProgramNs = "Iva"
        End Sub


        ''' <summary>
        ''' Used by the deserialization path. It takes only the name from the source table, and its
        ''' columns are added later by Merge and then bound by InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            nomedatabase = "TELROTRO-2025"
            yearfordbunico = "2025"
            Schema = ""
            ordineaggiornamento = 0
            ProgramNs = "Iva"

        End Sub


        ''' <summary>
        ''' Columns(name) yields Nothing for an absent column, so a field stays Nothing until that
        ''' column exists.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcAnno = MyBase.Columns("Anno")
            dcGruppo = MyBase.Columns("Gruppo")
            dcImporto = MyBase.Columns("Importo")
            dcCodFis = MyBase.Columns("CodFis")
            dcModulo = MyBase.Columns("Modulo")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' The order of the Add calls fixes each column's ordinal, from FLAG at 0 to Sys_NumDic at
        ''' 14.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' A MaxLength on a string column makes the table reject longer values when they are
            ' assigned, for example a two-character FLAG.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreDic.MaxLength = 4
            ' Only the three Chiave columns carry the "PK" extended property, while the unique
            ' constraint below spans five columns.
            dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiavePadreCustom.MaxLength = 7
            dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcChiaveCustom.MaxLength = 3
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAnno.MaxLength = 4
            MyBase.Columns.Add(dcAnno)
            dcGruppo = New DataColumn("Gruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGruppo.MaxLength = 1
            MyBase.Columns.Add(dcGruppo)
            ' Importo is the only 64-bit column and has no length limit.
            dcImporto = New DataColumn("Importo", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcImporto)
            dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcCodFis.MaxLength = 16
            MyBase.Columns.Add(dcCodFis)
            dcModulo = New DataColumn("Modulo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcModulo.MaxLength = 2
            MyBase.Columns.Add(dcModulo)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            ' Gives new rows 1, 2, 3 and so on within this table, even before they reach any
            ' database, so the composite key stays distinct for new rows.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' There is no default value, so Sys_NumDic must be set before the row is added.
            ' Otherwise Rows.Add raises a NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)

            ' Passing True makes this five-column constraint the table's primary key. That is what
            ' lets FindByKey call Rows.Find, and the argument order there must match this column
            ' order.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_036", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, dcSys_Identity}, True))

        End Sub

        ''' <summary>
        ''' Read-only accessors for the cached columns. They return Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return dcAnno
            End Get
        End Property
        Public ReadOnly Property GruppoColumn() As DataColumn
            Get
                Return dcGruppo
            End Get
        End Property
        Public ReadOnly Property ImportoColumn() As DataColumn
            Get
                Return dcImporto
            End Get
        End Property
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return dcCodFis
            End Get
        End Property
        Public ReadOnly Property ModuloColumn() As DataColumn
            Get
                Return dcModulo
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
        ''' Rows.Count also includes rows that are marked deleted and not yet accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. Out-of-range indexes raise IndexOutOfRangeException
        ''' from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_036Row
            Get
                Return CType(MyBase.Rows(index), _IVA_036Row)
            End Get
        End Property

        ''' <summary>
        ''' The cloned table's cached column fields are rebound so they refer to the clone's own
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_036DataTable = CType(MyBase.Clone(), _IVA_036DataTable)

            cln.InitVars()
            Return cln
        End Function


        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast holds. The row stays detached until
        ''' Add_IVA_036Row is called.
        ''' </summary>
        Public Function New_IVA_036Row() As _IVA_036Row
            Return CType(MyBase.NewRow(), _IVA_036Row)
        End Function

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it deleted, so no deletion stays
        ''' pending for a later update.
        ''' </summary>
        Public Sub Remove_IVA_036Row(ByVal row As _IVA_036Row)
            MyBase.Rows.Remove(row)
        End Sub


        ''' <summary>
        ''' The add validates the row against MaxLength, AllowDBNull and the primary key.
        ''' </summary>
        Public Sub Add_IVA_036Row(ByVal row As _IVA_036Row)
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes every row this table creates a _IVA_036Row. The row properties depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_036Row(builder)
        End Function

        ''' <summary>
        ''' Lets the table build arrays of the typed row class, such as the results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_036Row)
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has this exact five-part key. String parts must match the
        ''' stored values as compared by the table.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_036Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_036Row)
        End Function

    End Class

    ''' <summary>
    ''' Typed row that turns column values into properties. Reads go through the base class's typed
    ''' getters, and writes go through SetField, which receives the current value, the new value and
    ''' the column name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_036Row
        Inherits DataRowBase

        ''' <summary>
        ''' Owning table, cached so that each property can reach its column object without a cast.
        ''' </summary>
        Private dtIVA_036 As _IVA_036DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder already ties the row to its table, so Me.Table is set when this runs.
            Me.dtIVA_036 = CType(Me.Table, _IVA_036DataTable)
        End Sub

        ''' <summary>
        ''' Each property passes the column's current value, read through the row indexer, together
        ''' with the column name to the base helper.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.FLAGColumn), dtIVA_036.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.FLAGColumn), Value, dtIVA_036.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.DatVarColumn), dtIVA_036.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.DatVarColumn), Value, dtIVA_036.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.OraVarColumn), dtIVA_036.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.OraVarColumn), Value, dtIVA_036.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.FlagEditColumn), dtIVA_036.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.FlagEditColumn), Value, dtIVA_036.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.ChiavePadreDicColumn), dtIVA_036.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.ChiavePadreDicColumn), Value, dtIVA_036.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.ChiavePadreCustomColumn), dtIVA_036.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.ChiavePadreCustomColumn), Value, dtIVA_036.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.ChiaveCustomColumn), dtIVA_036.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.ChiaveCustomColumn), Value, dtIVA_036.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.AnnoColumn), dtIVA_036.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The check matches each item of the list. Four blanks, Nothing, "" or any of the
                ' listed years is accepted. A rejected value only shows a message box and leaves
                ' the field unchanged; no exception reaches the caller.
                If Value <> "" AndAlso Array.IndexOf("    |2019|2020|2021|2022".Split("|"c), Value) < 0 Then
                    ' For example, setting "2023" shows this message and the stored year keeps its
                    ' previous value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Anno della tabella IVA_036", Value.ToString))
                Else
                    MyBase.SetField(Me(dtIVA_036.AnnoColumn), Value, dtIVA_036.AnnoColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Gruppo() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.GruppoColumn), dtIVA_036.GruppoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.GruppoColumn), Value, dtIVA_036.GruppoColumn.ColumnName)
            End Set
        End Property
        Public Property Importo() As Long
            Get
                ' Passes False for the flag that the Importo overload below lets callers choose.
                Return MyBase.GetFieldlong(Me(dtIVA_036.ImportoColumn), dtIVA_036.ImportoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_036.ImportoColumn), Value, dtIVA_036.ImportoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same column as Importo, but the caller chooses the bolNegative flag passed to
        ''' GetFieldlong. Because it is read-only, writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Importo(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_036.ImportoColumn), dtIVA_036.ImportoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.CodFisColumn), dtIVA_036.CodFisColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.CodFisColumn), Value, dtIVA_036.CodFisColumn.ColumnName)
            End Set
        End Property
        Public Property Modulo() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.ModuloColumn), dtIVA_036.ModuloColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.ModuloColumn), Value, dtIVA_036.ModuloColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_036.Sys_NumArcColumn), dtIVA_036.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_036.Sys_NumArcColumn), Value, dtIVA_036.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_Identity() As Integer
            Get
                ' New rows get this value from the auto-increment counter. A value set explicitly
                ' here still has to keep the primary key distinct.
                Return MyBase.GetFieldInt(Me(dtIVA_036.Sys_IdentityColumn), dtIVA_036.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtIVA_036.Sys_IdentityColumn), Value, dtIVA_036.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Property Sys_NumDic() As Integer
            Get
                ' Never DBNull once the row is in the table, because the column disallows nulls.
                Return MyBase.GetFieldInt(Me(dtIVA_036.Sys_NumDicColumn), dtIVA_036.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtIVA_036.Sys_NumDicColumn), Value, dtIVA_036.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
