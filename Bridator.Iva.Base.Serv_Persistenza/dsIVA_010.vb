Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>Typed dataset of table IVA_010.</summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_010
    Inherits DataSetBase

    ''' <summary>
    ''' Field behind the _IVA_010 property. InitClass, InitVars and Clone each reassign it. A
    ''' dataset rebuilt from a schema without IVA_010 leaves it Nothing.
    ''' </summary>
    Private dtIVA_010 As _IVA_010DataTable

    ''' <summary>
    ''' Builds the full IVA_010 schema through InitClass with constraint checking on.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Reads the "XmlSchema" string from the serialization info. When it is present, the schema is
    ''' parsed into a scratch DataSet and an empty typed table with the same name is registered.
    ''' Merge then copies the columns and constraints into that table before InitVars binds the
    ''' field. Without the entry, InitClass defines the schema locally.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If s IsNot Nothing Then
            Dim ds As New DataSet()
            ' ReadXmlSchema loads structure only, so the scratch DataSet holds no rows.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))
            ' The typed table must exist before Merge. Merge matches tables by name, so it fills
            ' this _IVA_010DataTable instance instead of creating a plain DataTable called
            ' IVA_010.
            If ds.Tables("IVA_010") IsNot Nothing Then MyBase.Tables.Add(New _IVA_010DataTable(ds.Tables("IVA_010")))
            MyBase.DataSetName = ds.DataSetName
            ' Copies the source's constraint setting rather than forcing it on.
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Only schema is merged here. MissingSchemaAction.Add creates in the typed table every
            ' column and constraint it lacks, along with any other table the schema declares.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            InitVars()
        Else
            InitClass()
        End If
        ' Runs on both paths after the schema exists, so the serialized content has columns to
        ' land in.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks the table up by name and casts it. A missing table yields Nothing.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_010 = CType(MyBase.Tables("IVA_010"), _IVA_010DataTable)
    End Sub

    ''' <summary>
    ''' Creates and registers the single table. The field and the Tables collection then hold the
    ''' same instance.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "dsIVA_010"
        EnforceConstraints = True
        dtIVA_010 = New _IVA_010DataTable
        MyBase.Tables.Add(dtIVA_010)
    End Sub

    ''' <summary>
    ''' Tables and relations are not serialized as property values. The rebuild path relies on the
    ''' "XmlSchema" entry instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Scans the tables for one whose runtime type equals objtype exactly.
    ''' GetType(_IVA_010DataTable) returns the IVA_010 table; a base type such as DataTableBase
    ''' matches nothing and gives Nothing.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If dt.GetType() = objtype Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field without a lookup, so it reflects whatever InitClass, InitVars or
    ''' Clone last assigned.
    ''' </summary>
    Public ReadOnly Property _IVA_010() As _IVA_010DataTable
        Get
            Return dtIVA_010
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies schema without rows. InitVars then binds the clone's field to its own
    ''' table, not to this dataset's.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_010 = CType(MyBase.Clone(), dsIVA_010)
        cln.InitVars()
        Return cln
    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_010DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Full construction: InitClass defines the columns and the unique key, then Impostazioni
        ''' applies the fixed settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_010")
            InitClass()
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Used when rebuilding from a serialized schema. No columns are defined here, because the
        ''' caller's Merge adds them afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Assigns fixed values to settings inherited from DataTableBase. Both constructors call
        ''' it, so a rebuilt table gets the same values as a fresh one.
        ''' </summary>
        Private Sub Impostazioni()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        Private Sub InitClass()
            ' ChiavePadre (up to 4 characters) and ChiaveCustom (up to 7) carry the "PK" extended
            ' property. Together with Sys_NumArc they form the unique key added at the end of this
            ' method.
            AddColumn("ChiavePadre", GetType(System.String), 4, True)
            AddColumn("ChiaveCustom", GetType(System.String), 7, True)
            ' Sys_NumArc holds up to 3 characters. It belongs to the primary key without carrying
            ' the "PK" extended property.
            AddColumn("Sys_NumArc", GetType(System.String), 3)
            ' Int32 column with no length limit. It is made non-nullable further down, after all
            ' columns exist.
            AddColumn("Sys_NumDic", GetType(System.Int32))
            ' Each option column from here on is a String with MaxLength 1. Each holds one
            ' character or DBNull, and the column rejects a longer string.
            AddColumn("O1Opz1", GetType(System.String), 1)
            AddColumn("O2Opz1", GetType(System.String), 1)
            AddColumn("O2Rev2", GetType(System.String), 1)
            AddColumn("O3Rin1", GetType(System.String), 1)
            AddColumn("O3Rev2", GetType(System.String), 1)
            AddColumn("O3Opz3", GetType(System.String), 1)
            AddColumn("O3Rev4", GetType(System.String), 1)
            AddColumn("O3Opz5", GetType(System.String), 1)
            AddColumn("O3Rev6", GetType(System.String), 1)
            AddColumn("O4Opz1", GetType(System.String), 1)
            AddColumn("O4Rev2", GetType(System.String), 1)
            AddColumn("O5Opz1", GetType(System.String), 1)
            AddColumn("O5Rev2", GetType(System.String), 1)
            AddColumn("O6Opz1", GetType(System.String), 1)
            AddColumn("O6Rev2", GetType(System.String), 1)
            AddColumn("O7Opz1", GetType(System.String), 1)
            AddColumn("O7Rev2", GetType(System.String), 1)
            AddColumn("O8Opz1", GetType(System.String), 1)
            AddColumn("O8Rev2", GetType(System.String), 1)
            AddColumn("O9Opz1", GetType(System.String), 1)
            AddColumn("O9Opz2", GetType(System.String), 1)
            AddColumn("O9Opz3", GetType(System.String), 1)
            AddColumn("O9Rev4", GetType(System.String), 1)
            AddColumn("O9Rev5", GetType(System.String), 1)
            ' The O10 group has 28 suffixes, including Xi and Sm. The O11 group below uses the
            ' same suffixes, though the letter case differs for some (Cy here, CY in O11).
            AddColumn("O10OpzBe", GetType(System.String), 1)
            AddColumn("O10OpzDe", GetType(System.String), 1)
            AddColumn("O10OpzDk", GetType(System.String), 1)
            AddColumn("O10OpzEl", GetType(System.String), 1)
            AddColumn("O10OpzEs", GetType(System.String), 1)
            AddColumn("O10OpzFr", GetType(System.String), 1)
            AddColumn("O10OpzXi", GetType(System.String), 1)
            AddColumn("O10OpzIe", GetType(System.String), 1)
            AddColumn("O10OpzLu", GetType(System.String), 1)
            AddColumn("O10OpzNl", GetType(System.String), 1)
            AddColumn("O10OpzPt", GetType(System.String), 1)
            AddColumn("O10OpzSm", GetType(System.String), 1)
            AddColumn("O10OpzAt", GetType(System.String), 1)
            AddColumn("O10OpzFi", GetType(System.String), 1)
            AddColumn("O10OpzSe", GetType(System.String), 1)
            AddColumn("O10OpzCy", GetType(System.String), 1)
            AddColumn("O10OpzEe", GetType(System.String), 1)
            AddColumn("O10OpzLv", GetType(System.String), 1)
            AddColumn("O10OpzLt", GetType(System.String), 1)
            AddColumn("O10OpzMt", GetType(System.String), 1)
            AddColumn("O10OpzPl", GetType(System.String), 1)
            AddColumn("O10OpzCz", GetType(System.String), 1)
            AddColumn("O10OpzSk", GetType(System.String), 1)
            AddColumn("O10OpzSi", GetType(System.String), 1)
            AddColumn("O10OpzHu", GetType(System.String), 1)
            AddColumn("O10OpzBG", GetType(System.String), 1)
            AddColumn("O10OpzRO", GetType(System.String), 1)
            AddColumn("O10OpzHR", GetType(System.String), 1)
            ' O11 repeats O10's suffixes with Rev in place of Opz, in the same order.
            AddColumn("O11RevBe", GetType(System.String), 1)
            AddColumn("O11RevDe", GetType(System.String), 1)
            AddColumn("O11RevDk", GetType(System.String), 1)
            AddColumn("O11RevEl", GetType(System.String), 1)
            AddColumn("O11RevEs", GetType(System.String), 1)
            AddColumn("O11RevFr", GetType(System.String), 1)
            AddColumn("O11RevXi", GetType(System.String), 1)
            AddColumn("O11RevIe", GetType(System.String), 1)
            AddColumn("O11RevLu", GetType(System.String), 1)
            AddColumn("O11RevNl", GetType(System.String), 1)
            AddColumn("O11RevPt", GetType(System.String), 1)
            AddColumn("O11RevSm", GetType(System.String), 1)
            AddColumn("O11RevAt", GetType(System.String), 1)
            AddColumn("O11RevFi", GetType(System.String), 1)
            AddColumn("O11RevSe", GetType(System.String), 1)
            AddColumn("O11RevCY", GetType(System.String), 1)
            AddColumn("O11RevEE", GetType(System.String), 1)
            AddColumn("O11RevLV", GetType(System.String), 1)
            AddColumn("O11RevLT", GetType(System.String), 1)
            AddColumn("O11RevMT", GetType(System.String), 1)
            AddColumn("O11RevPL", GetType(System.String), 1)
            AddColumn("O11RevCZ", GetType(System.String), 1)
            AddColumn("O11RevSK", GetType(System.String), 1)
            AddColumn("O11RevSI", GetType(System.String), 1)
            AddColumn("O11RevHU", GetType(System.String), 1)
            AddColumn("O11RevBG", GetType(System.String), 1)
            AddColumn("O11RevRO", GetType(System.String), 1)
            AddColumn("O11RevHR", GetType(System.String), 1)
            AddColumn("O12Opz1", GetType(System.String), 1)
            AddColumn("O12Rev2", GetType(System.String), 1)
            AddColumn("O13Opz1", GetType(System.String), 1)
            AddColumn("O13Opz2", GetType(System.String), 1)
            AddColumn("O13Rev3", GetType(System.String), 1)
            AddColumn("O13Opz4", GetType(System.String), 1)
            AddColumn("O14Opz1", GetType(System.String), 1)
            AddColumn("O14Rev2", GetType(System.String), 1)
            AddColumn("O15Opz1", GetType(System.String), 1)
            AddColumn("O15Rev2", GetType(System.String), 1)
            ' The O16 and O17 groups use 26 suffixes: the O10/O11 set without Xi and Sm.
            AddColumn("O16OpzBe", GetType(System.String), 1)
            AddColumn("O16OpzDe", GetType(System.String), 1)
            AddColumn("O16OpzDk", GetType(System.String), 1)
            AddColumn("O16OpzEl", GetType(System.String), 1)
            AddColumn("O16OpzEs", GetType(System.String), 1)
            AddColumn("O16OpzFr", GetType(System.String), 1)
            AddColumn("O16OpzIe", GetType(System.String), 1)
            AddColumn("O16OpzLu", GetType(System.String), 1)
            AddColumn("O16OpzNl", GetType(System.String), 1)
            AddColumn("O16OpzPt", GetType(System.String), 1)
            AddColumn("O16OpzAt", GetType(System.String), 1)
            AddColumn("O16OpzFi", GetType(System.String), 1)
            AddColumn("O16OpzSe", GetType(System.String), 1)
            AddColumn("O16OpzCy", GetType(System.String), 1)
            AddColumn("O16OpzEe", GetType(System.String), 1)
            AddColumn("O16OpzLv", GetType(System.String), 1)
            AddColumn("O16OpzLt", GetType(System.String), 1)
            AddColumn("O16OpzMt", GetType(System.String), 1)
            AddColumn("O16OpzPl", GetType(System.String), 1)
            AddColumn("O16OpzCz", GetType(System.String), 1)
            AddColumn("O16OpzSk", GetType(System.String), 1)
            AddColumn("O16OpzSi", GetType(System.String), 1)
            AddColumn("O16OpzHu", GetType(System.String), 1)
            AddColumn("O16OpzBG", GetType(System.String), 1)
            AddColumn("O16OpzRO", GetType(System.String), 1)
            AddColumn("O16OpzHR", GetType(System.String), 1)
            AddColumn("O17RevBe", GetType(System.String), 1)
            AddColumn("O17RevDe", GetType(System.String), 1)
            AddColumn("O17RevDk", GetType(System.String), 1)
            AddColumn("O17RevEl", GetType(System.String), 1)
            AddColumn("O17RevEs", GetType(System.String), 1)
            AddColumn("O17RevFr", GetType(System.String), 1)
            AddColumn("O17RevIe", GetType(System.String), 1)
            AddColumn("O17RevLu", GetType(System.String), 1)
            AddColumn("O17RevNl", GetType(System.String), 1)
            AddColumn("O17RevPt", GetType(System.String), 1)
            AddColumn("O17RevAt", GetType(System.String), 1)
            AddColumn("O17RevFi", GetType(System.String), 1)
            AddColumn("O17RevSe", GetType(System.String), 1)
            AddColumn("O17RevCy", GetType(System.String), 1)
            AddColumn("O17RevEe", GetType(System.String), 1)
            AddColumn("O17RevLv", GetType(System.String), 1)
            AddColumn("O17RevLt", GetType(System.String), 1)
            AddColumn("O17RevMt", GetType(System.String), 1)
            AddColumn("O17RevPl", GetType(System.String), 1)
            AddColumn("O17RevCz", GetType(System.String), 1)
            AddColumn("O17RevSk", GetType(System.String), 1)
            AddColumn("O17RevSi", GetType(System.String), 1)
            AddColumn("O17RevHu", GetType(System.String), 1)
            AddColumn("O17RevBG", GetType(System.String), 1)
            AddColumn("O17RevRO", GetType(System.String), 1)
            AddColumn("O17RevHR", GetType(System.String), 1)
            ' The later groups (O20 to O26, O30 to O36, O40, O50) each pair an Opz1 column with a
            ' Rev2 column. O34 also has a Rev3.
            AddColumn("O20Opz1", GetType(System.String), 1)
            AddColumn("O20Rev2", GetType(System.String), 1)
            AddColumn("O21Opz1", GetType(System.String), 1)
            AddColumn("O21Rev2", GetType(System.String), 1)
            AddColumn("O22Opz1", GetType(System.String), 1)
            AddColumn("O22Rev2", GetType(System.String), 1)
            AddColumn("O23Opz1", GetType(System.String), 1)
            AddColumn("O23Rev2", GetType(System.String), 1)
            AddColumn("O24Opz1", GetType(System.String), 1)
            AddColumn("O24Rev2", GetType(System.String), 1)
            AddColumn("O25Opz1", GetType(System.String), 1)
            AddColumn("O25Rev2", GetType(System.String), 1)
            AddColumn("O26Opz1", GetType(System.String), 1)
            AddColumn("O26Rev2", GetType(System.String), 1)
            AddColumn("O30Opz1", GetType(System.String), 1)
            AddColumn("O30Rev2", GetType(System.String), 1)
            AddColumn("O31Opz1", GetType(System.String), 1)
            AddColumn("O31Rev2", GetType(System.String), 1)
            AddColumn("O32Opz1", GetType(System.String), 1)
            AddColumn("O32Rev2", GetType(System.String), 1)
            AddColumn("O33Opz1", GetType(System.String), 1)
            AddColumn("O33Rev2", GetType(System.String), 1)
            AddColumn("O34Opz1", GetType(System.String), 1)
            AddColumn("O34Rev2", GetType(System.String), 1)
            AddColumn("O34Rev3", GetType(System.String), 1)
            AddColumn("O35Opz1", GetType(System.String), 1)
            AddColumn("O35Rev2", GetType(System.String), 1)
            AddColumn("O36Opz1", GetType(System.String), 1)
            AddColumn("O36Rev2", GetType(System.String), 1)
            AddColumn("O40Opz1", GetType(System.String), 1)
            AddColumn("O40Rev2", GetType(System.String), 1)
            AddColumn("O50Opz1", GetType(System.String), 1)
            AddColumn("O50Rev2", GetType(System.String), 1)
            ' Applied after the column exists. A row added with Sys_NumDic left at its DBNull
            ' default raises an error instead of joining the table.
            MyBase.Columns("Sys_NumDic").AllowDBNull = False
            ' Added last, after all option columns. Values start at 1 and rise by 1 for each new
            ' row, giving 1, 2, 3, and are assigned when the row is created.
            With AddColumn("Sys_Identity", GetType(System.Int32))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' True makes ChiavePadre, ChiaveCustom and Sys_NumArc the primary key, so all three
            ' become non-nullable. Two rows sharing, e.g., "A1"/"X1"/"001" cannot coexist while
            ' constraints are enforced.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_010", New DataColumn() {MyBase.Columns("ChiavePadre"), MyBase.Columns("ChiaveCustom"), MyBase.Columns("Sys_NumArc")}, True))
        End Sub

        ''' <summary>
        ''' Creates an element-mapped column with no expression. maxLength applies only when
        ''' positive, so the default of -1 leaves the length unlimited. pk only records the "PK"
        ''' extended property and does not make the column a key.
        ''' </summary>
        Private Function AddColumn(ByVal name As String, ByVal type As System.Type, Optional ByVal maxLength As Integer = -1, Optional ByVal pk As Boolean = False) As DataColumn
            Dim dc As New DataColumn(name, type, Nothing, System.Data.MappingType.Element)
            If maxLength > 0 Then dc.MaxLength = maxLength
            If pk Then dc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dc)
            Return dc
        End Function

        ''' <summary>
        ''' Looked up by name on each call. The collection returns Nothing if no such column exists.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return MyBase.Columns("ChiaveCustom")
            End Get
        End Property

        ''' <summary>
        ''' The base Clone builds a new table of the same runtime type with the same schema and no
        ''' rows. The cast only narrows the return type.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Return CType(MyBase.Clone(), _IVA_010DataTable)
        End Function

        ''' <summary>
        ''' The base NewRow builds the row through NewRowFromBuilder below, which is why the cast
        ''' succeeds. The row stays detached until Add_IVA_010Row, but already holds its
        ''' Sys_Identity value.
        ''' </summary>
        Public Function New_IVA_010Row() As _IVA_010Row
            Return CType(MyBase.NewRow(), _IVA_010Row)
        End Function

        ''' <summary>
        ''' Adding checks the unique key and the non-null columns. A duplicate key or a missing
        ''' Sys_NumDic raises an exception, and the row stays detached.
        ''' </summary>
        Public Sub Add_IVA_010Row(ByVal row As _IVA_010Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Lets For Each run over the table itself, yielding its rows in collection order. Each
        ''' item is typed as Object and is an _IVA_010Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override makes every row the table creates an _IVA_010Row, including rows filled by
        ''' loading or merging.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_010Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base DataTable which element type to use for row arrays it builds, such as the
        ''' results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_010Row)
        End Function
    End Class

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_010Row
        Inherits DataRowBase

        ''' <summary>
        ''' Rows come only from the table through a DataRowBuilder, which is why the constructor is
        ''' Friend.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Each property below reads its column by name through the row indexer and passes the raw
        ''' value plus the column name to the inherited GetFieldString or GetFieldInt. Writes pass
        ''' the value and the name to SetField.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' Me("ChiavePadre") raises an exception if the table has no column of that name,
                ' for example a table rebuilt from a schema that lacked it.
                Return MyBase.GetFieldString((Me("ChiavePadre")), "ChiavePadre")
            End Get
            Set(ByVal Value As String)
                ' Whatever SetField stores must still fit the column's MaxLength of 4.
                MyBase.SetField(Me("ChiavePadre"), Value, "ChiavePadre")
            End Set
        End Property

        ''' <summary>
        ''' Part of the three-column primary key. A change on an attached row is checked against the
        ''' other rows' keys.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString((Me("ChiaveCustom")), "ChiaveCustom")
            End Get
            Set(ByVal Value As String)
                ' The column accepts up to 7 characters, e.g. "ABC1234".
                MyBase.SetField(Me("ChiaveCustom"), Value, "ChiaveCustom")
            End Set
        End Property

        ''' <summary>
        ''' Third key column, limited to 3 characters, e.g. "001".
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString((Me("Sys_NumArc")), "Sys_NumArc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Sys_NumArc"), Value, "Sys_NumArc")
            End Set
        End Property

        ''' <summary>
        ''' The only typed-integer property. It uses GetFieldInt, and its column rejects DBNull, so
        ''' an attached row always holds a value.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt((Me("Sys_NumDic")), "Sys_NumDic")
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me("Sys_NumDic"), Value, "Sys_NumDic")
            End Set
        End Property

        ''' <summary>
        ''' Single-character option. Its column limits stored strings to one character.
        ''' </summary>
        Public Property O1Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O1Opz1")), "O1Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O1Opz1"), Value, "O1Opz1")
            End Set
        End Property

        Public Property O2Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O2Opz1")), "O2Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O2Opz1"), Value, "O2Opz1")
            End Set
        End Property

        Public Property O2Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O2Rev2")), "O2Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O2Rev2"), Value, "O2Rev2")
            End Set
        End Property

        ''' <summary>
        ''' Named Rin rather than Opz or Rev, exactly like its column.
        ''' </summary>
        Public Property O3Rin1() As String
            Get
                Return MyBase.GetFieldString((Me("O3Rin1")), "O3Rin1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O3Rin1"), Value, "O3Rin1")
            End Set
        End Property

        Public Property O3Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O3Rev2")), "O3Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O3Rev2"), Value, "O3Rev2")
            End Set
        End Property

        Public Property O3Opz3() As String
            Get
                Return MyBase.GetFieldString((Me("O3Opz3")), "O3Opz3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O3Opz3"), Value, "O3Opz3")
            End Set
        End Property

        Public Property O3Rev4() As String
            Get
                Return MyBase.GetFieldString((Me("O3Rev4")), "O3Rev4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O3Rev4"), Value, "O3Rev4")
            End Set
        End Property

        Public Property O3Opz5() As String
            Get
                Return MyBase.GetFieldString((Me("O3Opz5")), "O3Opz5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O3Opz5"), Value, "O3Opz5")
            End Set
        End Property

        Public Property O3Rev6() As String
            Get
                Return MyBase.GetFieldString((Me("O3Rev6")), "O3Rev6")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O3Rev6"), Value, "O3Rev6")
            End Set
        End Property

        Public Property O4Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O4Opz1")), "O4Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O4Opz1"), Value, "O4Opz1")
            End Set
        End Property

        Public Property O4Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O4Rev2")), "O4Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O4Rev2"), Value, "O4Rev2")
            End Set
        End Property

        Public Property O5Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O5Opz1")), "O5Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O5Opz1"), Value, "O5Opz1")
            End Set
        End Property

        Public Property O5Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O5Rev2")), "O5Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O5Rev2"), Value, "O5Rev2")
            End Set
        End Property

        Public Property O6Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O6Opz1")), "O6Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O6Opz1"), Value, "O6Opz1")
            End Set
        End Property

        Public Property O6Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O6Rev2")), "O6Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O6Rev2"), Value, "O6Rev2")
            End Set
        End Property

        Public Property O7Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O7Opz1")), "O7Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O7Opz1"), Value, "O7Opz1")
            End Set
        End Property

        Public Property O7Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O7Rev2")), "O7Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O7Rev2"), Value, "O7Rev2")
            End Set
        End Property

        Public Property O8Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O8Opz1")), "O8Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O8Opz1"), Value, "O8Opz1")
            End Set
        End Property

        Public Property O8Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O8Rev2")), "O8Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O8Rev2"), Value, "O8Rev2")
            End Set
        End Property

        ''' <summary>
        ''' O9 has three Opz and two Rev properties, matching its five columns.
        ''' </summary>
        Public Property O9Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O9Opz1")), "O9Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O9Opz1"), Value, "O9Opz1")
            End Set
        End Property

        Public Property O9Opz2() As String
            Get
                Return MyBase.GetFieldString((Me("O9Opz2")), "O9Opz2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O9Opz2"), Value, "O9Opz2")
            End Set
        End Property

        Public Property O9Opz3() As String
            Get
                Return MyBase.GetFieldString((Me("O9Opz3")), "O9Opz3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O9Opz3"), Value, "O9Opz3")
            End Set
        End Property

        Public Property O9Rev4() As String
            Get
                Return MyBase.GetFieldString((Me("O9Rev4")), "O9Rev4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O9Rev4"), Value, "O9Rev4")
            End Set
        End Property

        Public Property O9Rev5() As String
            Get
                Return MyBase.GetFieldString((Me("O9Rev5")), "O9Rev5")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O9Rev5"), Value, "O9Rev5")
            End Set
        End Property

        ''' <summary>
        ''' First of the 28 O10 properties, one per column, in the same order as InitClass.
        ''' </summary>
        Public Property O10OpzBe() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzBe")), "O10OpzBe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzBe"), Value, "O10OpzBe")
            End Set
        End Property

        Public Property O10OpzDe() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzDe")), "O10OpzDe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzDe"), Value, "O10OpzDe")
            End Set
        End Property

        Public Property O10OpzDk() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzDk")), "O10OpzDk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzDk"), Value, "O10OpzDk")
            End Set
        End Property

        Public Property O10OpzEl() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzEl")), "O10OpzEl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzEl"), Value, "O10OpzEl")
            End Set
        End Property

        Public Property O10OpzEs() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzEs")), "O10OpzEs")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzEs"), Value, "O10OpzEs")
            End Set
        End Property

        Public Property O10OpzFr() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzFr")), "O10OpzFr")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzFr"), Value, "O10OpzFr")
            End Set
        End Property

        ''' <summary>
        ''' Xi, and Sm further down, appear in the O10 and O11 groups but not in O16 or O17.
        ''' </summary>
        Public Property O10OpzXi() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzXi")), "O10OpzXi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzXi"), Value, "O10OpzXi")
            End Set
        End Property

        Public Property O10OpzIe() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzIe")), "O10OpzIe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzIe"), Value, "O10OpzIe")
            End Set
        End Property

        Public Property O10OpzLu() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzLu")), "O10OpzLu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzLu"), Value, "O10OpzLu")
            End Set
        End Property

        Public Property O10OpzNl() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzNl")), "O10OpzNl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzNl"), Value, "O10OpzNl")
            End Set
        End Property

        Public Property O10OpzPt() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzPt")), "O10OpzPt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzPt"), Value, "O10OpzPt")
            End Set
        End Property

        Public Property O10OpzSm() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzSm")), "O10OpzSm")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzSm"), Value, "O10OpzSm")
            End Set
        End Property

        Public Property O10OpzAt() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzAt")), "O10OpzAt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzAt"), Value, "O10OpzAt")
            End Set
        End Property

        Public Property O10OpzFi() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzFi")), "O10OpzFi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzFi"), Value, "O10OpzFi")
            End Set
        End Property

        Public Property O10OpzSe() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzSe")), "O10OpzSe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzSe"), Value, "O10OpzSe")
            End Set
        End Property

        Public Property O10OpzCy() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzCy")), "O10OpzCy")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzCy"), Value, "O10OpzCy")
            End Set
        End Property

        Public Property O10OpzEe() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzEe")), "O10OpzEe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzEe"), Value, "O10OpzEe")
            End Set
        End Property

        Public Property O10OpzLv() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzLv")), "O10OpzLv")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzLv"), Value, "O10OpzLv")
            End Set
        End Property

        Public Property O10OpzLt() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzLt")), "O10OpzLt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzLt"), Value, "O10OpzLt")
            End Set
        End Property

        Public Property O10OpzMt() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzMt")), "O10OpzMt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzMt"), Value, "O10OpzMt")
            End Set
        End Property

        Public Property O10OpzPl() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzPl")), "O10OpzPl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzPl"), Value, "O10OpzPl")
            End Set
        End Property

        Public Property O10OpzCz() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzCz")), "O10OpzCz")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzCz"), Value, "O10OpzCz")
            End Set
        End Property

        Public Property O10OpzSk() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzSk")), "O10OpzSk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzSk"), Value, "O10OpzSk")
            End Set
        End Property

        Public Property O10OpzSi() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzSi")), "O10OpzSi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzSi"), Value, "O10OpzSi")
            End Set
        End Property

        Public Property O10OpzHu() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzHu")), "O10OpzHu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzHu"), Value, "O10OpzHu")
            End Set
        End Property

        ''' <summary>
        ''' From BG on, the suffix is upper case, matching the column names exactly.
        ''' </summary>
        Public Property O10OpzBG() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzBG")), "O10OpzBG")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzBG"), Value, "O10OpzBG")
            End Set
        End Property

        Public Property O10OpzRO() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzRO")), "O10OpzRO")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzRO"), Value, "O10OpzRO")
            End Set
        End Property

        Public Property O10OpzHR() As String
            Get
                Return MyBase.GetFieldString((Me("O10OpzHR")), "O10OpzHR")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O10OpzHR"), Value, "O10OpzHR")
            End Set
        End Property

        ''' <summary>
        ''' First of the 28 O11 properties, mirroring O10 with Rev in place of Opz.
        ''' </summary>
        Public Property O11RevBe() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevBe")), "O11RevBe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevBe"), Value, "O11RevBe")
            End Set
        End Property

        Public Property O11RevDe() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevDe")), "O11RevDe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevDe"), Value, "O11RevDe")
            End Set
        End Property

        Public Property O11RevDk() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevDk")), "O11RevDk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevDk"), Value, "O11RevDk")
            End Set
        End Property

        Public Property O11RevEl() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevEl")), "O11RevEl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevEl"), Value, "O11RevEl")
            End Set
        End Property

        Public Property O11RevEs() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevEs")), "O11RevEs")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevEs"), Value, "O11RevEs")
            End Set
        End Property

        Public Property O11RevFr() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevFr")), "O11RevFr")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevFr"), Value, "O11RevFr")
            End Set
        End Property

        Public Property O11RevXi() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevXi")), "O11RevXi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevXi"), Value, "O11RevXi")
            End Set
        End Property

        Public Property O11RevIe() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevIe")), "O11RevIe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevIe"), Value, "O11RevIe")
            End Set
        End Property

        Public Property O11RevLu() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevLu")), "O11RevLu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevLu"), Value, "O11RevLu")
            End Set
        End Property

        Public Property O11RevNl() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevNl")), "O11RevNl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevNl"), Value, "O11RevNl")
            End Set
        End Property

        Public Property O11RevPt() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevPt")), "O11RevPt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevPt"), Value, "O11RevPt")
            End Set
        End Property

        Public Property O11RevSm() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevSm")), "O11RevSm")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevSm"), Value, "O11RevSm")
            End Set
        End Property

        Public Property O11RevAt() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevAt")), "O11RevAt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevAt"), Value, "O11RevAt")
            End Set
        End Property

        Public Property O11RevFi() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevFi")), "O11RevFi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevFi"), Value, "O11RevFi")
            End Set
        End Property

        Public Property O11RevSe() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevSe")), "O11RevSe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevSe"), Value, "O11RevSe")
            End Set
        End Property

        ''' <summary>
        ''' From CY to HR the suffixes here are fully upper case, while the matching O10, O16 and
        ''' O17 names use Cy, Ee and so on. Each string passed to the indexer equals the column name
        ''' defined in InitClass.
        ''' </summary>
        Public Property O11RevCY() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevCY")), "O11RevCY")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevCY"), Value, "O11RevCY")
            End Set
        End Property

        Public Property O11RevEE() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevEE")), "O11RevEE")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevEE"), Value, "O11RevEE")
            End Set
        End Property

        Public Property O11RevLV() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevLV")), "O11RevLV")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevLV"), Value, "O11RevLV")
            End Set
        End Property

        Public Property O11RevLT() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevLT")), "O11RevLT")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevLT"), Value, "O11RevLT")
            End Set
        End Property

        Public Property O11RevMT() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevMT")), "O11RevMT")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevMT"), Value, "O11RevMT")
            End Set
        End Property

        Public Property O11RevPL() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevPL")), "O11RevPL")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevPL"), Value, "O11RevPL")
            End Set
        End Property

        Public Property O11RevCZ() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevCZ")), "O11RevCZ")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevCZ"), Value, "O11RevCZ")
            End Set
        End Property

        Public Property O11RevSK() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevSK")), "O11RevSK")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevSK"), Value, "O11RevSK")
            End Set
        End Property

        Public Property O11RevSI() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevSI")), "O11RevSI")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevSI"), Value, "O11RevSI")
            End Set
        End Property

        Public Property O11RevHU() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevHU")), "O11RevHU")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevHU"), Value, "O11RevHU")
            End Set
        End Property

        Public Property O11RevBG() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevBG")), "O11RevBG")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevBG"), Value, "O11RevBG")
            End Set
        End Property

        Public Property O11RevRO() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevRO")), "O11RevRO")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevRO"), Value, "O11RevRO")
            End Set
        End Property

        Public Property O11RevHR() As String
            Get
                Return MyBase.GetFieldString((Me("O11RevHR")), "O11RevHR")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O11RevHR"), Value, "O11RevHR")
            End Set
        End Property

        ''' <summary>
        ''' O12, O14 and O15 each expose one Opz1 and one Rev2 property.
        ''' </summary>
        Public Property O12Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O12Opz1")), "O12Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O12Opz1"), Value, "O12Opz1")
            End Set
        End Property

        Public Property O12Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O12Rev2")), "O12Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O12Rev2"), Value, "O12Rev2")
            End Set
        End Property

        ''' <summary>
        ''' O13 has four properties in the order Opz1, Opz2, Rev3, Opz4.
        ''' </summary>
        Public Property O13Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O13Opz1")), "O13Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O13Opz1"), Value, "O13Opz1")
            End Set
        End Property

        Public Property O13Opz2() As String
            Get
                Return MyBase.GetFieldString((Me("O13Opz2")), "O13Opz2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O13Opz2"), Value, "O13Opz2")
            End Set
        End Property

        Public Property O13Rev3() As String
            Get
                Return MyBase.GetFieldString((Me("O13Rev3")), "O13Rev3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O13Rev3"), Value, "O13Rev3")
            End Set
        End Property

        Public Property O13Opz4() As String
            Get
                Return MyBase.GetFieldString((Me("O13Opz4")), "O13Opz4")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O13Opz4"), Value, "O13Opz4")
            End Set
        End Property

        Public Property O14Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O14Opz1")), "O14Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O14Opz1"), Value, "O14Opz1")
            End Set
        End Property

        Public Property O14Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O14Rev2")), "O14Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O14Rev2"), Value, "O14Rev2")
            End Set
        End Property

        Public Property O15Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O15Opz1")), "O15Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O15Opz1"), Value, "O15Opz1")
            End Set
        End Property

        Public Property O15Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O15Rev2")), "O15Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O15Rev2"), Value, "O15Rev2")
            End Set
        End Property

        ''' <summary>
        ''' First of the 26 O16 properties.
        ''' </summary>
        Public Property O16OpzBe() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzBe")), "O16OpzBe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzBe"), Value, "O16OpzBe")
            End Set
        End Property

        Public Property O16OpzDe() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzDe")), "O16OpzDe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzDe"), Value, "O16OpzDe")
            End Set
        End Property

        Public Property O16OpzDk() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzDk")), "O16OpzDk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzDk"), Value, "O16OpzDk")
            End Set
        End Property

        Public Property O16OpzEl() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzEl")), "O16OpzEl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzEl"), Value, "O16OpzEl")
            End Set
        End Property

        Public Property O16OpzEs() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzEs")), "O16OpzEs")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzEs"), Value, "O16OpzEs")
            End Set
        End Property

        Public Property O16OpzFr() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzFr")), "O16OpzFr")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzFr"), Value, "O16OpzFr")
            End Set
        End Property

        ''' <summary>
        ''' Ie follows Fr directly, since O16 has no Xi.
        ''' </summary>
        Public Property O16OpzIe() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzIe")), "O16OpzIe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzIe"), Value, "O16OpzIe")
            End Set
        End Property

        Public Property O16OpzLu() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzLu")), "O16OpzLu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzLu"), Value, "O16OpzLu")
            End Set
        End Property

        Public Property O16OpzNl() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzNl")), "O16OpzNl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzNl"), Value, "O16OpzNl")
            End Set
        End Property

        Public Property O16OpzPt() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzPt")), "O16OpzPt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzPt"), Value, "O16OpzPt")
            End Set
        End Property

        ''' <summary>
        ''' At follows Pt directly, since O16 has no Sm.
        ''' </summary>
        Public Property O16OpzAt() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzAt")), "O16OpzAt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzAt"), Value, "O16OpzAt")
            End Set
        End Property

        Public Property O16OpzFi() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzFi")), "O16OpzFi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzFi"), Value, "O16OpzFi")
            End Set
        End Property

        Public Property O16OpzSe() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzSe")), "O16OpzSe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzSe"), Value, "O16OpzSe")
            End Set
        End Property

        Public Property O16OpzCy() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzCy")), "O16OpzCy")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzCy"), Value, "O16OpzCy")
            End Set
        End Property

        Public Property O16OpzEe() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzEe")), "O16OpzEe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzEe"), Value, "O16OpzEe")
            End Set
        End Property

        Public Property O16OpzLv() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzLv")), "O16OpzLv")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzLv"), Value, "O16OpzLv")
            End Set
        End Property

        Public Property O16OpzLt() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzLt")), "O16OpzLt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzLt"), Value, "O16OpzLt")
            End Set
        End Property

        Public Property O16OpzMt() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzMt")), "O16OpzMt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzMt"), Value, "O16OpzMt")
            End Set
        End Property

        Public Property O16OpzPl() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzPl")), "O16OpzPl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzPl"), Value, "O16OpzPl")
            End Set
        End Property

        Public Property O16OpzCz() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzCz")), "O16OpzCz")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzCz"), Value, "O16OpzCz")
            End Set
        End Property

        Public Property O16OpzSk() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzSk")), "O16OpzSk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzSk"), Value, "O16OpzSk")
            End Set
        End Property

        Public Property O16OpzSi() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzSi")), "O16OpzSi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzSi"), Value, "O16OpzSi")
            End Set
        End Property

        Public Property O16OpzHu() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzHu")), "O16OpzHu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzHu"), Value, "O16OpzHu")
            End Set
        End Property

        Public Property O16OpzBG() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzBG")), "O16OpzBG")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzBG"), Value, "O16OpzBG")
            End Set
        End Property

        Public Property O16OpzRO() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzRO")), "O16OpzRO")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzRO"), Value, "O16OpzRO")
            End Set
        End Property

        Public Property O16OpzHR() As String
            Get
                Return MyBase.GetFieldString((Me("O16OpzHR")), "O16OpzHR")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O16OpzHR"), Value, "O16OpzHR")
            End Set
        End Property

        ''' <summary>
        ''' O17 mirrors O16 with Rev in place of Opz. It keeps mixed case up to Hu and switches to
        ''' upper case from BG.
        ''' </summary>
        Public Property O17RevBe() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevBe")), "O17RevBe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevBe"), Value, "O17RevBe")
            End Set
        End Property

        Public Property O17RevDe() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevDe")), "O17RevDe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevDe"), Value, "O17RevDe")
            End Set
        End Property

        Public Property O17RevDk() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevDk")), "O17RevDk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevDk"), Value, "O17RevDk")
            End Set
        End Property

        Public Property O17RevEl() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevEl")), "O17RevEl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevEl"), Value, "O17RevEl")
            End Set
        End Property

        Public Property O17RevEs() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevEs")), "O17RevEs")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevEs"), Value, "O17RevEs")
            End Set
        End Property

        Public Property O17RevFr() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevFr")), "O17RevFr")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevFr"), Value, "O17RevFr")
            End Set
        End Property

        Public Property O17RevIe() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevIe")), "O17RevIe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevIe"), Value, "O17RevIe")
            End Set
        End Property

        Public Property O17RevLu() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevLu")), "O17RevLu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevLu"), Value, "O17RevLu")
            End Set
        End Property

        Public Property O17RevNl() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevNl")), "O17RevNl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevNl"), Value, "O17RevNl")
            End Set
        End Property

        Public Property O17RevPt() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevPt")), "O17RevPt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevPt"), Value, "O17RevPt")
            End Set
        End Property

        Public Property O17RevAt() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevAt")), "O17RevAt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevAt"), Value, "O17RevAt")
            End Set
        End Property

        Public Property O17RevFi() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevFi")), "O17RevFi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevFi"), Value, "O17RevFi")
            End Set
        End Property

        Public Property O17RevSe() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevSe")), "O17RevSe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevSe"), Value, "O17RevSe")
            End Set
        End Property

        Public Property O17RevCy() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevCy")), "O17RevCy")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevCy"), Value, "O17RevCy")
            End Set
        End Property

        Public Property O17RevEe() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevEe")), "O17RevEe")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevEe"), Value, "O17RevEe")
            End Set
        End Property

        Public Property O17RevLv() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevLv")), "O17RevLv")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevLv"), Value, "O17RevLv")
            End Set
        End Property

        Public Property O17RevLt() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevLt")), "O17RevLt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevLt"), Value, "O17RevLt")
            End Set
        End Property

        Public Property O17RevMt() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevMt")), "O17RevMt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevMt"), Value, "O17RevMt")
            End Set
        End Property

        Public Property O17RevPl() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevPl")), "O17RevPl")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevPl"), Value, "O17RevPl")
            End Set
        End Property

        Public Property O17RevCz() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevCz")), "O17RevCz")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevCz"), Value, "O17RevCz")
            End Set
        End Property

        Public Property O17RevSk() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevSk")), "O17RevSk")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevSk"), Value, "O17RevSk")
            End Set
        End Property

        Public Property O17RevSi() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevSi")), "O17RevSi")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevSi"), Value, "O17RevSi")
            End Set
        End Property

        Public Property O17RevHu() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevHu")), "O17RevHu")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevHu"), Value, "O17RevHu")
            End Set
        End Property

        Public Property O17RevBG() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevBG")), "O17RevBG")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevBG"), Value, "O17RevBG")
            End Set
        End Property

        Public Property O17RevRO() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevRO")), "O17RevRO")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevRO"), Value, "O17RevRO")
            End Set
        End Property

        Public Property O17RevHR() As String
            Get
                Return MyBase.GetFieldString((Me("O17RevHR")), "O17RevHR")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O17RevHR"), Value, "O17RevHR")
            End Set
        End Property

        ''' <summary>
        ''' O20 through O26 each expose an Opz1 and Rev2 pair.
        ''' </summary>
        Public Property O20Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O20Opz1")), "O20Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O20Opz1"), Value, "O20Opz1")
            End Set
        End Property

        Public Property O20Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O20Rev2")), "O20Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O20Rev2"), Value, "O20Rev2")
            End Set
        End Property

        Public Property O21Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O21Opz1")), "O21Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O21Opz1"), Value, "O21Opz1")
            End Set
        End Property

        Public Property O21Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O21Rev2")), "O21Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O21Rev2"), Value, "O21Rev2")
            End Set
        End Property

        Public Property O22Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O22Opz1")), "O22Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O22Opz1"), Value, "O22Opz1")
            End Set
        End Property

        Public Property O22Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O22Rev2")), "O22Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O22Rev2"), Value, "O22Rev2")
            End Set
        End Property

        Public Property O23Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O23Opz1")), "O23Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O23Opz1"), Value, "O23Opz1")
            End Set
        End Property

        Public Property O23Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O23Rev2")), "O23Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O23Rev2"), Value, "O23Rev2")
            End Set
        End Property

        Public Property O24Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O24Opz1")), "O24Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O24Opz1"), Value, "O24Opz1")
            End Set
        End Property

        Public Property O24Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O24Rev2")), "O24Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O24Rev2"), Value, "O24Rev2")
            End Set
        End Property

        Public Property O25Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O25Opz1")), "O25Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O25Opz1"), Value, "O25Opz1")
            End Set
        End Property

        Public Property O25Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O25Rev2")), "O25Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O25Rev2"), Value, "O25Rev2")
            End Set
        End Property

        Public Property O26Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O26Opz1")), "O26Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O26Opz1"), Value, "O26Opz1")
            End Set
        End Property

        Public Property O26Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O26Rev2")), "O26Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O26Rev2"), Value, "O26Rev2")
            End Set
        End Property

        ''' <summary>
        ''' O30 through O36 follow the same pairing, except O34, which has a third property.
        ''' </summary>
        Public Property O30Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O30Opz1")), "O30Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O30Opz1"), Value, "O30Opz1")
            End Set
        End Property

        Public Property O30Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O30Rev2")), "O30Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O30Rev2"), Value, "O30Rev2")
            End Set
        End Property

        Public Property O31Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O31Opz1")), "O31Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O31Opz1"), Value, "O31Opz1")
            End Set
        End Property

        Public Property O31Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O31Rev2")), "O31Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O31Rev2"), Value, "O31Rev2")
            End Set
        End Property

        Public Property O32Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O32Opz1")), "O32Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O32Opz1"), Value, "O32Opz1")
            End Set
        End Property

        Public Property O32Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O32Rev2")), "O32Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O32Rev2"), Value, "O32Rev2")
            End Set
        End Property

        Public Property O33Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O33Opz1")), "O33Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O33Opz1"), Value, "O33Opz1")
            End Set
        End Property

        Public Property O33Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O33Rev2")), "O33Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O33Rev2"), Value, "O33Rev2")
            End Set
        End Property

        Public Property O34Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O34Opz1")), "O34Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O34Opz1"), Value, "O34Opz1")
            End Set
        End Property

        Public Property O34Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O34Rev2")), "O34Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O34Rev2"), Value, "O34Rev2")
            End Set
        End Property

        ''' <summary>
        ''' Rev3 exists only in the O34 group.
        ''' </summary>
        Public Property O34Rev3() As String
            Get
                Return MyBase.GetFieldString((Me("O34Rev3")), "O34Rev3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O34Rev3"), Value, "O34Rev3")
            End Set
        End Property

        Public Property O35Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O35Opz1")), "O35Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O35Opz1"), Value, "O35Opz1")
            End Set
        End Property

        Public Property O35Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O35Rev2")), "O35Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O35Rev2"), Value, "O35Rev2")
            End Set
        End Property

        Public Property O36Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O36Opz1")), "O36Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O36Opz1"), Value, "O36Opz1")
            End Set
        End Property

        Public Property O36Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O36Rev2")), "O36Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O36Rev2"), Value, "O36Rev2")
            End Set
        End Property

        Public Property O40Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O40Opz1")), "O40Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O40Opz1"), Value, "O40Opz1")
            End Set
        End Property

        Public Property O40Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O40Rev2")), "O40Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O40Rev2"), Value, "O40Rev2")
            End Set
        End Property

        Public Property O50Opz1() As String
            Get
                Return MyBase.GetFieldString((Me("O50Opz1")), "O50Opz1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O50Opz1"), Value, "O50Opz1")
            End Set
        End Property

        ''' <summary>
        ''' Last option property. Sys_Identity has no property in this row class, so it is read
        ''' through the row indexer.
        ''' </summary>
        Public Property O50Rev2() As String
            Get
                Return MyBase.GetFieldString((Me("O50Rev2")), "O50Rev2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("O50Rev2"), Value, "O50Rev2")
            End Set
        End Property
    End Class

End Class
