Imports System.Runtime.Serialization
Imports System.Xml
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(),  _
 System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsIVA_178
    Inherits DataSetBase
    
    Private dtIVA_178 As _IVA_178DataTable
    
    Public Sub New()
        MyBase.New
        Me.InitClass
    End Sub
    
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IVA_178")) Is Nothing) Then
                Me.Tables.Add(New _IVA_178DataTable(ds.Tables("IVA_178")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        Me.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dtIVA_178 = CType(Me.Tables("IVA_178"),_IVA_178DataTable)
        If (Not (Me.dtIVA_178) Is Nothing) Then
            Me.dtIVA_178.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_178"
        Me.EnforceConstraints = true
        Me.dtIVA_178 = New _IVA_178DataTable()
        Me.Tables.Add(Me.dtIVA_178)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        Dim objTable As  System.Data.DataTable
        For Each objTable In Me.Tables
            If Object.Equals(objTable.GetType, objtype) Then
                Return CType(objTable, DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _IVA_178() As _IVA_178DataTable
        Get
            Return Me.dtIVA_178
        End Get
    End Property
    
    Public Overrides Function Clone() As DataSet
        Dim tmp0 As dsIVA_178 = CType(MyBase.Clone,dsIVA_178)
        tmp0.InitVars
        Return tmp0
    End Function
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_178DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        Private dcAnno As DataColumn
        
        Private dcDiffIVADovVers As DataColumn
        
        Private dcDiffCredPotEff As DataColumn
        
        Private dcIVAVersComAnniPrec As DataColumn
        
        Private dcIVAVersComIrr As DataColumn
        
        Private dcIVAVersCartPag As DataColumn
        
        Private dcIVAVersEvEccezionali As DataColumn
        
        Private dcCredMaturato As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcModulo As DataColumn
        
        Private dcGruppo As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_ProcessId As DataColumn
        
        Private dcSys_UserNumber As DataColumn
        
        Friend Sub New()
            MyBase.New("IVA_178")
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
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
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcDiffIVADovVers = MyBase.Columns("DiffIVADovVers")
            Me.dcDiffCredPotEff = MyBase.Columns("DiffCredPotEff")
            Me.dcIVAVersComAnniPrec = MyBase.Columns("IVAVersComAnniPrec")
            Me.dcIVAVersComIrr = MyBase.Columns("IVAVersComIrr")
            Me.dcIVAVersCartPag = MyBase.Columns("IVAVersCartPag")
            Me.dcIVAVersEvEccezionali = MyBase.Columns("IVAVersEvEccezionali")
            Me.dcCredMaturato = MyBase.Columns("CredMaturato")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcModulo = MyBase.Columns("Modulo")
            Me.dcGruppo = MyBase.Columns("Gruppo")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_ProcessId = MyBase.Columns("Sys_ProcessId")
            Me.dcSys_UserNumber = MyBase.Columns("Sys_UserNumber")
        End Sub
        
        Private Sub InitClass()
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
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcAnno = New DataColumn("Anno", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcDiffIVADovVers = New DataColumn("DiffIVADovVers", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiffIVADovVers)
            Me.dcDiffCredPotEff = New DataColumn("DiffCredPotEff", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiffCredPotEff)
            Me.dcIVAVersComAnniPrec = New DataColumn("IVAVersComAnniPrec", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersComAnniPrec)
            Me.dcIVAVersComIrr = New DataColumn("IVAVersComIrr", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersComIrr)
            Me.dcIVAVersCartPag = New DataColumn("IVAVersCartPag", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersCartPag)
            Me.dcIVAVersEvEccezionali = New DataColumn("IVAVersEvEccezionali", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersEvEccezionali)
            Me.dcCredMaturato = New DataColumn("CredMaturato", GetType(System.Int64), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredMaturato)
            Me.dcCodFis = New DataColumn("CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcModulo = New DataColumn("Modulo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcModulo.MaxLength = 3
            MyBase.Columns.Add(Me.dcModulo)
            Me.dcGruppo = New DataColumn("Gruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcGruppo.MaxLength = 1
            MyBase.Columns.Add(Me.dcGruppo)
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_ProcessId = New DataColumn("Sys_ProcessId", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_ProcessId)
            Me.dcSys_UserNumber = New DataColumn("Sys_UserNumber", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcSys_UserNumber)
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_178", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_Identity, Me.dcSys_ProcessId, Me.dcSys_UserNumber}, true))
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
        
        Public ReadOnly Property AnnoColumn() As DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        
        Public ReadOnly Property DiffIVADovVersColumn() As DataColumn
            Get
                Return Me.dcDiffIVADovVers
            End Get
        End Property
        
        Public ReadOnly Property DiffCredPotEffColumn() As DataColumn
            Get
                Return Me.dcDiffCredPotEff
            End Get
        End Property
        
        Public ReadOnly Property IVAVersComAnniPrecColumn() As DataColumn
            Get
                Return Me.dcIVAVersComAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property IVAVersComIrrColumn() As DataColumn
            Get
                Return Me.dcIVAVersComIrr
            End Get
        End Property
        
        Public ReadOnly Property IVAVersCartPagColumn() As DataColumn
            Get
                Return Me.dcIVAVersCartPag
            End Get
        End Property
        
        Public ReadOnly Property IVAVersEvEccezionaliColumn() As DataColumn
            Get
                Return Me.dcIVAVersEvEccezionali
            End Get
        End Property
        
        Public ReadOnly Property CredMaturatoColumn() As DataColumn
            Get
                Return Me.dcCredMaturato
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ModuloColumn() As DataColumn
            Get
                Return Me.dcModulo
            End Get
        End Property
        
        Public ReadOnly Property GruppoColumn() As DataColumn
            Get
                Return Me.dcGruppo
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_ProcessIdColumn() As DataColumn
            Get
                Return Me.dcSys_ProcessId
            End Get
        End Property
        
        Public ReadOnly Property Sys_UserNumberColumn() As DataColumn
            Get
                Return Me.dcSys_UserNumber
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_178Row
            Get
                Return CType(Me.Rows(index),_IVA_178Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As DataTable
            Dim tmp0 As _IVA_178DataTable = CType(MyBase.Clone,_IVA_178DataTable)
            tmp0.InitVars
            Return tmp0
        End Function
        
        Public Function New_IVA_178Row() As _IVA_178Row
            Return CType(Me.NewRow,_IVA_178Row)
        End Function
        
        Public Sub Remove_IVA_178Row(ByVal row As _IVA_178Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_178Row(ByVal row As _IVA_178Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_178Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_178Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_Identity As Integer, ByVal Sys_ProcessId As Integer, ByVal Sys_UserNumber As Integer) As _IVA_178Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_Identity, Sys_ProcessId, Sys_UserNumber}),_IVA_178Row)
        End Function
    End Class
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_178Row
        Inherits DataRowBase
        
        Private dtIVA_178 As _IVA_178DataTable
        
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_178 = CType(Me.Table,_IVA_178DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.FLAGColumn), Me.dtIVA_178.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.FLAGColumn), value, Me.dtIVA_178.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.DatVarColumn), Me.dtIVA_178.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.DatVarColumn), value, Me.dtIVA_178.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.OraVarColumn), Me.dtIVA_178.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.OraVarColumn), value, Me.dtIVA_178.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.FlagEditColumn), Me.dtIVA_178.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.FlagEditColumn), value, Me.dtIVA_178.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.ChiavePadreColumn), Me.dtIVA_178.ChiavePadreColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.ChiavePadreColumn), value, Me.dtIVA_178.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.ChiaveCustomColumn), Me.dtIVA_178.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.ChiaveCustomColumn), value, Me.dtIVA_178.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.AnnoColumn), Me.dtIVA_178.AnnoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.AnnoColumn), value, Me.dtIVA_178.AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DiffIVADovVers() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.DiffIVADovVersColumn), Me.dtIVA_178.DiffIVADovVersColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.DiffIVADovVersColumn), value, Me.dtIVA_178.DiffIVADovVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffIVADovVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.DiffIVADovVersColumn), Me.dtIVA_178.DiffIVADovVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiffCredPotEff() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.DiffCredPotEffColumn), Me.dtIVA_178.DiffCredPotEffColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.DiffCredPotEffColumn), value, Me.dtIVA_178.DiffCredPotEffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffCredPotEff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.DiffCredPotEffColumn), Me.dtIVA_178.DiffCredPotEffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersComAnniPrec() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersComAnniPrecColumn), Me.dtIVA_178.IVAVersComAnniPrecColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.IVAVersComAnniPrecColumn), value, Me.dtIVA_178.IVAVersComAnniPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersComAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersComAnniPrecColumn), Me.dtIVA_178.IVAVersComAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersComIrr() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersComIrrColumn), Me.dtIVA_178.IVAVersComIrrColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.IVAVersComIrrColumn), value, Me.dtIVA_178.IVAVersComIrrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersComIrr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersComIrrColumn), Me.dtIVA_178.IVAVersComIrrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersCartPag() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersCartPagColumn), Me.dtIVA_178.IVAVersCartPagColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.IVAVersCartPagColumn), value, Me.dtIVA_178.IVAVersCartPagColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersCartPag(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersCartPagColumn), Me.dtIVA_178.IVAVersCartPagColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersEvEccezionali() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersEvEccezionaliColumn), Me.dtIVA_178.IVAVersEvEccezionaliColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.IVAVersEvEccezionaliColumn), value, Me.dtIVA_178.IVAVersEvEccezionaliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersEvEccezionali(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.IVAVersEvEccezionaliColumn), Me.dtIVA_178.IVAVersEvEccezionaliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredMaturato() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.CredMaturatoColumn), Me.dtIVA_178.CredMaturatoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.CredMaturatoColumn), value, Me.dtIVA_178.CredMaturatoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredMaturato(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_178.CredMaturatoColumn), Me.dtIVA_178.CredMaturatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.CodFisColumn), Me.dtIVA_178.CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.CodFisColumn), value, Me.dtIVA_178.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Modulo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.ModuloColumn), Me.dtIVA_178.ModuloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.ModuloColumn), value, Me.dtIVA_178.ModuloColumn.ColumnName)
            End Set
        End Property
        
        Public Property Gruppo() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_178.GruppoColumn), Me.dtIVA_178.GruppoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.GruppoColumn), value, Me.dtIVA_178.GruppoColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIVA_178.Sys_IdentityColumn), Me.dtIVA_178.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.Sys_IdentityColumn), value, Me.dtIVA_178.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_ProcessId() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIVA_178.Sys_ProcessIdColumn), Me.dtIVA_178.Sys_ProcessIdColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.Sys_ProcessIdColumn), value, Me.dtIVA_178.Sys_ProcessIdColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_UserNumber() As Integer
            Get
                Return MyBase.GetFieldInt(Me(Me.dtIVA_178.Sys_UserNumberColumn), Me.dtIVA_178.Sys_UserNumberColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_178.Sys_UserNumberColumn), value, Me.dtIVA_178.Sys_UserNumberColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
