' Defines a serializable typed data set holding the single table IVA_247, with a typed table class
' and a typed row class nested inside it. The table class builds eighteen columns and a unique key
' over KeyPrg and Sys_NumArc that also serves as the primary key. The row class exposes each
' column as a property that passes reads and writes through field helpers inherited from
' DataRowBase. After construction, deserialization or cloning, InitVars has to run so the cached
' table and column fields point at the objects the instance actually holds. The row properties
' read those fields on every access.
Imports Bridator.Framework.Base.Serv_DefBase

<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_247
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the IVA_247 table, set by InitClass or InitVars; it is Nothing when a
    ''' deserialized schema has no table of that name.
    ''' </summary>
    Private dtIVA_247 As _IVA_247DataTable

    Public Sub New()
        InitClass()
    End Sub
    ''' <summary>
    ''' Deserialization constructor: it rebuilds the structure from the XML schema string stored
    ''' under "XmlSchema", then lets the base class load the rows into that structure.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        Dim _strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If _strSchema IsNot Nothing Then
            Dim ds As DataSet = New DataSet

            ' The schema is read into a throwaway DataSet first, so its tables, columns and
            ' constraints can be inspected and copied rather than built by InitClass.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(_strSchema)))
            If ds.Tables("IVA_247") IsNot Nothing Then
                ' The typed table is added before the merge so that Merge fills this instance
                ' instead of adding a plain DataTable. This constructor overload creates no
                ' columns of its own, so they come only from the merge.
                Tables.Add(New _IVA_247DataTable(ds.Tables("IVA_247")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, the columns and constraints found in the schema are
            ' added to the matching existing table. preserveChanges False lets incoming values
            ' take precedence over current values if any conflict arises.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Must follow the merge: before it the table has no columns, and InitVars would cache
            ' Nothing for every column field.
            InitVars()
        Else
            ' With no schema in the stream, the default structure is built exactly as for a new
            ' instance.
            InitClass()
        End If
        ' Runs last so the serialized rows land in the columns created above.
        MyBase.GetSerializationData(info, context)
    End Sub


    ''' <summary>
    ''' Re-binds the cached table field by name, then asks the table to re-bind its column fields. A
    ''' missing table leaves the field Nothing and skips the inner call.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.dtIVA_247 = CType(Me.Tables("IVA_247"), _IVA_247DataTable)
        If Not (Me.dtIVA_247 Is Nothing) Then Me.dtIVA_247.InitVars()
    End Sub


    ''' <summary>
    ''' EnforceConstraints True makes the unique key on KeyPrg and Sys_NumArc apply as soon as rows
    ''' are added.
    ''' </summary>
    Private Overloads Sub InitClass()
        Me.DataSetName = "dsIVA_247"
        Me.EnforceConstraints = True

        Me.dtIVA_247 = New _IVA_247DataTable()
        Me.Tables.Add(Me.dtIVA_247)
    End Sub


    ''' <summary>
    ''' Returning False keeps the base class from writing the tables separately. The structure
    ''' travels instead as the "XmlSchema" value read back by the deserialization constructor.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function


    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Compares each table's exact runtime type with objtype and returns the first match. A type
    ''' derived from the requested one does not match, and Nothing comes back when no table matches.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Me.Tables
            If Equals(dt.GetType, objtype) Then
                Return CType(dt, DataTableBase)
            End If
        Next
        Return Nothing
    End Function

    Public ReadOnly Property _IVA_247() As _IVA_247DataTable
        Get
            Return Me.dtIVA_247
        End Get
    End Property


    ''' <summary>
    ''' The base clone yields a new dsIVA_247 with the copied structure. InitVars points its cached
    ''' fields at the clone's own table rather than leaving them unset.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_247 = CType(MyBase.Clone, dsIVA_247)
        cln.InitVars()
        Return cln
    End Function


    ''' <summary>
    ''' Typed table for IVA_247. Enumerating it walks the underlying row collection, and every row
    ''' it creates is an _IVA_247Row.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_247DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column references, filled by InitClass for a new table or by InitVars for a table
        ''' whose columns came from elsewhere.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcKeyPrg As DataColumn
        Private dcDescr As DataColumn
        Private dcDataProd As DataColumn
        Private dcDiretta As DataColumn
        Private dcConDir As DataColumn
        Private dcKEYCAF As DataColumn
        Private dcTipoTra As DataColumn
        Private dcSocOrd As DataColumn
        Private dcCodSoc As DataColumn
        Private dcOrdinam As DataColumn
        Private dcTipoDich As DataColumn
        Private dcMultiDiretto As DataColumn
        Private dcAccolta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn

        ''' <summary>
        ''' Used for a fresh table: the columns and key are created here, then the base-class
        ''' settings are applied.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_247")
            InitClass()
            ' These five settings are repeated in the other constructor; both places need the same
            ' edits to stay in step.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        ''' <summary>
        ''' Takes only the name from the given table and builds no columns. The caller has to supply
        ''' the columns, as the data set's merge does, and then call InitVars.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Looks each column up by name. A name absent from the table leaves its field Nothing
        ''' instead of raising an error, and the row property using that field then fails on access.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcKeyPrg = MyBase.Columns("KeyPrg")
            Me.dcDescr = MyBase.Columns("Descr")
            Me.dcDataProd = MyBase.Columns("DataProd")
            Me.dcDiretta = MyBase.Columns("Diretta")
            Me.dcConDir = MyBase.Columns("ConDir")
            Me.dcKEYCAF = MyBase.Columns("KEYCAF")
            Me.dcTipoTra = MyBase.Columns("TipoTra")
            Me.dcSocOrd = MyBase.Columns("SocOrd")
            Me.dcCodSoc = MyBase.Columns("CodSoc")
            Me.dcOrdinam = MyBase.Columns("Ordinam")
            Me.dcTipoDich = MyBase.Columns("TipoDich")
            Me.dcMultiDiretto = MyBase.Columns("MultiDiretto")
            Me.dcAccolta = MyBase.Columns("Accolta")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
        End Sub


        Private Overloads Sub InitClass()
            ' MaxLength limits string columns: assigning a longer value, for example two
            ' characters to FLAG, raises an error when the value is set.
            Me.dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            Me.dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            Me.dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            Me.dcKeyPrg = New DataColumn("KeyPrg", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKeyPrg.MaxLength = 3
            ' The "PK" extended property is metadata only. Uniqueness is enforced by the
            ' constraint created at the end of this method.
            Me.dcKeyPrg.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcKeyPrg)

            Me.dcDescr = New DataColumn("Descr", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDescr.MaxLength = 40
            MyBase.Columns.Add(Me.dcDescr)

            Me.dcDataProd = New DataColumn("DataProd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDataProd.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataProd)

            Me.dcDiretta = New DataColumn("Diretta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcDiretta.MaxLength = 1
            MyBase.Columns.Add(Me.dcDiretta)

            Me.dcConDir = New DataColumn("ConDir", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcConDir.MaxLength = 4
            MyBase.Columns.Add(Me.dcConDir)

            Me.dcKEYCAF = New DataColumn("KEYCAF", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcKEYCAF.MaxLength = 3
            MyBase.Columns.Add(Me.dcKEYCAF)

            Me.dcTipoTra = New DataColumn("TipoTra", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcTipoTra.MaxLength = 1
            MyBase.Columns.Add(Me.dcTipoTra)

            Me.dcSocOrd = New DataColumn("SocOrd", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSocOrd.MaxLength = 1
            MyBase.Columns.Add(Me.dcSocOrd)

            Me.dcCodSoc = New DataColumn("CodSoc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcCodSoc.MaxLength = 3
            MyBase.Columns.Add(Me.dcCodSoc)

            ' The three Int16 columns carry no MaxLength because that limit applies only to string
            ' columns.
            Me.dcOrdinam = New DataColumn("Ordinam", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcOrdinam)

            Me.dcTipoDich = New DataColumn("TipoDich", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcTipoDich)

            Me.dcMultiDiretto = New DataColumn("MultiDiretto", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcMultiDiretto)

            Me.dcAccolta = New DataColumn("Accolta", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcAccolta.MaxLength = 1
            MyBase.Columns.Add(Me.dcAccolta)

            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Sys_Identity cannot be null and is numbered by the table: seed 1 and step 1 give the
            ' first new row 1, the next 2, and so on. It is not part of the key.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' An upper bound of 1 gives a two-element array; the order KeyPrg, then Sys_NumArc,
            ' fixes the argument order FindByKey must use.
            Dim pk(1) As DataColumn
            pk(0) = Me.dcKeyPrg
            pk(1) = Me.dcSys_NumArc
            ' The True argument makes this constraint the table's PrimaryKey, which Rows.Find in
            ' FindByKey requires. Two rows may share a KeyPrg if their Sys_NumArc differs, but a
            ' repeated pair is rejected while EnforceConstraints is on.
            Constraints.Add(New UniqueConstraint("UqcIVA_247", pk, True))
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

        Public ReadOnly Property KeyPrgColumn() As DataColumn
            Get
                Return Me.dcKeyPrg
            End Get
        End Property

        Public ReadOnly Property DescrColumn() As DataColumn
            Get
                Return Me.dcDescr
            End Get
        End Property

        Public ReadOnly Property DataProdColumn() As DataColumn
            Get
                Return Me.dcDataProd
            End Get
        End Property

        Public ReadOnly Property DirettaColumn() As DataColumn
            Get
                Return Me.dcDiretta
            End Get
        End Property

        Public ReadOnly Property ConDirColumn() As DataColumn
            Get
                Return Me.dcConDir
            End Get
        End Property

        Public ReadOnly Property KEYCAFColumn() As DataColumn
            Get
                Return Me.dcKEYCAF
            End Get
        End Property

        Public ReadOnly Property TipoTraColumn() As DataColumn
            Get
                Return Me.dcTipoTra
            End Get
        End Property

        Public ReadOnly Property SocOrdColumn() As DataColumn
            Get
                Return Me.dcSocOrd
            End Get
        End Property

        Public ReadOnly Property CodSocColumn() As DataColumn
            Get
                Return Me.dcCodSoc
            End Get
        End Property

        Public ReadOnly Property OrdinamColumn() As DataColumn
            Get
                Return Me.dcOrdinam
            End Get
        End Property

        Public ReadOnly Property TipoDichColumn() As DataColumn
            Get
                Return Me.dcTipoDich
            End Get
        End Property

        Public ReadOnly Property MultiDirettoColumn() As DataColumn
            Get
                Return Me.dcMultiDiretto
            End Get
        End Property

        Public ReadOnly Property AccoltaColumn() As DataColumn
            Get
                Return Me.dcAccolta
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


        Public ReadOnly Property Count() As Integer
            Get
                ' Number of rows in the collection, including rows marked deleted but not yet
                ' accepted.
                Return MyBase.Rows.Count
            End Get
        End Property


        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_247Row
            Get
                ' The cast succeeds because NewRowFromBuilder creates only typed rows; an index
                ' outside 0 to Count-1 raises an error from the row collection.
                Return CType(MyBase.Rows(index), _IVA_247Row)
            End Get
        End Property

        ''' <summary>
        ''' Like the data set clone, re-binds the column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_247DataTable = CType(MyBase.Clone, _IVA_247DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached row with the table's columns. It is not part of the table until
        ''' passed to Add_IVA_247Row.
        ''' </summary>
        Public Function New_IVA_247Row() As _IVA_247Row
            Return CType(MyBase.NewRow, _IVA_247Row)
        End Function


        Public Sub Remove_IVA_247Row(ByVal row As _IVA_247Row)
            MyBase.Rows.Remove(row)
        End Sub


        Public Sub Add_IVA_247Row(ByVal row As _IVA_247Row)
            ' Adding checks the unique key, so a row repeating an existing KeyPrg and Sys_NumArc
            ' pair raises a constraint error and is not added.
            MyBase.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Called by the base NewRow, which is why every row of this table is an _IVA_247Row
            ' and the casts in Item and New_IVA_247Row succeed.
            Return New _IVA_247Row(builder)
        End Function


        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_247Row)
        End Function

        ''' <summary>
        ''' Values go in key order, KeyPrg then Sys_NumArc; Nothing is returned when no row has that
        ''' pair.
        ''' </summary>
        Public Function FindByKey(ByVal KeyPrg As String, ByVal Sys_NumArc As String) As _IVA_247Row
            Return CType(MyBase.Rows.Find(New Object() {KeyPrg, Sys_NumArc}), _IVA_247Row)
        End Function

    End Class


    ''' <summary>
    ''' Typed row whose properties map one-to-one onto the columns of _IVA_247DataTable.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_247Row
        Inherits DataRowBase
        ''' <summary>
        ''' Owning table, cached once by the constructor and used by every property to reach its
        ''' column.
        ''' </summary>
        Private dtIVA_247 As _IVA_247DataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table that created the row through NewRowFromBuilder, so the cast to
            ' the typed table succeeds.
            Me.dtIVA_247 = CType(Me.Table, _IVA_247DataTable)
        End Sub

        Public Property FLAG() As String
            Get

                ' Each getter passes the stored value and the column name to a base-class helper
                ' chosen by column type (String, Short or Int). Each setter hands the value and
                ' name to SetField.
                Return GetFieldString(Me(Me.dtIVA_247.FLAGColumn), Me.dtIVA_247.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.FLAGColumn), value, Me.dtIVA_247.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.DatVarColumn), Me.dtIVA_247.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.DatVarColumn), value, Me.dtIVA_247.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.OraVarColumn), Me.dtIVA_247.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.OraVarColumn), value, Me.dtIVA_247.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property KeyPrg() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.KeyPrgColumn), Me.dtIVA_247.KeyPrgColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.KeyPrgColumn), value, Me.dtIVA_247.KeyPrgColumn.ColumnName)
            End Set
        End Property

        Public Property Descr() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.DescrColumn), Me.dtIVA_247.DescrColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.DescrColumn), value, Me.dtIVA_247.DescrColumn.ColumnName)
            End Set
        End Property

        Public Property DataProd() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.DataProdColumn), Me.dtIVA_247.DataProdColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.DataProdColumn), value, Me.dtIVA_247.DataProdColumn.ColumnName)
            End Set
        End Property

        Public Property Diretta() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.DirettaColumn), Me.dtIVA_247.DirettaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.DirettaColumn), value, Me.dtIVA_247.DirettaColumn.ColumnName)
            End Set
        End Property

        Public Property ConDir() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.ConDirColumn), Me.dtIVA_247.ConDirColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.ConDirColumn), value, Me.dtIVA_247.ConDirColumn.ColumnName)
            End Set
        End Property

        Public Property KEYCAF() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.KEYCAFColumn), Me.dtIVA_247.KEYCAFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.KEYCAFColumn), value, Me.dtIVA_247.KEYCAFColumn.ColumnName)
            End Set
        End Property

        Public Property TipoTra() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.TipoTraColumn), Me.dtIVA_247.TipoTraColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.TipoTraColumn), value, Me.dtIVA_247.TipoTraColumn.ColumnName)
            End Set
        End Property

        Public Property SocOrd() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.SocOrdColumn), Me.dtIVA_247.SocOrdColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.SocOrdColumn), value, Me.dtIVA_247.SocOrdColumn.ColumnName)
            End Set
        End Property

        Public Property CodSoc() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.CodSocColumn), Me.dtIVA_247.CodSocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.CodSocColumn), value, Me.dtIVA_247.CodSocColumn.ColumnName)
            End Set
        End Property

        Public Property Ordinam() As Int16
            Get

                Return GetFieldShort(Me(Me.dtIVA_247.OrdinamColumn), Me.dtIVA_247.OrdinamColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' The value's text must appear in "0|1|2", so only 0, 1 and 2 pass. For example, 1
                ' gives "1", which is found, and the field is set; 5 gives "5", which is not
                ' found, so a message box is shown and the field keeps its old value.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Ordinam della tabella IVA_247", value.ToString))
                Else
                    SetField(Me(Me.dtIVA_247.OrdinamColumn), value, Me.dtIVA_247.OrdinamColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property TipoDich() As Int16
            Get

                Return GetFieldShort(Me(Me.dtIVA_247.TipoDichColumn), Me.dtIVA_247.TipoDichColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Same check as Ordinam: values other than 0, 1 or 2 show a message and leave
                ' TipoDich unchanged.
                If Not "0|1|2".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoDich della tabella IVA_247", value.ToString))
                Else
                    SetField(Me(Me.dtIVA_247.TipoDichColumn), value, Me.dtIVA_247.TipoDichColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property MultiDiretto() As Int16
            Get

                Return GetFieldShort(Me(Me.dtIVA_247.MultiDirettoColumn), Me.dtIVA_247.MultiDirettoColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                ' Unlike Ordinam and TipoDich, any Int16 value is passed to SetField without a
                ' range check.
                SetField(Me(Me.dtIVA_247.MultiDirettoColumn), value, Me.dtIVA_247.MultiDirettoColumn.ColumnName)
            End Set
        End Property

        Public Property Accolta() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.AccoltaColumn), Me.dtIVA_247.AccoltaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.AccoltaColumn), value, Me.dtIVA_247.AccoltaColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get

                Return GetFieldString(Me(Me.dtIVA_247.Sys_NumArcColumn), Me.dtIVA_247.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_247.Sys_NumArcColumn), value, Me.dtIVA_247.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get

                Return GetFieldInt(Me(Me.dtIVA_247.Sys_IdentityColumn), Me.dtIVA_247.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                ' Assigning here replaces the number the table generated for this row, and no
                ' check against other rows' values is made in this code.
                SetField(Me(Me.dtIVA_247.Sys_IdentityColumn), value, Me.dtIVA_247.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class


End Class
