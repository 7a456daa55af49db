Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>Typed dataset of table IVA_011.</summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_011
    Inherits DataSetBase

    ''' <summary>
    ''' Backing field for the _IVA_011 property. InitClass sets it when the dataset is built from
    ''' scratch, and InitVars sets it after deserialization or cloning. It stays Nothing if the
    ''' deserialized schema held no table named IVA_011.
    ''' </summary>
    Private dtIVA_011 As _IVA_011DataTable

    ''' <summary>
    ''' The default construction path builds the whole schema in code through InitClass, without
    ''' reading any schema from outside.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Rebuilds the dataset from serialized data. When an "XmlSchema" entry is present, the schema
    ''' is read into a temporary DataSet first. The typed table is added before the merge, so Merge
    ''' fills that typed table instead of creating a plain DataTable of the same name. If the entry
    ''' is Nothing, the in-code schema from InitClass is used instead.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        Dim s As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If s IsNot Nothing Then
            Dim ds As New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(s)))
            ' The typed table made here copies only the table name and the Impostazioni settings,
            ' not the columns. Its columns arrive through the Merge call below, which uses
            ' MissingSchemaAction.Add.
            If ds.Tables("IVA_011") IsNot Nothing Then MyBase.Tables.Add(New _IVA_011DataTable(ds.Tables("IVA_011")))
            MyBase.DataSetName = ds.DataSetName
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' Merging with preserveChanges False and MissingSchemaAction.Add adds every column and
            ' table from the schema that this dataset lacks. Afterwards the typed table's shape
            ' matches the serialized schema, not InitClass.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must run after the merge so that dtIVA_011 points at the table now held in Tables,
            ' not at a stale or absent instance.
            InitVars()
        Else
            InitClass()
        End If
        ' Runs last, on both branches, so that serialized data is loaded into a schema that
        ' already exists.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Re-binds the cached field to whatever table named IVA_011 is currently in Tables. Any code
    ''' that replaces the Tables contents must call it, or _IVA_011 will return the old table.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_011 = CType(MyBase.Tables("IVA_011"), _IVA_011DataTable)
    End Sub

    ''' <summary>
    ''' The order matters: the table is created and cached before it is added to Tables, so the
    ''' field and the collection hold the same instance. EnforceConstraints True makes the table's
    ''' unique key reject duplicate keys.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "dsIVA_011"
        EnforceConstraints = True
        dtIVA_011 = New _IVA_011DataTable
        MyBase.Tables.Add(dtIVA_011)
    End Sub

    ''' <summary>
    ''' Returning False stops the Tables property from being persisted through designer
    ''' serialization, since the constructors rebuild the tables.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same reasoning as ShouldSerializeTables, applied to Relations. This dataset defines no
    ''' relations of its own.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Matches on the exact runtime type, so a table whose type only derives from objtype does not
    ''' match. It returns the first match in Tables order and Nothing when no table matches. For
    ''' example, passing GetType(_IVA_011DataTable) returns the IVA_011 table.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        For Each dt As DataTable In MyBase.Tables
            If dt.GetType() = objtype Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached field, not a lookup in Tables. It is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _IVA_011() As _IVA_011DataTable
        Get
            Return dtIVA_011
        End Get
    End Property

    ''' <summary>
    ''' The base Clone builds a new instance of this same runtime type, which makes the cast valid.
    ''' InitVars then points the clone's field at the clone's own table, so the two datasets never
    ''' share a table through _IVA_011.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_011 = CType(MyBase.Clone(), dsIVA_011)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Typed table for IVA_011. It defines the columns and the key, and it makes NewRow produce
    ''' _IVA_011Row instances.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_011DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Used when the dataset builds its own schema. InitClass adds the columns and the key, and
        ''' Impostazioni applies the table settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_011")
            InitClass()
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Used during deserialization. Only the name is taken from the source table, and the
        ''' columns are expected to arrive later through DataSet.Merge. Impostazioni still runs, so
        ''' both construction paths carry the same settings.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Impostazioni()
        End Sub

        ''' <summary>
        ''' Sets the base-class properties that describe where and how this table is persisted. Both
        ''' constructors call it, so every instance has these values whichever way it was created.
        ''' </summary>
        Private Sub Impostazioni()
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Column order here decides the ordinal positions in Columns. ChiavePadre and ChiaveCustom
        ''' get the PK marker, and together with Sys_NumArc they form the unique key added at the
        ''' end.
        ''' </summary>
        Private Sub InitClass()
            AddColumn("ChiavePadre", GetType(System.String), 4, True)
            AddColumn("ChiaveCustom", GetType(System.String), 7, True)
            AddColumn("Sys_NumArc", GetType(System.String), 3)
            AddColumn("Sys_NumDic", GetType(System.Int32))
            AddColumn("ForzaDati", GetType(System.String), 1)
            AddColumn("A11", GetType(System.String), 1)
            AddColumn("A13", GetType(System.Int64))
            AddColumn("A14Bar", GetType(System.String), 1)
            AddColumn("A1Bar", GetType(System.String), 1)
            AddColumn("A1Bar2", GetType(System.String), 1)
            AddColumn("A1ParIva", GetType(System.String), 11)
            AddColumn("A1ParIva2", GetType(System.String), 11)
            AddColumn("A2Codifica", GetType(System.String), 6)
            AddColumn("A2DesAtt", GetType(System.String), 50)
            AddColumn("A3", GetType(System.String), 1)
            AddColumn("A4ParIva", GetType(System.String), 11)
            AddColumn("A4c1", GetType(System.String), 24)
            AddColumn("A4c2", GetType(System.String), 7)
            AddColumn("A5Acqc1", GetType(System.Int64))
            AddColumn("A5Acqc2", GetType(System.Int64))
            AddColumn("A5Serc1", GetType(System.Int64))
            AddColumn("A5Serc2", GetType(System.Int64))
            AddColumn("Ac3_Altre", GetType(System.Int64))
            AddColumn("Ac3_Beni", GetType(System.Int64))
            AddColumn("Ac3_Comuni", GetType(System.Int64))
            AddColumn("Ac3_GG", GetType(System.Int16))
            AddColumn("Ac3_Imm", GetType(System.Int64))
            AddColumn("Ac3_ImmA10", GetType(System.Int64))
            AddColumn("Ac3_ImmAb", GetType(System.Int64))
            AddColumn("Ac3_IncRim", GetType(System.Int64))
            AddColumn("Ac3_Prov", GetType(System.Int64))
            AddColumn("Ac3_Ricavi", GetType(System.Int64))
            AddColumn("AttPrev", GetType(System.String), 1)
            AddColumn("BarNoVG", GetType(System.String), 1)
            AddColumn("CalcA15", GetType(System.Int16))
            AddColumn("DataFus", GetType(System.String), 8)
            AddColumn("F24_Studi", GetType(System.Int64))
            AddColumn("F25_Studi_c1", GetType(System.Int64))
            AddColumn("F25_Studi_c2", GetType(System.Int64))
            AddColumn("F25_Studi_c3", GetType(System.Int64))
            AddColumn("F26_Studi", GetType(System.Int64))
            AddColumn("F27_Studi", GetType(System.Int64))
            AddColumn("F32_Studi", GetType(System.Int64))
            AddColumn("F35_StudiA", GetType(System.Int64))
            AddColumn("A10", GetType(System.Int16))
            AddColumn("A12Anno", GetType(System.String), 4)
            AddColumn("A12Imp", GetType(System.Int64))
            AddColumn("A15", GetType(System.Int16))
            AddColumn("A1Cred", GetType(System.Int64))
            ' This makes Sys_NumDic mandatory. Rows.Add fails with a no-null error if a row still
            ' holds DBNull here, so callers must set Sys_NumDic before adding the row.
            MyBase.Columns("Sys_NumDic").AllowDBNull = False
            ' Each new row gets the next number: the first row created gets 1, the second 2, and
            ' so on. Callers need not supply this value.
            With AddColumn("Sys_Identity", GetType(System.Int32))
                .AllowDBNull = False
                .AutoIncrement = True
                .AutoIncrementSeed = 1
                .AutoIncrementStep = 1
            End With
            ' Passing True as the last argument makes this three-column unique constraint the
            ' table's primary key. The three key columns then reject DBNull. With
            ' EnforceConstraints True, adding a row whose ChiavePadre, ChiaveCustom and Sys_NumArc
            ' all equal those of an existing row raises a constraint error.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_011", New DataColumn() {MyBase.Columns("ChiavePadre"), MyBase.Columns("ChiaveCustom"), MyBase.Columns("Sys_NumArc")}, True))
        End Sub

        ''' <summary>
        ''' The default maxLength of -1, or any value of 0 or less, leaves MaxLength at its default,
        ''' meaning no limit. A positive value caps the string length: with a cap of 11, an
        ''' 11-character value is stored, but ADO.NET rejects a 12-character one. The pk flag only
        ''' records a "PK" entry in ExtendedProperties; the key itself is enforced by the constraint
        ''' in InitClass.
        ''' </summary>
        Private Function AddColumn(ByVal name As String, ByVal type As System.Type, Optional ByVal maxLength As Integer = -1, Optional ByVal pk As Boolean = False) As DataColumn
            ' MappingType.Element makes the column serialize as an XML element, not as an
            ' attribute. Passing Nothing as the expression makes it an ordinary stored column.
            Dim dc As New DataColumn(name, type, Nothing, System.Data.MappingType.Element)
            If maxLength > 0 Then dc.MaxLength = maxLength
            If pk Then dc.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dc)
            Return dc
        End Function

        ''' <summary>
        ''' Each column accessor looks the column up by name on every call. It returns Nothing if
        ''' the column is absent, as can happen for a table rebuilt from a schema that lacks that
        ''' column.
        ''' </summary>
        Public ReadOnly Property A10Column() As DataColumn
            Get
                Return MyBase.Columns("A10")
            End Get
        End Property

        Public ReadOnly Property A12AnnoColumn() As DataColumn
            Get
                Return MyBase.Columns("A12Anno")
            End Get
        End Property

        Public ReadOnly Property A12ImpColumn() As DataColumn
            Get
                Return MyBase.Columns("A12Imp")
            End Get
        End Property

        Public ReadOnly Property A15Column() As DataColumn
            Get
                Return MyBase.Columns("A15")
            End Get
        End Property

        Public ReadOnly Property A1CredColumn() As DataColumn
            Get
                Return MyBase.Columns("A1Cred")
            End Get
        End Property

        ''' <summary>
        ''' ChiaveCustom is one of the three key columns, so the column returned here rejects DBNull
        ''' once the key constraint is in place.
        ''' </summary>
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return MyBase.Columns("ChiaveCustom")
            End Get
        End Property

        ''' <summary>
        ''' The base Clone keeps the runtime type, so the cast to the typed table succeeds. The
        ''' clone copies the schema but not the rows.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Return CType(MyBase.Clone(), _IVA_011DataTable)
        End Function

        ''' <summary>
        ''' The cast works because NewRowFromBuilder below creates _IVA_011Row objects. The returned
        ''' row is detached, and its Sys_Identity value is already assigned from the auto-increment
        ''' sequence.
        ''' </summary>
        Public Function New_IVA_011Row() As _IVA_011Row
            Return CType(MyBase.NewRow(), _IVA_011Row)
        End Function

        ''' <summary>
        ''' The row must have been created by this table. Adding it also triggers the key and
        ''' non-null checks described in InitClass.
        ''' </summary>
        Public Sub Add_IVA_011Row(ByVal row As _IVA_011Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the table's rows in Rows order, yielding them as objects. Callers cast each
        ''' one to _IVA_011Row.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' This override is what makes every NewRow call on this table produce the typed row class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_011Row(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable infrastructure which row type it builds, consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_011Row)
        End Function
    End Class

    ''' <summary>
    ''' Typed row for IVA_011. Each property reads through a base typed getter and writes through
    ''' SetField, passing the column name both as the lookup key and as a label.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_011Row
        Inherits DataRowBase

        ''' <summary>
        ''' Only the owning table creates rows, through NewRowFromBuilder. Callers go through
        ''' New_IVA_011Row instead.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property ChiavePadre() As String
            Get
                ' The field is read by column name on each access, then handed to the base
                ' GetFieldString together with the name. The same pattern repeats for every
                ' property below, with the getter picked to match the column type.
                Return MyBase.GetFieldString((Me("ChiavePadre")), "ChiavePadre")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChiavePadre"), Value, "ChiavePadre")
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString((Me("ChiaveCustom")), "ChiaveCustom")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ChiaveCustom"), Value, "ChiaveCustom")
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString((Me("Sys_NumArc")), "Sys_NumArc")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("Sys_NumArc"), Value, "Sys_NumArc")
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic is an Int32 column marked non-null, so this setter must be called before the
        ''' row is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt((Me("Sys_NumDic")), "Sys_NumDic")
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me("Sys_NumDic"), Value, "Sys_NumDic")
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString((Me("ForzaDati")), "ForzaDati")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("ForzaDati"), Value, "ForzaDati")
            End Set
        End Property

        Public Property A11() As String
            Get
                Return MyBase.GetFieldString((Me("A11")), "A11")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A11"), Value, "A11")
            End Set
        End Property

        ''' <summary>
        ''' Int64 columns are exposed as Long and read through GetFieldlong. A13 is the first of
        ''' several such monetary-style Long fields in this row.
        ''' </summary>
        Public Property A13() As Long
            Get
                Return MyBase.GetFieldlong((Me("A13")), "A13")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("A13"), Value, "A13")
            End Set
        End Property

        Public Property A14Bar() As String
            Get
                Return MyBase.GetFieldString((Me("A14Bar")), "A14Bar")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A14Bar"), Value, "A14Bar")
            End Set
        End Property

        Public Property A1Bar() As String
            Get
                Return MyBase.GetFieldString((Me("A1Bar")), "A1Bar")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A1Bar"), Value, "A1Bar")
            End Set
        End Property

        Public Property A1Bar2() As String
            Get
                Return MyBase.GetFieldString((Me("A1Bar2")), "A1Bar2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A1Bar2"), Value, "A1Bar2")
            End Set
        End Property

        ''' <summary>
        ''' The column is capped at 11 characters by its MaxLength, so assigning a longer string
        ''' fails in the base DataRow machinery.
        ''' </summary>
        Public Property A1ParIva() As String
            Get
                Return MyBase.GetFieldString((Me("A1ParIva")), "A1ParIva")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A1ParIva"), Value, "A1ParIva")
            End Set
        End Property

        Public Property A1ParIva2() As String
            Get
                Return MyBase.GetFieldString((Me("A1ParIva2")), "A1ParIva2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A1ParIva2"), Value, "A1ParIva2")
            End Set
        End Property

        Public Property A2Codifica() As String
            Get
                Return MyBase.GetFieldString((Me("A2Codifica")), "A2Codifica")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A2Codifica"), Value, "A2Codifica")
            End Set
        End Property

        ''' <summary>
        ''' A2DesAtt accepts up to 50 characters, the longest limit among this row's string columns.
        ''' </summary>
        Public Property A2DesAtt() As String
            Get
                Return MyBase.GetFieldString((Me("A2DesAtt")), "A2DesAtt")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A2DesAtt"), Value, "A2DesAtt")
            End Set
        End Property

        Public Property A3() As String
            Get
                Return MyBase.GetFieldString((Me("A3")), "A3")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A3"), Value, "A3")
            End Set
        End Property

        Public Property A4ParIva() As String
            Get
                Return MyBase.GetFieldString((Me("A4ParIva")), "A4ParIva")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A4ParIva"), Value, "A4ParIva")
            End Set
        End Property

        Public Property A4c1() As String
            Get
                Return MyBase.GetFieldString((Me("A4c1")), "A4c1")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A4c1"), Value, "A4c1")
            End Set
        End Property

        Public Property A4c2() As String
            Get
                Return MyBase.GetFieldString((Me("A4c2")), "A4c2")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("A4c2"), Value, "A4c2")
            End Set
        End Property

        Public Property A5Acqc1() As Long
            Get
                Return MyBase.GetFieldlong((Me("A5Acqc1")), "A5Acqc1")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("A5Acqc1"), Value, "A5Acqc1")
            End Set
        End Property

        Public Property A5Acqc2() As Long
            Get
                Return MyBase.GetFieldlong((Me("A5Acqc2")), "A5Acqc2")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("A5Acqc2"), Value, "A5Acqc2")
            End Set
        End Property

        Public Property A5Serc1() As Long
            Get
                Return MyBase.GetFieldlong((Me("A5Serc1")), "A5Serc1")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("A5Serc1"), Value, "A5Serc1")
            End Set
        End Property

        Public Property A5Serc2() As Long
            Get
                Return MyBase.GetFieldlong((Me("A5Serc2")), "A5Serc2")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("A5Serc2"), Value, "A5Serc2")
            End Set
        End Property

        Public Property Ac3_Altre() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_Altre")), "Ac3_Altre")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_Altre"), Value, "Ac3_Altre")
            End Set
        End Property

        Public Property Ac3_Beni() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_Beni")), "Ac3_Beni")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_Beni"), Value, "Ac3_Beni")
            End Set
        End Property

        Public Property Ac3_Comuni() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_Comuni")), "Ac3_Comuni")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_Comuni"), Value, "Ac3_Comuni")
            End Set
        End Property

        ''' <summary>
        ''' Ac3_GG is an Int16 column, so it is exposed as Short and read through GetFieldShort.
        ''' Values above 32767 cannot be assigned through this property.
        ''' </summary>
        Public Property Ac3_GG() As Short
            Get
                Return MyBase.GetFieldShort((Me("Ac3_GG")), "Ac3_GG")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("Ac3_GG"), Value, "Ac3_GG")
            End Set
        End Property

        Public Property Ac3_Imm() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_Imm")), "Ac3_Imm")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_Imm"), Value, "Ac3_Imm")
            End Set
        End Property

        Public Property Ac3_ImmA10() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_ImmA10")), "Ac3_ImmA10")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_ImmA10"), Value, "Ac3_ImmA10")
            End Set
        End Property

        Public Property Ac3_ImmAb() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_ImmAb")), "Ac3_ImmAb")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_ImmAb"), Value, "Ac3_ImmAb")
            End Set
        End Property

        Public Property Ac3_IncRim() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_IncRim")), "Ac3_IncRim")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_IncRim"), Value, "Ac3_IncRim")
            End Set
        End Property

        Public Property Ac3_Prov() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_Prov")), "Ac3_Prov")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_Prov"), Value, "Ac3_Prov")
            End Set
        End Property

        Public Property Ac3_Ricavi() As Long
            Get
                Return MyBase.GetFieldlong((Me("Ac3_Ricavi")), "Ac3_Ricavi")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("Ac3_Ricavi"), Value, "Ac3_Ricavi")
            End Set
        End Property

        Public Property AttPrev() As String
            Get
                Return MyBase.GetFieldString((Me("AttPrev")), "AttPrev")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("AttPrev"), Value, "AttPrev")
            End Set
        End Property

        Public Property BarNoVG() As String
            Get
                Return MyBase.GetFieldString((Me("BarNoVG")), "BarNoVG")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("BarNoVG"), Value, "BarNoVG")
            End Set
        End Property

        ''' <summary>
        ''' CalcA15 is another Int16 column and follows the same Short pattern as Ac3_GG.
        ''' </summary>
        Public Property CalcA15() As Short
            Get
                Return MyBase.GetFieldShort((Me("CalcA15")), "CalcA15")
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Me("CalcA15"), Value, "CalcA15")
            End Set
        End Property

        ''' <summary>
        ''' DataFus is stored as a plain string with a MaxLength of 8. No parsing or format check
        ''' happens here.
        ''' </summary>
        Public Property DataFus() As String
            Get
                Return MyBase.GetFieldString((Me("DataFus")), "DataFus")
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me("DataFus"), Value, "DataFus")
            End Set
        End Property

        Public Property F24_Studi() As Long
            Get
                Return MyBase.GetFieldlong((Me("F24_Studi")), "F24_Studi")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F24_Studi"), Value, "F24_Studi")
            End Set
        End Property

        ''' <summary>
        ''' F25_Studi_c1 through F25_Studi_c3 are three separate Int64 columns, each with its own
        ''' property. Nothing in this class links or totals them.
        ''' </summary>
        Public Property F25_Studi_c1() As Long
            Get
                Return MyBase.GetFieldlong((Me("F25_Studi_c1")), "F25_Studi_c1")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F25_Studi_c1"), Value, "F25_Studi_c1")
            End Set
        End Property

        Public Property F25_Studi_c2() As Long
            Get
                Return MyBase.GetFieldlong((Me("F25_Studi_c2")), "F25_Studi_c2")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F25_Studi_c2"), Value, "F25_Studi_c2")
            End Set
        End Property

        Public Property F25_Studi_c3() As Long
            Get
                Return MyBase.GetFieldlong((Me("F25_Studi_c3")), "F25_Studi_c3")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F25_Studi_c3"), Value, "F25_Studi_c3")
            End Set
        End Property

        Public Property F26_Studi() As Long
            Get
                Return MyBase.GetFieldlong((Me("F26_Studi")), "F26_Studi")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F26_Studi"), Value, "F26_Studi")
            End Set
        End Property

        Public Property F27_Studi() As Long
            Get
                Return MyBase.GetFieldlong((Me("F27_Studi")), "F27_Studi")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F27_Studi"), Value, "F27_Studi")
            End Set
        End Property

        Public Property F32_Studi() As Long
            Get
                Return MyBase.GetFieldlong((Me("F32_Studi")), "F32_Studi")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F32_Studi"), Value, "F32_Studi")
            End Set
        End Property

        ''' <summary>
        ''' This is the last typed property. Columns such as A10, A12Anno, A12Imp, A15, A1Cred and
        ''' Sys_Identity are reached here only through the row indexer by name, or through the
        ''' table's column accessors.
        ''' </summary>
        Public Property F35_StudiA() As Long
            Get
                Return MyBase.GetFieldlong((Me("F35_StudiA")), "F35_StudiA")
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me("F35_StudiA"), Value, "F35_StudiA")
            End Set
        End Property
    End Class

End Class
