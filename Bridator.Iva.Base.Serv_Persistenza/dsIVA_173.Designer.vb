<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsIVA_173
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Private dtIVA_173 As _IVA_173DataTable
    
    Public Sub New()
        MyBase.New
        Call InitClass
    End Sub
    
    Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
        Dim strSchema As String
        strSchema = CStr(info.GetValue("XmlSchema", GetType(String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As System.Data.DataSet
            ds = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IVA_173")) Is Nothing) Then
                Me.Tables.Add(New _IVA_173DataTable(ds.Tables("IVA_173")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Call InitVars
            
        Else
            Call InitClass
            
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dtIVA_173 = DirectCast(Me.Tables("IVA_173"), _IVA_173DataTable)
        
        If (Not (Me.dtIVA_173) Is Nothing) Then
            Me.dtIVA_173.InitVars
        End If
        
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_173"
        Me.EnforceConstraints = true
        Me.dtIVA_173 = New _IVA_173DataTable
        Me.Tables.Add(Me.dtIVA_173)
        
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim table As System.Data.DataTable
        For Each table In Me.Tables
            If Object.Equals(table.GetType, objtype) Then
                Return CType(table,Bridator.Framework.Base.Serv_DefBase.DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _IVA_173() As _IVA_173DataTable
        Get
            Return Me.dtIVA_173
        End Get
    End Property
    
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As dsIVA_173
        cln = CType(MyBase.Clone, dsIVA_173)
        Call cln.InitVars
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_173DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As System.Data.DataColumn
        
        Private dcDatVar As System.Data.DataColumn
        
        Private dcOraVar As System.Data.DataColumn
        
        Private dcFlagEdit As System.Data.DataColumn
        
        Private dcChiavePadre As System.Data.DataColumn
        
        Private dcChiaveCustom As System.Data.DataColumn
        
        Private dcDataDec As System.Data.DataColumn
        
        Private dcParIva As System.Data.DataColumn
        
        Private dcRagSocPartecipante As System.Data.DataColumn
        
        Private dcParIvaControllante As System.Data.DataColumn
        
        Private dcRagSocControllante As System.Data.DataColumn
        
        Private dcPercPoss As System.Data.DataColumn
        
        Private dcRinuncia As System.Data.DataColumn
        
        Private dcSoggEst As System.Data.DataColumn
        
        Private dcSys_Identity As System.Data.DataColumn
        
        Private dcSys_ProcessId As System.Data.DataColumn
        
        Private dcSys_UserNumber As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("IVA_173")
            Call InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
            
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
            
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns.Item("FLAG")
            Me.dcDatVar = MyBase.Columns.Item("DatVar")
            Me.dcOraVar = MyBase.Columns.Item("OraVar")
            Me.dcFlagEdit = MyBase.Columns.Item("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns.Item("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns.Item("ChiaveCustom")
            Me.dcDataDec = MyBase.Columns.Item("DataDec")
            Me.dcParIva = MyBase.Columns.Item("ParIva")
            Me.dcRagSocPartecipante = MyBase.Columns.Item("RagSocPartecipante")
            Me.dcParIvaControllante = MyBase.Columns.Item("ParIvaControllante")
            Me.dcRagSocControllante = MyBase.Columns.Item("RagSocControllante")
            Me.dcPercPoss = MyBase.Columns.Item("PercPoss")
            Me.dcRinuncia = MyBase.Columns.Item("Rinuncia")
            Me.dcSoggEst = MyBase.Columns.Item("SoggEst")
            Me.dcSys_Identity = MyBase.Columns.Item("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns.Item("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns.Item("Sys_UserNumber")
            
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New System.Data.DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New System.Data.DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcDataDec = New System.Data.DataColumn("DataDec", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataDec.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataDec)
            Me.dcParIva = New System.Data.DataColumn("ParIva", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIva.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIva)
            Me.dcRagSocPartecipante = New System.Data.DataColumn("RagSocPartecipante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRagSocPartecipante.MaxLength = 60
            MyBase.Columns.Add(Me.dcRagSocPartecipante)
            Me.dcParIvaControllante = New System.Data.DataColumn("ParIvaControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcParIvaControllante.MaxLength = 11
            MyBase.Columns.Add(Me.dcParIvaControllante)
            Me.dcRagSocControllante = New System.Data.DataColumn("RagSocControllante", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRagSocControllante.MaxLength = 60
            MyBase.Columns.Add(Me.dcRagSocControllante)
            Me.dcPercPoss = New System.Data.DataColumn("PercPoss", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcPercPoss)
            Me.dcRinuncia = New System.Data.DataColumn("Rinuncia", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcRinuncia.MaxLength = 1
            MyBase.Columns.Add(Me.dcRinuncia)
            Me.dcSoggEst = New System.Data.DataColumn("SoggEst", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSoggEst.MaxLength = 1
            MyBase.Columns.Add(Me.dcSoggEst)
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New System.Data.DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New System.Data.DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_173", New System.Data.DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
            
        End Sub
        
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property DataDecColumn() As System.Data.DataColumn
            Get
                Return Me.dcDataDec
            End Get
        End Property
        
        Public ReadOnly Property ParIvaColumn() As System.Data.DataColumn
            Get
                Return Me.dcParIva
            End Get
        End Property
        
        Public ReadOnly Property RagSocPartecipanteColumn() As System.Data.DataColumn
            Get
                Return Me.dcRagSocPartecipante
            End Get
        End Property
        
        Public ReadOnly Property ParIvaControllanteColumn() As System.Data.DataColumn
            Get
                Return Me.dcParIvaControllante
            End Get
        End Property
        
        Public ReadOnly Property RagSocControllanteColumn() As System.Data.DataColumn
            Get
                Return Me.dcRagSocControllante
            End Get
        End Property
        
        Public ReadOnly Property PercPossColumn() As System.Data.DataColumn
            Get
                Return Me.dcPercPoss
            End Get
        End Property
        
        Public ReadOnly Property RinunciaColumn() As System.Data.DataColumn
            Get
                Return Me.dcRinuncia
            End Get
        End Property
        
        Public ReadOnly Property SoggEstColumn() As System.Data.DataColumn
            Get
                Return Me.dcSoggEst
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As System.Data.DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_173Row
            Get
                Return CType(Me.Rows(index),_IVA_173Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As _IVA_173DataTable
            cln = CType(MyBase.Clone, _IVA_173DataTable)
            Call cln.InitVars
            Return cln
        End Function
        
        Public Function New_IVA_173Row() As _IVA_173Row
            Return CType(Me.NewRow, _IVA_173Row)
        End Function
        
        Public Sub Remove_IVA_173Row(ByVal row As _IVA_173Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_173Row(ByVal row As _IVA_173Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New _IVA_173Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_173Row)
        End Function
        
        'Ricerche
        Public Function FindByKey(Byval ChiavePadre as String,Byval ChiaveCustom as String,Byval Sys_Identity as Integer,Byval Sys_ProcessId as Integer,Byval Sys_UserNumber as Integer) As _IVA_173Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre,ChiaveCustom,Sys_Identity,Sys_ProcessId,Sys_UserNumber}),_IVA_173Row)
        End Function
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_173Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_173 As _IVA_173DataTable
        
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_173 = CType(Me.Table,_IVA_173DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.FLAGColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.FLAGColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.FLAGColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.DatVarColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.DatVarColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.DatVarColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.OraVarColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.OraVarColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.OraVarColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.FlagEditColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.FlagEditColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.FlagEditColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ChiavePadreColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.ChiavePadreColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ChiavePadreColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ChiaveCustomColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ChiaveCustomColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataDec() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.DataDecColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.DataDecColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.DataDecColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.DataDecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ParIva() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ParIvaColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.ParIvaColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ParIvaColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.ParIvaColumn.ColumnName)
            End Set
        End Property
        
        Public Property RagSocPartecipante() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.RagSocPartecipanteColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.RagSocPartecipanteColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.RagSocPartecipanteColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.RagSocPartecipanteColumn.ColumnName)
            End Set
        End Property
        
        Public Property ParIvaControllante() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ParIvaControllanteColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.ParIvaControllanteColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.ParIvaControllanteColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.ParIvaControllanteColumn.ColumnName)
            End Set
        End Property
        
        Public Property RagSocControllante() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.RagSocControllanteColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.RagSocControllanteColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.RagSocControllanteColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.RagSocControllanteColumn.ColumnName)
            End Set
        End Property
        
        Public Property PercPoss() As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.PercPossColumn
                Return Me.GetFieldDec(Me(col),Me.dtIVA_173.PercPossColumn.ColumnName,False)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.PercPossColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.PercPossColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property PercPoss(Byval bolNegative as Boolean) As Decimal
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.PercPossColumn
                Return Me.GetFieldDec(Me(col),Me.dtIVA_173.PercPossColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        Public Property Rinuncia() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.RinunciaColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.RinunciaColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.RinunciaColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.RinunciaColumn.ColumnName)
            End Set
        End Property
        
        Public Property SoggEst() As String
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.SoggEstColumn
                Return Me.GetFieldString(Me(col),Me.dtIVA_173.SoggEstColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.SoggEstColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.SoggEstColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.Sys_IdentityColumn
                Return Me.GetFieldInt(Me(col),Me.dtIVA_173.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.Sys_IdentityColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.Sys_ProcessIdColumn
                Return Me.GetFieldInt(Me(col),Me.dtIVA_173.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.Sys_ProcessIdColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Dim col As System.Data.DataColumn = Me.dtIVA_173.Sys_UserNumberColumn
                Return Me.GetFieldInt(Me(col),Me.dtIVA_173.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                Dim col As System.Data.DataColumn = Me.dtIVA_173.Sys_UserNumberColumn
                Me.SetField(Me(col),value,Me.dtIVA_173.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
