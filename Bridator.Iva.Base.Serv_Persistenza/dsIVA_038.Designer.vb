Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(), _
 Global.System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_038
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Private dtIVA_038 As _IVA_038DataTable
    
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("IVA_038")) Is Nothing) Then
                MyBase.Tables.Add(New _IVA_038DataTable(ds.Tables("IVA_038")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.InitClass
        End If
        MyBase.GetSerializationData(info, context)
    End Sub
    
    Friend Sub InitVars()
        Me.dtIVA_038 = CType(MyBase.Tables("IVA_038"),_IVA_038DataTable)
        If (Not (Me.dtIVA_038) Is Nothing) Then
            Me.dtIVA_038.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_038"
        Me.EnforceConstraints = true
        dtIVA_038 = New _IVA_038DataTable
        MyBase.Tables.Add(dtIVA_038)
    End Sub
    
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    Public Function GetTabellaByType(ByVal objtype As System.Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Dim t As Data.DataTable
        For Each t In Me.Tables
            If Equals(t.GetType, objtype) Then
                Return t
            End If
        Next
        Return Nothing
    End Function
    
    Public ReadOnly Property _IVA_038() As _IVA_038DataTable
        Get
            Return Me.dtIVA_038
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsIVA_038 = CType(MyBase.Clone,dsIVA_038)
        cln.InitVars
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_038DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcFLAG As Global.System.Data.DataColumn
        
        Private dcDatVar As Global.System.Data.DataColumn
        
        Private dcOraVar As Global.System.Data.DataColumn
        
        Private dcFlagEdit As Global.System.Data.DataColumn
        
        Private dcChiavePadreDic As Global.System.Data.DataColumn
        
        Private dcChiavePadreCustom As Global.System.Data.DataColumn
        
        Private dcChiaveCustom As Global.System.Data.DataColumn
        
        Private dcAnno As Global.System.Data.DataColumn
        
        Private dcDiffIVADovVers As Global.System.Data.DataColumn
        
        Private dcDiffCredPotEff As Global.System.Data.DataColumn
        
        Private dcIVAVersComAnniPrec As Global.System.Data.DataColumn
        
        Private dcIVAVersComIrr As Global.System.Data.DataColumn
        
        Private dcIVAVersCartPag As Global.System.Data.DataColumn
        
        Private dcIVAVersEvEccezionali As Global.System.Data.DataColumn
        
        Private dcCredMaturato As Global.System.Data.DataColumn
        
        Private dcCodFis As Global.System.Data.DataColumn
        
        Private dcModulo As Global.System.Data.DataColumn
        
        Private dcGruppo As Global.System.Data.DataColumn
        
        Private dcIVAVersEvEccezCalc As Global.System.Data.DataColumn
        
        Private dcSys_NumArc As Global.System.Data.DataColumn
        
        Private dcSys_Identity As Global.System.Data.DataColumn
        
        Private dcSys_NumDic As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("IVA_038")
            Me.InitClass
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub
        
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            Me.dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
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
            Me.dcIVAVersEvEccezCalc = MyBase.Columns("IVAVersEvEccezCalc")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        Private Sub InitClass()
            Me.dcFLAG = New Global.System.Data.DataColumn("FLAG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)
            Me.dcDatVar = New Global.System.Data.DataColumn("DatVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New Global.System.Data.DataColumn("OraVar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            Me.dcFlagEdit = New Global.System.Data.DataColumn("FlagEdit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadreDic = New Global.System.Data.DataColumn("ChiavePadreDic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreDic.MaxLength = 4
            Me.dcChiavePadreDic.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreDic)
            Me.dcChiavePadreCustom = New Global.System.Data.DataColumn("ChiavePadreCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiavePadreCustom.MaxLength = 7
            Me.dcChiavePadreCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadreCustom)
            Me.dcChiaveCustom = New Global.System.Data.DataColumn("ChiaveCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 3
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            Me.dcAnno = New Global.System.Data.DataColumn("Anno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcAnno.MaxLength = 4
            MyBase.Columns.Add(Me.dcAnno)
            Me.dcDiffIVADovVers = New Global.System.Data.DataColumn("DiffIVADovVers", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiffIVADovVers)
            Me.dcDiffCredPotEff = New Global.System.Data.DataColumn("DiffCredPotEff", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcDiffCredPotEff)
            Me.dcIVAVersComAnniPrec = New Global.System.Data.DataColumn("IVAVersComAnniPrec", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersComAnniPrec)
            Me.dcIVAVersComIrr = New Global.System.Data.DataColumn("IVAVersComIrr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersComIrr)
            Me.dcIVAVersCartPag = New Global.System.Data.DataColumn("IVAVersCartPag", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersCartPag)
            Me.dcIVAVersEvEccezionali = New Global.System.Data.DataColumn("IVAVersEvEccezionali", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersEvEccezionali)
            Me.dcCredMaturato = New Global.System.Data.DataColumn("CredMaturato", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCredMaturato)
            Me.dcCodFis = New Global.System.Data.DataColumn("CodFis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCodFis.MaxLength = 16
            MyBase.Columns.Add(Me.dcCodFis)
            Me.dcModulo = New Global.System.Data.DataColumn("Modulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcModulo.MaxLength = 3
            MyBase.Columns.Add(Me.dcModulo)
            Me.dcGruppo = New Global.System.Data.DataColumn("Gruppo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcGruppo.MaxLength = 1
            MyBase.Columns.Add(Me.dcGruppo)
            Me.dcIVAVersEvEccezCalc = New Global.System.Data.DataColumn("IVAVersEvEccezCalc", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcIVAVersEvEccezCalc)
            Me.dcSys_NumArc = New Global.System.Data.DataColumn("Sys_NumArc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            Me.dcSys_Identity = New Global.System.Data.DataColumn("Sys_Identity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            Me.dcSys_NumDic = New Global.System.Data.DataColumn("Sys_NumDic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = false
            MyBase.Columns.Add(Me.dcSys_NumDic)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("UqcIVA_038", New Global.System.Data.DataColumn() {Me.dcChiavePadreDic, Me.dcChiavePadreCustom, Me.dcChiaveCustom, Me.dcSys_NumArc, Me.dcSys_Identity}, true))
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
        
        Public ReadOnly Property ChiavePadreDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreDic
            End Get
        End Property
        
        Public ReadOnly Property ChiavePadreCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiavePadreCustom
            End Get
        End Property
        
        Public ReadOnly Property ChiaveCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcAnno
            End Get
        End Property
        
        Public ReadOnly Property DiffIVADovVersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiffIVADovVers
            End Get
        End Property
        
        Public ReadOnly Property DiffCredPotEffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcDiffCredPotEff
            End Get
        End Property
        
        Public ReadOnly Property IVAVersComAnniPrecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAVersComAnniPrec
            End Get
        End Property
        
        Public ReadOnly Property IVAVersComIrrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAVersComIrr
            End Get
        End Property
        
        Public ReadOnly Property IVAVersCartPagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAVersCartPag
            End Get
        End Property
        
        Public ReadOnly Property IVAVersEvEccezionaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAVersEvEccezionali
            End Get
        End Property
        
        Public ReadOnly Property CredMaturatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCredMaturato
            End Get
        End Property
        
        Public ReadOnly Property CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcCodFis
            End Get
        End Property
        
        Public ReadOnly Property ModuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcModulo
            End Get
        End Property
        
        Public ReadOnly Property GruppoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcGruppo
            End Get
        End Property
        
        Public ReadOnly Property IVAVersEvEccezCalcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcIVAVersEvEccezCalc
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_038Row
            Get
                Return CType(Me.Rows(index),_IVA_038Row)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _IVA_038DataTable = CType(MyBase.Clone,_IVA_038DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function New_IVA_038Row() As _IVA_038Row
            Return CType(Me.NewRow,_IVA_038Row)
        End Function
        
        Public Sub Remove_IVA_038Row(ByVal row As _IVA_038Row)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub Add_IVA_038Row(ByVal row As _IVA_038Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _IVA_038Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_IVA_038Row)
        End Function
        
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_038Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}),_IVA_038Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_038Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_038 As _IVA_038DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtIVA_038 = CType(Me.Table,_IVA_038DataTable)
        End Sub
        
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.FLAGColumn), Me.dtIVA_038.FLAGColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.FLAGColumn), value, Me.dtIVA_038.FLAGColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.DatVarColumn), Me.dtIVA_038.DatVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.DatVarColumn), value, Me.dtIVA_038.DatVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.OraVarColumn), Me.dtIVA_038.OraVarColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.OraVarColumn), value, Me.dtIVA_038.OraVarColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.FlagEditColumn), Me.dtIVA_038.FlagEditColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.FlagEditColumn), value, Me.dtIVA_038.FlagEditColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.ChiavePadreDicColumn), Me.dtIVA_038.ChiavePadreDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.ChiavePadreDicColumn), value, Me.dtIVA_038.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.ChiavePadreCustomColumn), Me.dtIVA_038.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.ChiavePadreCustomColumn), value, Me.dtIVA_038.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.ChiaveCustomColumn), Me.dtIVA_038.ChiaveCustomColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.ChiaveCustomColumn), value, Me.dtIVA_038.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        
        Public Property Anno() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.AnnoColumn), Me.dtIVA_038.AnnoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.AnnoColumn), value, Me.dtIVA_038.AnnoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DiffIVADovVers() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.DiffIVADovVersColumn), Me.dtIVA_038.DiffIVADovVersColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.DiffIVADovVersColumn), value, Me.dtIVA_038.DiffIVADovVersColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffIVADovVers(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.DiffIVADovVersColumn), Me.dtIVA_038.DiffIVADovVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DiffCredPotEff() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.DiffCredPotEffColumn), Me.dtIVA_038.DiffCredPotEffColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.DiffCredPotEffColumn), value, Me.dtIVA_038.DiffCredPotEffColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DiffCredPotEff(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.DiffCredPotEffColumn), Me.dtIVA_038.DiffCredPotEffColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersComAnniPrec() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersComAnniPrecColumn), Me.dtIVA_038.IVAVersComAnniPrecColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.IVAVersComAnniPrecColumn), value, Me.dtIVA_038.IVAVersComAnniPrecColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersComAnniPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersComAnniPrecColumn), Me.dtIVA_038.IVAVersComAnniPrecColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersComIrr() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersComIrrColumn), Me.dtIVA_038.IVAVersComIrrColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.IVAVersComIrrColumn), value, Me.dtIVA_038.IVAVersComIrrColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersComIrr(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersComIrrColumn), Me.dtIVA_038.IVAVersComIrrColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersCartPag() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersCartPagColumn), Me.dtIVA_038.IVAVersCartPagColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.IVAVersCartPagColumn), value, Me.dtIVA_038.IVAVersCartPagColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersCartPag(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersCartPagColumn), Me.dtIVA_038.IVAVersCartPagColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IVAVersEvEccezionali() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersEvEccezionaliColumn), Me.dtIVA_038.IVAVersEvEccezionaliColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.IVAVersEvEccezionaliColumn), value, Me.dtIVA_038.IVAVersEvEccezionaliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IVAVersEvEccezionali(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.IVAVersEvEccezionaliColumn), Me.dtIVA_038.IVAVersEvEccezionaliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CredMaturato() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.CredMaturatoColumn), Me.dtIVA_038.CredMaturatoColumn.ColumnName, false)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.CredMaturatoColumn), value, Me.dtIVA_038.CredMaturatoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CredMaturato(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_038.CredMaturatoColumn), Me.dtIVA_038.CredMaturatoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CodFis() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.CodFisColumn), Me.dtIVA_038.CodFisColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.CodFisColumn), value, Me.dtIVA_038.CodFisColumn.ColumnName)
            End Set
        End Property
        
        Public Property Modulo() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.ModuloColumn), Me.dtIVA_038.ModuloColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.ModuloColumn), value, Me.dtIVA_038.ModuloColumn.ColumnName)
            End Set
        End Property
        
        Public Property Gruppo() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.GruppoColumn), Me.dtIVA_038.GruppoColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.GruppoColumn), value, Me.dtIVA_038.GruppoColumn.ColumnName)
            End Set
        End Property
        
        Public Property IVAVersEvEccezCalc() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_038.IVAVersEvEccezCalcColumn), Me.dtIVA_038.IVAVersEvEccezCalcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.IVAVersEvEccezCalcColumn), value, Me.dtIVA_038.IVAVersEvEccezCalcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_038.Sys_NumArcColumn), Me.dtIVA_038.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.Sys_NumArcColumn), value, Me.dtIVA_038.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_038.Sys_IdentityColumn), Me.dtIVA_038.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.Sys_IdentityColumn), value, Me.dtIVA_038.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_038.Sys_NumDicColumn), Me.dtIVA_038.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_038.Sys_NumDicColumn), value, Me.dtIVA_038.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
