Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>Typed dataset of table IVA_001.</summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsAnagraficaIvaPrec
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the single typed table. Every construction path and Clone reassigns it;
    ''' otherwise _IVA_001 would return Nothing or the wrong instance.
    ''' </summary>
    Private dtIVA_001 As _IVA_001DataTable

    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' When the serialized data carries an "XmlSchema" entry, the table is rebuilt from that
    ''' schema. Otherwise InitClass supplies the default schema. Either way, GetSerializationData
    ''' then loads the content.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If s IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))
            ' The typed table is added empty, with only its name. Its columns and constraints
            ' arrive through the Merge below.
            If ds.Tables("IVA_001") IsNot Nothing Then MyBase.Tables.Add(New _IVA_001DataTable(ds.Tables("IVA_001")))
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' If the schema had no IVA_001 table, the field ends up Nothing.
            InitVars()
        Else
            InitClass()
        End If
        MyBase.GetSerializationData(info, context)
    End Sub

    Friend Sub InitVars()
        dtIVA_001 = CType(MyBase.Tables("IVA_001"), _IVA_001DataTable)
    End Sub

    Private Sub InitClass()
        DataSetName = "dsAnagraficaIvaPrec"
        EnforceConstraints = True
        dtIVA_001 = New _IVA_001DataTable
        MyBase.Tables.Add(dtIVA_001)
    End Sub

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a subclass does not match. Returns Nothing when no table
    ''' matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If dt.GetType() = objtype Then Return dt
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_001() As _IVA_001DataTable
        Get
            Return dtIVA_001
        End Get
    End Property

    Public Overrides Function Clone() As DataSet
        Dim cln As dsAnagraficaIvaPrec = CType(MyBase.Clone(), dsAnagraficaIvaPrec)
        ' Points the copy's field at the copy's own table, so the property on the clone does not
        ' return Nothing or the source's table.
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_001DataTable
        Inherits DataTableBase

        Friend Sub New()
            MyBase.New("IVA_001")
            InitClass()
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Takes only the name from the source table, because the deserialization Merge adds the
        ''' columns.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Impostazioni()
        End Sub

        Private Sub Impostazioni()
            Me.NomeDatabase = "TELROTRO-2024"
            Me.YearForDbUnico = "2024"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        Private Sub InitClass()
            ' KeyDic holds up to 4 characters and carries the "PK" extended property. Sys_Identity
            ' numbers new rows 1, 2, 3 in creation order.
            AddColumn("KeyDic", GetType(System.String), 4, True)
            AddColumn("Sys_NumArc", GetType(System.String), 3)
            With AddColumn("Sys_Identity", GetType(System.Int32))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' True makes KeyDic plus Sys_NumArc the primary key, so both become non-nullable. A
            ' second row with the same pair, e.g. "A001"/"001", is rejected.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_001", New DataColumn() {MyBase.Columns("KeyDic"), MyBase.Columns("Sys_NumArc")}, True))
        End Sub

        Private Function AddColumn(ByVal name As String, ByVal type As System.Type, Optional ByVal maxLength As Integer = -1, Optional ByVal pk As Boolean = False) As DataColumn
            Dim dc As New DataColumn(name, type, Nothing, System.Data.MappingType.Element)
            If maxLength > 0 Then dc.MaxLength = maxLength
            If pk Then dc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dc)
            Return dc
        End Function

        Public Overrides Function Clone() As DataTable
            Return CType(MyBase.Clone(), _IVA_001DataTable)
        End Function
    End Class

End Class
