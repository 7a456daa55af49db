Option Strict Off
Option Explicit On

<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsIVA_179
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dtIVA_179 As _IVA_179DataTable
    
    Public Sub New()
        MyBase.New()
        Me.InitClass
    End Sub

    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IVA_179")) Is Nothing) Then
                MyBase.Tables.Add(New _IVA_179DataTable(ds.Tables("IVA_179")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dtIVA_179 = CType(MyBase.Tables("IVA_179"),_IVA_179DataTable)
        If (Not (Me.dtIVA_179) Is Nothing) Then
            Me.dtIVA_179.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_179"
        Me.EnforceConstraints = true
        Me.dtIVA_179 = New _IVA_179DataTable
        MyBase.Tables.Add(Me.dtIVA_179)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim objDati As Data.DataTable

        For Each objDati In Tables
            If Object.Equals(objDati.GetType, objtype) Then
                Return objDati
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _IVA_179() As _IVA_179DataTable
        Get
            Return Me.dtIVA_179
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsIVA_179 = CType(MyBase.Clone,dsIVA_179)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_179DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadre As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcP1Mese As Global.System.Data.DataColumn
        
        Private dcP1Trimestre As Global.System.Data.DataColumn
        
        Private dcP1Subforniture As Global.System.Data.DataColumn
        
        Private dcP1LiqGruppo As Global.System.Data.DataColumn
        
        Private dcP1ParIva As Global.System.Data.DataColumn
        
        Private dcP2 As Global.System.Data.DataColumn
        
        Private dcP3 As Global.System.Data.DataColumn
        
        Private dcP4 As Global.System.Data.DataColumn
        
        Private dcP5 As Global.System.Data.DataColumn
        
        Private dcP6c1 As Global.System.Data.DataColumn
        
        Private dcP6c2 As Global.System.Data.DataColumn
        
        Private dcP7 As Global.System.Data.DataColumn
        
        Private dcP8 As Global.System.Data.DataColumn
        
        Private dcP9 As Global.System.Data.DataColumn
        
        Private dcP10 As Global.System.Data.DataColumn
        
        Private dcP11 As Global.System.Data.DataColumn
        
        Private dcP13c1 As Global.System.Data.DataColumn
        
        Private dcP13c2 As Global.System.Data.DataColumn
        
        Private dcP14c1 As Global.System.Data.DataColumn
        
        Private dcP14c2 As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_ProcessId As Global.System.Data.DataColumn
        
        Private dcSys_UserNumber As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("IVA_179")
            Me.InitClass
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcP1Mese = MyBase.Columns("P1Mese")
            Me.dcP1Trimestre = MyBase.Columns("P1Trimestre")
            Me.dcP1Subforniture = MyBase.Columns("P1Subforniture")
            Me.dcP1LiqGruppo = MyBase.Columns("P1LiqGruppo")
            Me.dcP1ParIva = MyBase.Columns("P1ParIva")
            Me.dcP2 = MyBase.Columns("P2")
            Me.dcP3 = MyBase.Columns("P3")
            Me.dcP4 = MyBase.Columns("P4")
            Me.dcP5 = MyBase.Columns("P5")
            Me.dcP6c1 = MyBase.Columns("P6c1")
            Me.dcP6c2 = MyBase.Columns("P6c2")
            Me.dcP7 = MyBase.Columns("P7")
            Me.dcP8 = MyBase.Columns("P8")
            Me.dcP9 = MyBase.Columns("P9")
            Me.dcP10 = MyBase.Columns("P10")
            Me.dcP11 = MyBase.Columns("P11")
            Me.dcP13c1 = MyBase.Columns("P13c1")
            Me.dcP13c2 = MyBase.Columns("P13c2")
            Me.dcP14c1 = MyBase.Columns("P14c1")
            Me.dcP14c2 = MyBase.Columns("P14c2")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New Global.System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcP1Mese = New Global.System.Data.DataColumn("P1Mese", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcP1Mese.MaxLength = 2
            MyBase.Columns.Add(Me.dcP1Mese)
            Me.dcP1Trimestre = New Global.System.Data.DataColumn("P1Trimestre", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcP1Trimestre.MaxLength = 2
            MyBase.Columns.Add(Me.dcP1Trimestre)
            Me.dcP1Subforniture = New Global.System.Data.DataColumn("P1Subforniture", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcP1Subforniture.MaxLength = 1
            MyBase.Columns.Add(Me.dcP1Subforniture)
            Me.dcP1LiqGruppo = New Global.System.Data.DataColumn("P1LiqGruppo", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcP1LiqGruppo.MaxLength = 1
            MyBase.Columns.Add(Me.dcP1LiqGruppo)
            Me.dcP1ParIva = New Global.System.Data.DataColumn("P1ParIva", GetType(System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcP1ParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcP1ParIva)
            Me.dcP2 = New Global.System.Data.DataColumn("P2", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP2)
            Me.dcP3 = New Global.System.Data.DataColumn("P3", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP3)
            Me.dcP4 = New Global.System.Data.DataColumn("P4", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP4)
            Me.dcP5 = New Global.System.Data.DataColumn("P5", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP5)
            Me.dcP6c1 = New Global.System.Data.DataColumn("P6c1", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP6c1)
            Me.dcP6c2 = New Global.System.Data.DataColumn("P6c2", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP6c2)
            Me.dcP7 = New Global.System.Data.DataColumn("P7", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP7)
            Me.dcP8 = New Global.System.Data.DataColumn("P8", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP8)
            Me.dcP9 = New Global.System.Data.DataColumn("P9", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP9)
            Me.dcP10 = New Global.System.Data.DataColumn("P10", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP10)
            Me.dcP11 = New Global.System.Data.DataColumn("P11", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP11)
            Me.dcP13c1 = New Global.System.Data.DataColumn("P13c1", GetType(System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP13c1)
            Me.dcP13c2 = New Global.System.Data.DataColumn("P13c2", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP13c2)
            Me.dcP14c1 = New Global.System.Data.DataColumn("P14c1", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14c1)
            Me.dcP14c2 = New Global.System.Data.DataColumn("P14c2", GetType(System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcP14c2)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New Global.System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New Global.System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcIVA_179", New Global.System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
        End Sub
        
        Public ReadOnly Property FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property P1MeseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1Mese
            End Get
        End Property
        
        Public ReadOnly Property P1TrimestreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1Trimestre
            End Get
        End Property
        
        Public ReadOnly Property P1SubfornitureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1Subforniture
            End Get
        End Property
        
        Public ReadOnly Property P1LiqGruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1LiqGruppo
            End Get
        End Property
        
        Public ReadOnly Property P1ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcP1ParIva
            End Get
        End Property
        
        Public ReadOnly Property P2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP2
            End Get
        End Property
        
        Public ReadOnly Property P3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP3
            End Get
        End Property
        
        Public ReadOnly Property P4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP4
            End Get
        End Property
        
        Public ReadOnly Property P5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP5
            End Get
        End Property
        
        Public ReadOnly Property P6c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6c1
            End Get
        End Property
        
        Public ReadOnly Property P6c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP6c2
            End Get
        End Property
        
        Public ReadOnly Property P7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP7
            End Get
        End Property
        
        Public ReadOnly Property P8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP8
            End Get
        End Property
        
        Public ReadOnly Property P9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP9
            End Get
        End Property
        
        Public ReadOnly Property P10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP10
            End Get
        End Property
        
        Public ReadOnly Property P11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP11
            End Get
        End Property
        
        Public ReadOnly Property P13c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP13c1
            End Get
        End Property
        
        Public ReadOnly Property P13c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP13c2
            End Get
        End Property
        
        Public ReadOnly Property P14c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14c1
            End Get
        End Property
        
        Public ReadOnly Property P14c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcP14c2
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_179Row
            Get
                Return CType(Me.Rows(index),_IVA_179Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _IVA_179DataTable = CType(MyBase.Clone,_IVA_179DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_IVA_179Row() As _IVA_179Row
            Return CType(Me.NewRow,_IVA_179Row)
        End Function
        
        Public Sub Remove_IVA_179Row(ByVal row As _IVA_179Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_179Row(ByVal row As _IVA_179Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _IVA_179Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_IVA_179Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As System.String, ByVal ChiaveCustom As System.String, ByVal Sys_Identity As System.Int32, ByVal Sys_ProcessId As System.Int32, ByVal Sys_UserNumber As System.Int32) As _IVA_179Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_Identity, Sys_ProcessId, Sys_UserNumber}),_IVA_179Row)
        End Function
        
    End Class
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_179Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_179 As _IVA_179DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_179 = CType(Me.Table,_IVA_179DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.FLAGColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.FLAGColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.FLAGColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.DatVarColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.DatVarColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.DatVarColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.OraVarColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.OraVarColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.OraVarColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.FlagEditColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.FlagEditColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.FlagEditColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.ChiavePadreColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.ChiavePadreColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.ChiaveCustomColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.ChiaveCustomColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property P1Mese() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1MeseColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.P1MeseColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1MeseColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.P1MeseColumn.ColumnName)
            End Set
        End Property
        
        Public Property P1Trimestre() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1TrimestreColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.P1TrimestreColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1TrimestreColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.P1TrimestreColumn.ColumnName)
            End Set
        End Property
        
        Public Property P1Subforniture() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1SubfornitureColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.P1SubfornitureColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1SubfornitureColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.P1SubfornitureColumn.ColumnName)
            End Set
        End Property
        
        Public Property P1LiqGruppo() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1LiqGruppoColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.P1LiqGruppoColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1LiqGruppoColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.P1LiqGruppoColumn.ColumnName)
            End Set
        End Property
        
        Public Property P1ParIva() As String
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1ParIvaColumn
                Return Me.GetFieldString(Me(col), Me.dtIVA_179.P1ParIvaColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P1ParIvaColumn
                Me.SetField(Of String)(Me(col), value, Me.dtIVA_179.P1ParIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property P2() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P2Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P2Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P3() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P3Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P3Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P3Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P3Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P3(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P3Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P3Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P4() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P4Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P4Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P4Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P4Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P4(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P4Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P4Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P5() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P5Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P5Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P5Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P5Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P5(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P5Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P5Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P6c1() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P6c1Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P6c1Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P6c1Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P6c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P6c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P6c1Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P6c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P6c2() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P6c2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P6c2Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P6c2Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P6c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P6c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P6c2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P6c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P7() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P7Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P7Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P7Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P7Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P7(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P7Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P7Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P8() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P8Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P8Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P8Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P8Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P8(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P8Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P8Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P9() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P9Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P9Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P9Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P9Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P9(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P9Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P9Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P10() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P10Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P10Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P10Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P10(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P10Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P11() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P11Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P11Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P11Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P11Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P11(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P11Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P11Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P13c1() As Short
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P13c1Column
                Return Me.GetFieldShort(Me(col), Me.dtIVA_179.P13c1Column.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P13c1Column
                Me.SetField(Of Short)(Me(col), value, Me.dtIVA_179.P13c1Column.ColumnName)
            End Set
        End Property
        
        Public Property P13c2() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P13c2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P13c2Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P13c2Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P13c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P13c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P13c2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P13c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14c1() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P14c1Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P14c1Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P14c1Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P14c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P14c1Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P14c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property P14c2() As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P14c2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P14c2Column.ColumnName, false)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P14c2Column
                Me.SetField(Of Decimal)(Me(col), value, Me.dtIVA_179.P14c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property P14c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.P14c2Column
                Return Me.GetFieldDec(Me(col), Me.dtIVA_179.P14c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.Sys_IdentityColumn
                Return Me.GetFieldInt(Me(col), Me.dtIVA_179.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.Sys_IdentityColumn
                Me.SetField(Of Integer)(Me(col), value, Me.dtIVA_179.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.Sys_ProcessIdColumn
                Return Me.GetFieldInt(Me(col), Me.dtIVA_179.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.Sys_ProcessIdColumn
                Me.SetField(Of Integer)(Me(col), value, Me.dtIVA_179.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.Sys_UserNumberColumn
                Return Me.GetFieldInt(Me(col), Me.dtIVA_179.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Dim col As Global.System.Data.DataColumn = Me.dtIVA_179.Sys_UserNumberColumn
                Me.SetField(Of Integer)(Me(col), value, Me.dtIVA_179.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
