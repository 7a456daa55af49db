' Defines a typed DataSet holding one table, IVA_041, whose nested table class builds nineteen
' columns and a composite unique key, and whose row class exposes each column as a typed property.
' The parameterless path builds the schema in code through InitClass; the serialization path
' rebuilds it from an XML schema string, merges it in, then calls InitVars to rebind the cached
' column fields by name. Rows read and write values through the column fields cached on their
' table, so those fields must be bound before any row property is used. Clone on both the set and
' the table reruns InitVars for the same reason.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Xml.Serialization
Imports System.xml

''' <summary>
''' Container whose only state besides the base DataSet is dtIVA_041, a cached reference to the
''' IVA_041 table that InitClass, InitVars and Clone keep pointing at the table actually held in
''' Tables.
''' </summary>
<Serializable(),DebuggerStepThrough()> _
Public Class dsIVA_041
    Inherits DataSetBase
    'TabelleImport
    Private dtIVA_041 As _IVA_041DataTable
    ' Costruttore
    Public Sub New()
        MyBase.New()
        ' Builds the default schema, so a set created this way always holds an empty IVA_041 table
        ' with all its columns and its key.
        Me.InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: when an "XmlSchema" entry is present, the schema is rebuilt
    ''' from it; otherwise the code-built schema is used; in both cases the serialized data is
    ''' loaded last.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If Not strSchema Is Nothing Then
            Dim ds As New DataSet
            Dim xr As New XmlTextReader(New System.IO.StringReader(strSchema))
            ' With DTD processing prohibited, a schema string that contains a DTD makes the reader
            ' throw instead of processing it.
            xr.DtdProcessing = DtdProcessing.Prohibit
            ds.ReadXmlSchema(xr)
            ' The typed table constructor used here takes only the table name and creates no
            ' columns, and the table is added only when the schema names IVA_041; otherwise
            ' dtIVA_041 stays Nothing after InitVars.
            If Not ds.Tables("IVA_041") Is Nothing Then Me.Tables.Add(New _IVA_041DataTable(ds.Tables("IVA_041")))
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add is what brings the columns and constraints from
            ' the schema into the typed table, so InitVars has to run after it; called earlier,
            ' every column lookup would return Nothing.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        ' Runs after the schema exists in both branches, so the serialized rows have columns to
        ' land in.
        Me.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-reads the table by name from Tables and lets it rebind its own columns; it is a no-op
    ''' beyond clearing the field if no IVA_041 table exists.
    ''' </summary>
    Friend Sub InitVars()
        Me.dtIVA_041 = CType(Me.Tables("IVA_041"), _IVA_041DataTable)
        If Not Me.dtIVA_041 Is Nothing Then Me.dtIVA_041.InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "dsIVA_041"
        ' With constraints enforced, the table's unique key, non-null and MaxLength rules are
        ' checked as rows are added or changed.
        Me.EnforceConstraints = True
        Me.dtIVA_041 = New _IVA_041DataTable()
        Me.Tables.Add(Me.dtIVA_041)
    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables and Relations properties out of property-based
    ''' serialization; the schema is carried by the XmlSchema entry the deserialization constructor
    ''' reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so subclasses do not match: GetType(_IVA_041DataTable) returns
    ''' the IVA_041 table, while GetType(DataTableBase) returns Nothing because no table's runtime
    ''' type is exactly the base. The first match wins; no match gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Object.Equals(dt.GetType(), objtype) Then Return CType(dt, DataTableBase)
        Next
        Return Nothing
    End Function
    Public ReadOnly Property _IVA_041() As _IVA_041DataTable
        Get
            ' Returns the cached field, which is Nothing if a deserialized schema held no IVA_041
            ' table.
            Return dtIVA_041
        End Get
    End Property

    Public Overrides Function Clone() As System.Data.DataSet
        ' The clone's cached field must be re-read from the clone's own Tables; without InitVars
        ' it would not refer to the clone's table.
        Dim Obj As dsIVA_041 = CType(MyBase.Clone(), dsIVA_041)
        Obj.InitVars()
        Return Obj
    End Function

    ''' <summary>
    ''' Typed IVA_041 table: owns the column objects, the five-column primary key and the factory
    ''' that makes every row a _IVA_041Row; enumeration walks Rows.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_041DataTable
        Inherits DataTableBase
        Implements IEnumerable
        'Colonne Tabelle
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' Each dc field caches one column object; row properties and the Column properties go
        ''' through these fields, so InitClass or InitVars must have assigned them first.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcDataDec As DataColumn
        Private dcParIva As DataColumn
        Private dcRagSocControllata As DataColumn
        Private dcIngresso As DataColumn
        Private dcFuoriuscita As DataColumn
        Private dcParIvaControllante As DataColumn
        Private dcRagSocControllante As DataColumn
        Private dcPercPoss As DataColumn
        Private dcSoggEst As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ' Costruttori 
        Friend Sub New()
            ' Builds the columns and then sets the base settings to fixed values; the other
            ' constructor sets the same values but builds no columns.
            MyBase.New("IVA_041")
            Me.InitClass()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        Friend Sub New(ByVal table As DataTable)
            ' Takes only the source table's name; columns must arrive afterwards, as through the
            ' Merge in the deserialization constructor, followed by InitVars.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Looks each column up by name in the existing Columns collection; a name missing from the
        ''' schema leaves its field Nothing rather than failing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcDataDec = MyBase.Columns("DataDec")
            Me.dcParIva = MyBase.Columns("ParIva")
            Me.dcRagSocControllata = MyBase.Columns("RagSocControllata")
            Me.dcIngresso = MyBase.Columns("Ingresso")
            Me.dcFuoriuscita = MyBase.Columns("Fuoriuscita")
            Me.dcParIvaControllante = MyBase.Columns("ParIvaControllante")
            Me.dcRagSocControllante = MyBase.Columns("RagSocControllante")
            Me.dcPercPoss = MyBase.Columns("PercPoss")
            Me.dcSoggEst = MyBase.Columns("SoggEst")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        Private Sub InitClass()
            ' All columns are strings except PercPoss (Decimal) and Sys_Identity and Sys_NumDic
            ' (Int32). On string columns MaxLength is enforced by DataColumn: assigning "12345" to
            ' OraVar, whose limit is 4, throws an ArgumentException.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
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
            Me.dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            ' The "PK" extended property only tags ChiavePadreDic, ChiavePadreCustom and
            ' ChiaveCustom for code that reads ExtendedProperties; it creates no constraint, and
            ' the actual key built at the end of this method has five columns.
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 7
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcDataDec = New DataColumn("DataDec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataDec.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataDec)
            Me.dcParIva = New DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)
            Me.dcRagSocControllata = New DataColumn("RagSocControllata", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRagSocControllata.MaxLength = 60
            MyBase.Columns.Add(Me.dcRagSocControllata)
            Me.dcIngresso = New DataColumn("Ingresso", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcIngresso.MaxLength = 1
            MyBase.Columns.Add(Me.dcIngresso)
            Me.dcFuoriuscita = New DataColumn("Fuoriuscita", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFuoriuscita.MaxLength = 1
            MyBase.Columns.Add(Me.dcFuoriuscita)
            Me.dcParIvaControllante = New DataColumn("ParIvaControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIvaControllante.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIvaControllante)
            Me.dcRagSocControllante = New DataColumn("RagSocControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRagSocControllante.MaxLength = 60
            MyBase.Columns.Add(Me.dcRagSocControllante)
            ' No MaxLength here, since that setting applies only to string columns.
            Me.dcPercPoss = New DataColumn("PercPoss", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPercPoss)
            Me.dcSoggEst = New DataColumn("SoggEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggEst.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoggEst)
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Auto-increment starting at 1 with step 1: the first new row in a table gets 1, the
            ' next 2, and so on, and the column may never be null.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' Not null and without a default, so a row added without a value here is rejected with
            ' a NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' Passing True makes this constraint the table's PrimaryKey, in this column order,
            ' which FindByKey relies on. Because Sys_Identity auto-increments, two rows equal on
            ' the other four columns still differ, as with identities 1 and 2.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_041", New DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, True))
        End Sub

        ' Restituisce l'oggetto colonna 
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' These properties return the cached fields, so they are Nothing until InitClass
                ' or InitVars has run.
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
        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property DataDecColumn() As DataColumn
            Get
                Return Me.dcDataDec
            End Get
        End Property
        Public ReadOnly Property ParIvaColumn() As DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property
        Public ReadOnly Property RagSocControllataColumn() As DataColumn
            Get
                Return Me.dcRagSocControllata
            End Get
        End Property
        Public ReadOnly Property IngressoColumn() As DataColumn
            Get
                Return Me.dcIngresso
            End Get
        End Property
        Public ReadOnly Property FuoriuscitaColumn() As DataColumn
            Get
                Return Me.dcFuoriuscita
            End Get
        End Property
        Public ReadOnly Property ParIvaControllanteColumn() As DataColumn
            Get
                Return Me.dcParIvaControllante
            End Get
        End Property
        Public ReadOnly Property RagSocControllanteColumn() As DataColumn
            Get
                Return Me.dcRagSocControllante
            End Get
        End Property
        Public ReadOnly Property PercPossColumn() As DataColumn
            Get
                Return Me.dcPercPoss
            End Get
        End Property
        Public ReadOnly Property SoggEstColumn() As DataColumn
            Get
                Return Me.dcSoggEst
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

        ' Restituisce l'oggetto riga per indice 
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count also counts rows marked Deleted that are still in the collection
                ' until AcceptChanges.
                Return MyBase.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_041Row
            Get
                ' An index outside 0 to Count - 1 throws from Rows; the cast holds because
                ' NewRowFromBuilder makes every row a _IVA_041Row.
                Return CType(Me.Rows(index), _IVA_041Row)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            ' As with the set, the cloned table's column fields must be rebound to its own
            ' Columns, or row properties on its rows would not use its own columns.
            Dim Obj As _IVA_041DataTable = CType(MyBase.Clone(), _IVA_041DataTable)
            Obj.InitVars()
            Return Obj
        End Function

        ' Restituisce il nuovo oggetto riga 
        Public Function New_IVA_041Row() As _IVA_041Row
            ' NewRow produces a detached row through NewRowFromBuilder; it joins the table only
            ' when passed to Add_IVA_041Row.
            Return CType(Me.NewRow(), _IVA_041Row)
        End Function

        Public Sub Remove_IVA_041Row(ByVal row As _IVA_041Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no pending
            ' deletion is left in the table's change tracking.
            Rows.Remove(row)
        End Sub
        ' Aggiunge il nuovo oggetto riga 
        Public Sub Add_IVA_041Row(ByVal row As _IVA_041Row)
            ' Adding runs the column and key checks: a duplicate five-column key, a null
            ' Sys_NumDic or an over-long string makes this throw.
            Me.Rows.Add(row)
        End Sub
        ' Enumaratore sulle righe 
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            ' Yields DataRow objects typed as Object; callers cast each one to _IVA_041Row.
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row the table creates, including those from NewRow, merge and deserialization,
            ' comes through here, which is what makes the casts to _IVA_041Row hold.
            Return New _IVA_041Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_041Row)
        End Function

        ' chiamata chiave primaria
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_041Row
            ' Arguments must follow the key's column order; a row with no match returns Nothing,
            ' as with FindByKey("A", "B", "C", "D", 5) when no row has identity 5.
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_041Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row: every property reads or writes one column through the base helpers, passing both
    ''' the current value and the column name.
    ''' </summary>
    <DebuggerStepThrough()> _
    Public Class _IVA_041Row
        Inherits DataRowBase
        'TabelleImport
        Private dtIVA_041 As _IVA_041DataTable

        'TabelleBase
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once, since every property needs its column fields; a row
            ' always belongs to the table whose builder made it.
            Me.dtIVA_041 = CType(Me.Table, _IVA_041DataTable)
        End Sub
        Public Overloads Property FLAG() As System.String
            Get
                ' The getter passes the current value and the column name to the base helper; the
                ' setter passes the current value, the new value and the name, so base-class rules
                ' apply on every access.
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.FLAGColumn), dtIVA_041.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.FLAGColumn), Value, dtIVA_041.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property DatVar() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.DatVarColumn), dtIVA_041.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.DatVarColumn), Value, dtIVA_041.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property OraVar() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.OraVarColumn), dtIVA_041.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.OraVarColumn), Value, dtIVA_041.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property FlagEdit() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.FlagEditColumn), dtIVA_041.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.FlagEditColumn), Value, dtIVA_041.FlagEditColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property ChiavePadreDic() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.ChiavePadreDicColumn), dtIVA_041.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.ChiavePadreDicColumn), Value, dtIVA_041.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property ChiavePadreCustom() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.ChiavePadreCustomColumn), dtIVA_041.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.ChiavePadreCustomColumn), Value, dtIVA_041.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property ChiaveCustom() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.ChiaveCustomColumn), dtIVA_041.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.ChiaveCustomColumn), Value, dtIVA_041.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property DataDec() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.DataDecColumn), dtIVA_041.DataDecColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.DataDecColumn), Value, dtIVA_041.DataDecColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property ParIva() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.ParIvaColumn), dtIVA_041.ParIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.ParIvaColumn), Value, dtIVA_041.ParIvaColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property RagSocControllata() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.RagSocControllataColumn), dtIVA_041.RagSocControllataColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.RagSocControllataColumn), Value, dtIVA_041.RagSocControllataColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Ingresso() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.IngressoColumn), dtIVA_041.IngressoColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.IngressoColumn), Value, dtIVA_041.IngressoColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Fuoriuscita() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.FuoriuscitaColumn), dtIVA_041.FuoriuscitaColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.FuoriuscitaColumn), Value, dtIVA_041.FuoriuscitaColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property ParIvaControllante() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.ParIvaControllanteColumn), dtIVA_041.ParIvaControllanteColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.ParIvaControllanteColumn), Value, dtIVA_041.ParIvaControllanteColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property RagSocControllante() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.RagSocControllanteColumn), dtIVA_041.RagSocControllanteColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.RagSocControllanteColumn), Value, dtIVA_041.RagSocControllanteColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property PercPoss() As System.Decimal
            Get
                ' This getter always passes False as the third argument; the indexed overload
                ' below reads the same column but forwards the caller's flag instead.
                Return MyBase.GetFieldDec(MyBase.Item(dtIVA_041.PercPossColumn), dtIVA_041.PercPossColumn.ColumnName, False)
            End Get
            Set(ByVal Value As System.Decimal)
                MyBase.SetField(MyBase.Item(dtIVA_041.PercPossColumn), Value, dtIVA_041.PercPossColumn.ColumnName)
            End Set
        End Property
        Public Overloads ReadOnly Property PercPoss(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(dtIVA_041.PercPossColumn), dtIVA_041.PercPossColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property SoggEst() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.SoggEstColumn), dtIVA_041.SoggEstColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.SoggEstColumn), Value, dtIVA_041.SoggEstColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Sys_NumArc() As System.String
            Get
                Return MyBase.GetFieldString(MyBase.Item(dtIVA_041.Sys_NumArcColumn), dtIVA_041.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As System.String)
                MyBase.SetField(MyBase.Item(dtIVA_041.Sys_NumArcColumn), Value, dtIVA_041.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Sys_Identity() As System.Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dtIVA_041.Sys_IdentityColumn), dtIVA_041.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Setting this explicitly can collide with values the auto-increment would
                ' generate later and break the unique key.
                MyBase.SetField(MyBase.Item(dtIVA_041.Sys_IdentityColumn), Value, dtIVA_041.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        Public Overloads Property Sys_NumDic() As System.Int32
            Get
                Return MyBase.GetFieldInt(MyBase.Item(dtIVA_041.Sys_NumDicColumn), dtIVA_041.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' Must be set before the row is added, since the column rejects nulls and has no
                ' default.
                MyBase.SetField(MyBase.Item(dtIVA_041.Sys_NumDicColumn), Value, dtIVA_041.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
