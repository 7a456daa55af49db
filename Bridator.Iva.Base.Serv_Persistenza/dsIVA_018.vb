Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable, together with the protected constructor below, allows the dataset to be serialized
''' and rebuilt. DebuggerStepThrough makes the debugger step over this class's members when stepping
''' into them.
''' </summary>
<System.Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_018
    Inherits DataSetBase

    ''' <summary>
    ''' Holds the dataset's one typed table. InitClass sets it on a new instance, and InitVars sets
    ''' it after deserialization or cloning. _IVA_018 and the rest of the class read this field
    ''' instead of searching Tables by name each time. The field and the Tables collection agree
    ''' only as long as IVA_018 is added or replaced through those two methods. If the collection is
    ''' changed any other way, InitVars has to run again before _IVA_018 can be relied on.
    ''' </summary>
    Private dtIVA_018 As _IVA_018DataTable

    ''' <summary>
    ''' A new dataset gets its table, all 87 columns and the three-column key in one pass through
    ''' InitClass. Unlike the deserialization and clone paths, no InitVars call follows here.
    ''' InitClass assigns dtIVA_018 and every column field directly as it creates them, so there is
    ''' nothing left to bind by name afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' This is the deserialization constructor, used because the dataset is marked Serializable.
    ''' The structure comes from the "XmlSchema" entry and the rows come from GetSerializationData
    ''' at the end, so the order of these steps matters.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The base is built with no arguments, so it sees nothing of info at this point. The
        ' schema entry is read by this constructor, and the row data is read only by the
        ' GetSerializationData call at the end. Everything between those two steps works on a
        ' dataset that starts with no tables.
        MyBase.New()
        ' GetValue throws SerializationException when the "XmlSchema" entry is missing altogether.
        ' The Else branch therefore covers only an entry that is present but holds Nothing.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), System.String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is read into a scratch dataset, not into Me. That way the typed table can
            ' be added first and then receive its columns through the Merge.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the schema has no IVA_018 table, no typed table is created. InitVars then
            ' leaves dtIVA_018 as Nothing, and _IVA_018 returns Nothing.
            If Not (ds.Tables("IVA_018") Is Nothing) Then
                ' The typed table built here has no columns yet, because this constructor does not
                ' run InitClass. The Merge below adds the columns to it by name.
                Me.Tables.Add(New _IVA_018DataTable(ds.Tables("IVA_018")))
            End If
            ' The name and EnforceConstraints are copied from the schema, not fixed by InitClass.
            ' A deserialized instance therefore keeps whatever the serialized one had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the Merge add the scratch dataset's columns to the
            ' empty typed table that has the same name. Passing False for preserveChanges lets
            ' incoming values replace current ones.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must come after the Merge. Before it, every column field of the typed table
            ' is Nothing, and any row property would fail.
            Me.InitVars()
        Else
            ' With the entry present but holding Nothing, the dataset falls back to the structure
            ' a new instance would have. That includes the dsIVA_018 name and constraints switched
            ' on, instead of the values copied from a schema. GetSerializationData below then
            ' reads rows into that structure exactly as in the schema branch.
            InitClass()
        End If
        ' Rows are read into the structure built above, so this call has to stay last. Moving it
        ' before the Merge would leave the rows without their columns.
        MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' InitVars is the rebinding step for every path that does not run InitClass. The
    ''' deserialization constructor calls it after the Merge, and Clone calls it on the copy, in
    ''' both cases once IVA_018 already sits in Tables. Calling it again is harmless: each call
    ''' repeats the same lookups and assigns the same objects.
    ''' </summary>
    Friend Sub InitVars()
        ' CType gives Nothing when no table named IVA_018 exists. It throws InvalidCastException
        ' when a table of that name exists but is a plain DataTable rather than _IVA_018DataTable.
        dtIVA_018 = CType(MyBase.Tables("IVA_018"), _IVA_018DataTable)
        If Not (dtIVA_018 Is Nothing) Then
            ' The table rebinds its column fields by name. The Nothing check covers a schema that
            ' did not include IVA_018.
            dtIVA_018.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' InitClass is reached only from the parameterless constructor and from the deserialization
    ''' constructor when the schema entry is Nothing. Running it on a dataset that already holds
    ''' IVA_018 would throw, because Tables.Add refuses a second table with the same name. It also
    ''' assigns DataSetName and EnforceConstraints, which the schema path copies from the serialized
    ''' dataset instead.
    ''' </summary>
    Private Sub InitClass()

        ' EnforceConstraints is True for a new instance. With it, a duplicate key or a null in a
        ' non-nullable column throws at the moment the row is added, not at a later check.
        DataSetName = "dsIVA_018"
        EnforceConstraints = True

        'Instanzia le tabelle
        dtIVA_018 = New _IVA_018DataTable()
        ' InitClass adds the typed table. The InitVars path is only needed where the table arrives
        ' from a schema or a clone.
        MyBase.Tables.Add(dtIVA_018)

    End Sub

    ''' <summary>
    ''' Returning False keeps the Tables collection from being persisted as a property. New
    ''' instances rebuild the table in InitClass, and deserialized ones rebuild it from the
    ''' XmlSchema entry.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are skipped for the same reason. This dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' GetTabellaByType lets a caller that knows only a table's type fetch the table as
    ''' DataTableBase. With this dataset's single table,
    ''' GetTabellaByType(GetType(dsIVA_018._IVA_018DataTable)) returns the same object as _IVA_018.
    ''' GetTabellaByType(GetType(DataTableBase)) returns Nothing, because the comparison uses the
    ''' exact runtime type and the base type never equals it.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        ' A table matches only when its exact runtime type equals objtype; a subclass of objtype
        ' does not match. The first match is returned, and Nothing is returned when no table
        ' matches. The CType throws when objtype does not derive from DataTableBase.
        For Each Tabella As DataTable In MyBase.Tables
            If Tabella.GetType().Equals(objtype) Then
                Return CType(Tabella, DataTableBase)
            End If
        Next
        ' Execution reaches this line whenever the loop finds no match. That includes an empty
        ' Tables collection, as happens after deserializing a schema that had no IVA_018 table.
        Return Nothing
    End Function

    ''' <summary>
    ''' The property returns the field that InitClass or InitVars cached. It does not look the table
    ''' up in Tables, so it stays Nothing until one of them has run, and it keeps pointing at the
    ''' old table object if Tables is changed behind it.
    ''' </summary>
    Public ReadOnly Property _IVA_018() As _IVA_018DataTable
        Get
            ' This returns Nothing when a deserialized schema had no IVA_018 table.
            Return dtIVA_018
        End Get
    End Property

    ''' <summary>
    ''' The override keeps the DataSet return type required by the base method. A caller that wants
    ''' the typed table through _IVA_018 has to cast the result back to dsIVA_018 first.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        ' The CType succeeds because the base Clone creates its copy as an instance of the same
        ' runtime type as Me, not as a plain DataSet.
        Dim cln As dsIVA_018 = CType(MyBase.Clone, dsIVA_018)
        ' MyBase.Clone copies the structure without rows. InitVars points the copy's typed field
        ' at the copy's own table, so _IVA_018 on the clone does not return Nothing.
        cln.InitVars()
        Return cln

    End Function

    ''' <summary>
    ''' The typed table adds named column access and typed row access on top of DataTableBase.
    ''' IEnumerable lets For Each loops run directly over its rows.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_018DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each field holds one column of this table. InitClass fills them when it creates the
        ''' columns, and InitVars fills them by name after a Merge or a Clone. Until one of the two
        ''' has run, every field is Nothing. There are 87 fields, one per column that InitClass
        ''' adds, and each has a read-only property of the same name with Column appended.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcCalcolo As DataColumn
        Private dcGen_Crediti As DataColumn
        Private dcGen_Debiti As DataColumn
        Private dcGen_Sub As DataColumn
        Private dcFeb_Crediti As DataColumn
        Private dcFeb_Debiti As DataColumn
        Private dcFeb_Sub As DataColumn
        Private dcMar_Crediti As DataColumn
        Private dcMar_Debiti As DataColumn
        Private dcMar_Sub As DataColumn
        Private dcI_Crediti As DataColumn
        Private dcI_Debiti As DataColumn
        Private dcI_Sub As DataColumn
        Private dcI_Liq As DataColumn
        Private dcApr_Crediti As DataColumn
        Private dcApr_Debiti As DataColumn
        Private dcApr_Sub As DataColumn
        Private dcMag_Crediti As DataColumn
        Private dcMag_Debiti As DataColumn
        Private dcMag_Sub As DataColumn
        Private dcGiu_Crediti As DataColumn
        Private dcGiu_Debiti As DataColumn
        Private dcGiu_Sub As DataColumn
        Private dcII_Crediti As DataColumn
        Private dcII_Debiti As DataColumn
        Private dcII_Sub As DataColumn
        Private dcII_Liq As DataColumn
        Private dcLug_Crediti As DataColumn
        Private dcLug_Debiti As DataColumn
        Private dcLug_Sub As DataColumn
        Private dcAgo_Crediti As DataColumn
        Private dcAgo_Debiti As DataColumn
        Private dcAgo_Sub As DataColumn
        Private dcSet_Crediti As DataColumn
        Private dcSet_Debiti As DataColumn
        Private dcSet_Sub As DataColumn
        Private dcIII_Crediti As DataColumn
        Private dcIII_Debiti As DataColumn
        Private dcIII_Sub As DataColumn
        Private dcIII_Liq As DataColumn
        Private dcOtt_Crediti As DataColumn
        Private dcOtt_Debiti As DataColumn
        Private dcOtt_Sub As DataColumn
        Private dcNov_Crediti As DataColumn
        Private dcNov_Debiti As DataColumn
        Private dcNov_Sub As DataColumn
        Private dcDic_Crediti As DataColumn
        Private dcDic_Debiti As DataColumn
        Private dcDic_Sub As DataColumn
        Private dcIV_Crediti As DataColumn
        Private dcIV_Debiti As DataColumn
        Private dcIV_Sub As DataColumn
        Private dcIV_Liq As DataColumn
        Private dcAccDov As DataColumn
        Private dcMetodo As DataColumn
        Private dcGen_Dif As DataColumn
        Private dcFeb_Dif As DataColumn
        Private dcMar_Dif As DataColumn
        Private dcI_Dif As DataColumn
        Private dcApr_Dif As DataColumn
        Private dcMag_Dif As DataColumn
        Private dcGiu_Dif As DataColumn
        Private dcII_Dif As DataColumn
        Private dcLug_Dif As DataColumn
        Private dcAgo_Dif As DataColumn
        Private dcSet_Dif As DataColumn
        Private dcIII_Dif As DataColumn
        Private dcOtt_Dif As DataColumn
        Private dcNov_Dif As DataColumn
        Private dcDic_Dif As DataColumn
        Private dcIV_Dif As DataColumn
        Private dcAcc_Dif As DataColumn
        Private dcOtt_TotDebCred As DataColumn
        Private dcNov_TotDebCred As DataColumn
        Private dcDic_TotDebCred As DataColumn
        Private dcIV_TotDebCred As DataColumn
        Private dcProvenienza As DataColumn
        Private dcVersAccTrasf As DataColumn
        ''' <summary>
        ''' The three Sys_ fields differ from the columns above them. Sys_NumArc is the third
        ''' primary-key column, Sys_Identity is numbered automatically by the table, and Sys_NumDic
        ''' is required but gets no value unless a caller sets it. Each has its own rules in
        ''' InitClass, while the amount and flag columns are plain nullable values.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' The name passed to the base below must stay IVA_018. The dataset's InitVars, its
        ''' deserialization constructor and GetTabellaByType's callers all reach this table by that
        ''' name or by its type, and with another name dtIVA_018 would be Nothing after
        ''' deserialization or cloning. Because the constructor is Friend, code outside the assembly
        ''' gets the table only through the dataset.
        ''' </summary>
        Friend Sub New()
            ' A table built here gets its columns from InitClass. The values assigned after it are
            ' literal and are repeated in the constructor below.
            MyBase.New("IVA_018")
            InitClass()
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Only the name is passed on, and InitClass is not called, so this constructor creates no
        ''' columns. It relies on the dataset's Merge to supply them and on InitVars to bind the
        ''' fields afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' TableName is the only thing read from the argument. Its columns, constraints and
            ' rows stay in the scratch dataset and are never copied here, so the dataset's Merge
            ' is what gives this table its columns and data.
            MyBase.New(table.TableName)
            ' These five assignments repeat the parameterless constructor word for word. A change
            ' to one constructor has to be made in the other, or deserialized tables will differ
            ' from new ones.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Columns(name) returns Nothing for a name that is not present. A renamed or missing
        ''' column therefore leaves its field Nothing here, and the error appears at the first
        ''' property access instead.
        ''' </summary>
        Friend Sub InitVars()

            ' Each lookup finds the exact name first. When there is no exact match, it falls back
            ' to a case-insensitive match, so a schema that spelled a name with different case
            ' still binds. If two columns differ only in case, that fallback throws instead of
            ' guessing. The names here must match the ones InitClass uses, character for character
            ' apart from case.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcCalcolo = MyBase.Columns("Calcolo")
            dcGen_Crediti = MyBase.Columns("Gen_Crediti")
            dcGen_Debiti = MyBase.Columns("Gen_Debiti")
            dcGen_Sub = MyBase.Columns("Gen_Sub")
            dcFeb_Crediti = MyBase.Columns("Feb_Crediti")
            dcFeb_Debiti = MyBase.Columns("Feb_Debiti")
            dcFeb_Sub = MyBase.Columns("Feb_Sub")
            dcMar_Crediti = MyBase.Columns("Mar_Crediti")
            dcMar_Debiti = MyBase.Columns("Mar_Debiti")
            dcMar_Sub = MyBase.Columns("Mar_Sub")
            ' The group blocks bind four columns each, not three: Crediti, Debiti, Sub and Liq. A
            ' schema missing I_Liq would leave only that field Nothing. The other three I_ fields
            ' and every monthly field would still bind.
            dcI_Crediti = MyBase.Columns("I_Crediti")
            dcI_Debiti = MyBase.Columns("I_Debiti")
            dcI_Sub = MyBase.Columns("I_Sub")
            dcI_Liq = MyBase.Columns("I_Liq")
            dcApr_Crediti = MyBase.Columns("Apr_Crediti")
            dcApr_Debiti = MyBase.Columns("Apr_Debiti")
            dcApr_Sub = MyBase.Columns("Apr_Sub")
            dcMag_Crediti = MyBase.Columns("Mag_Crediti")
            dcMag_Debiti = MyBase.Columns("Mag_Debiti")
            dcMag_Sub = MyBase.Columns("Mag_Sub")
            dcGiu_Crediti = MyBase.Columns("Giu_Crediti")
            dcGiu_Debiti = MyBase.Columns("Giu_Debiti")
            dcGiu_Sub = MyBase.Columns("Giu_Sub")
            dcII_Crediti = MyBase.Columns("II_Crediti")
            dcII_Debiti = MyBase.Columns("II_Debiti")
            dcII_Sub = MyBase.Columns("II_Sub")
            dcII_Liq = MyBase.Columns("II_Liq")
            dcLug_Crediti = MyBase.Columns("Lug_Crediti")
            dcLug_Debiti = MyBase.Columns("Lug_Debiti")
            dcLug_Sub = MyBase.Columns("Lug_Sub")
            dcAgo_Crediti = MyBase.Columns("Ago_Crediti")
            dcAgo_Debiti = MyBase.Columns("Ago_Debiti")
            dcAgo_Sub = MyBase.Columns("Ago_Sub")
            dcSet_Crediti = MyBase.Columns("Set_Crediti")
            dcSet_Debiti = MyBase.Columns("Set_Debiti")
            dcSet_Sub = MyBase.Columns("Set_Sub")
            dcIII_Crediti = MyBase.Columns("III_Crediti")
            dcIII_Debiti = MyBase.Columns("III_Debiti")
            dcIII_Sub = MyBase.Columns("III_Sub")
            dcIII_Liq = MyBase.Columns("III_Liq")
            dcOtt_Crediti = MyBase.Columns("Ott_Crediti")
            dcOtt_Debiti = MyBase.Columns("Ott_Debiti")
            dcOtt_Sub = MyBase.Columns("Ott_Sub")
            dcNov_Crediti = MyBase.Columns("Nov_Crediti")
            dcNov_Debiti = MyBase.Columns("Nov_Debiti")
            dcNov_Sub = MyBase.Columns("Nov_Sub")
            dcDic_Crediti = MyBase.Columns("Dic_Crediti")
            dcDic_Debiti = MyBase.Columns("Dic_Debiti")
            dcDic_Sub = MyBase.Columns("Dic_Sub")
            dcIV_Crediti = MyBase.Columns("IV_Crediti")
            dcIV_Debiti = MyBase.Columns("IV_Debiti")
            dcIV_Sub = MyBase.Columns("IV_Sub")
            dcIV_Liq = MyBase.Columns("IV_Liq")
            dcAccDov = MyBase.Columns("AccDov")
            dcMetodo = MyBase.Columns("Metodo")
            dcGen_Dif = MyBase.Columns("Gen_Dif")
            dcFeb_Dif = MyBase.Columns("Feb_Dif")
            dcMar_Dif = MyBase.Columns("Mar_Dif")
            dcI_Dif = MyBase.Columns("I_Dif")
            dcApr_Dif = MyBase.Columns("Apr_Dif")
            dcMag_Dif = MyBase.Columns("Mag_Dif")
            dcGiu_Dif = MyBase.Columns("Giu_Dif")
            dcII_Dif = MyBase.Columns("II_Dif")
            dcLug_Dif = MyBase.Columns("Lug_Dif")
            dcAgo_Dif = MyBase.Columns("Ago_Dif")
            dcSet_Dif = MyBase.Columns("Set_Dif")
            dcIII_Dif = MyBase.Columns("III_Dif")
            dcOtt_Dif = MyBase.Columns("Ott_Dif")
            dcNov_Dif = MyBase.Columns("Nov_Dif")
            dcDic_Dif = MyBase.Columns("Dic_Dif")
            dcIV_Dif = MyBase.Columns("IV_Dif")
            dcAcc_Dif = MyBase.Columns("Acc_Dif")
            dcOtt_TotDebCred = MyBase.Columns("Ott_TotDebCred")
            dcNov_TotDebCred = MyBase.Columns("Nov_TotDebCred")
            dcDic_TotDebCred = MyBase.Columns("Dic_TotDebCred")
            dcIV_TotDebCred = MyBase.Columns("IV_TotDebCred")
            dcProvenienza = MyBase.Columns("Provenienza")
            dcVersAccTrasf = MyBase.Columns("VersAccTrasf")
            ' The Sys_ columns are bound last, in the same order InitClass adds them. The order of
            ' these assignments has no effect, because each one is an independent lookup that does
            ' not depend on the fields bound before it.
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")

        End Sub

        ''' <summary>
        ''' Every column is created with MappingType.Element and a Nothing expression. Each one is
        ''' therefore a stored value, never a computed one, and in XML written from this table it
        ''' appears as a child element rather than an attribute. Each column is assigned to its
        ''' field before it is added, which is why this path needs no InitVars call.
        ''' </summary>
        Private Sub InitClass()

            ' Columns are added in calendar order: three months, then the group that follows them.
            ' Fields are bound by name in InitVars, so the order only matters to code that reads
            ' columns by position or to schema output.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength applies to every string column that sets it. A longer string stored in the
            ' column is rejected with an exception rather than cut down. Here FLAG takes one
            ' character.
            dcFLAG.MaxLength = 1
            ' Columns.Add throws DuplicateNameException when a column of the same name is already
            ' present. InitClass must therefore run only on a table with no columns, as the
            ' parameterless constructor provides. The constructor that takes a DataTable never
            ' calls it.
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, MappingType.Element)
            ' DatVar accepts at most 6 characters and OraVar at most 4.
            dcDatVar.MaxLength = 6
            ' DatVar and OraVar are stored as text rather than DateTime, so the column checks only
            ' their length and not their format. For example, the 7-character "1234567" is too
            ' long for DatVar's limit of 6, while "123456" fits whatever it contains.
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            ' FlagEdit takes one character, like FLAG. An empty string is accepted as well,
            ' because MaxLength limits only the upper length. A row can therefore hold DBNull, ""
            ' or one character here, and these are three different stored values.
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadre, ChiaveCustom and Sys_NumArc together form the primary key declared at
            ' the end of this method. Making them a primary key also makes all three non-nullable,
            ' so a new row needs all three set before Add_IVA_018Row. With EnforceConstraints on,
            ' adding a second row with the same three values throws ConstraintException at once.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is set on ChiavePadre and ChiaveCustom only. Sys_NumArc
            ' is part of the primary key declared below without this marker, so anything that
            ' reads the marker sees two key columns, not three.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            ' ExtendedProperties is keyed by name, so adding "PK" a second time to the same column
            ' object would throw. Each of the two marked key columns receives the marker exactly
            ' once here, and the marker does not change how the column itself validates values.
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, MappingType.Element)
            ' ChiaveCustom allows 7 characters and ChiavePadre 4. Because both are key columns, a
            ' value that is too long fails before any duplicate-key check.
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            ' Calcolo is a plain Int16 column. Unlike Metodo, neither the column nor its row
            ' property restricts the value.
            dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcCalcolo)
            ' Amounts are whole Int64 numbers. A fractional value stored through the untyped row
            ' indexer is converted with Convert's round-half-to-even rule: 12.5 becomes 12 and
            ' 13.5 becomes 14.
            dcGen_Crediti = New DataColumn("Gen_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            ' Counting the blocks: 12 months with three columns each and 4 groups with four
            ' columns each give 52 columns, from Gen_Crediti through IV_Liq. Every Crediti and
            ' Debiti column in that range is Int64, and every Sub and Liq column is a
            ' one-character String.
            MyBase.Columns.Add(dcGen_Crediti)
            dcGen_Debiti = New DataColumn("Gen_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcGen_Debiti)
            dcGen_Sub = New DataColumn("Gen_Sub", GetType(System.String), Nothing, MappingType.Element)
            ' Each Sub column holds at most one character. For Gen_Sub, DBNull, "" and "S" are all
            ' accepted, while "SS" is two characters and is refused.
            dcGen_Sub.MaxLength = 1
            MyBase.Columns.Add(dcGen_Sub)
            dcFeb_Crediti = New DataColumn("Feb_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFeb_Crediti)
            dcFeb_Debiti = New DataColumn("Feb_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcFeb_Debiti)
            dcFeb_Sub = New DataColumn("Feb_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcFeb_Sub.MaxLength = 1
            MyBase.Columns.Add(dcFeb_Sub)
            dcMar_Crediti = New DataColumn("Mar_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcMar_Crediti)
            dcMar_Debiti = New DataColumn("Mar_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcMar_Debiti)
            dcMar_Sub = New DataColumn("Mar_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcMar_Sub.MaxLength = 1
            MyBase.Columns.Add(dcMar_Sub)
            dcI_Crediti = New DataColumn("I_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcI_Crediti)
            dcI_Debiti = New DataColumn("I_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcI_Debiti)
            dcI_Sub = New DataColumn("I_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcI_Sub.MaxLength = 1
            MyBase.Columns.Add(dcI_Sub)
            ' Only the four groups after Mar, Giu, Set and Dic have a Liq column. The monthly
            ' groups have only credits, debits and the Sub flag.
            dcI_Liq = New DataColumn("I_Liq", GetType(System.String), Nothing, MappingType.Element)
            dcI_Liq.MaxLength = 1
            MyBase.Columns.Add(dcI_Liq)
            dcApr_Crediti = New DataColumn("Apr_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcApr_Crediti)
            dcApr_Debiti = New DataColumn("Apr_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcApr_Debiti)
            dcApr_Sub = New DataColumn("Apr_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcApr_Sub.MaxLength = 1
            MyBase.Columns.Add(dcApr_Sub)
            dcMag_Crediti = New DataColumn("Mag_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcMag_Crediti)
            dcMag_Debiti = New DataColumn("Mag_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcMag_Debiti)
            dcMag_Sub = New DataColumn("Mag_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcMag_Sub.MaxLength = 1
            MyBase.Columns.Add(dcMag_Sub)
            dcGiu_Crediti = New DataColumn("Giu_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcGiu_Crediti)
            dcGiu_Debiti = New DataColumn("Giu_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcGiu_Debiti)
            dcGiu_Sub = New DataColumn("Giu_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcGiu_Sub.MaxLength = 1
            MyBase.Columns.Add(dcGiu_Sub)
            dcII_Crediti = New DataColumn("II_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcII_Crediti)
            dcII_Debiti = New DataColumn("II_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcII_Debiti)
            dcII_Sub = New DataColumn("II_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcII_Sub.MaxLength = 1
            MyBase.Columns.Add(dcII_Sub)
            dcII_Liq = New DataColumn("II_Liq", GetType(System.String), Nothing, MappingType.Element)
            dcII_Liq.MaxLength = 1
            MyBase.Columns.Add(dcII_Liq)
            dcLug_Crediti = New DataColumn("Lug_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLug_Crediti)
            dcLug_Debiti = New DataColumn("Lug_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcLug_Debiti)
            dcLug_Sub = New DataColumn("Lug_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcLug_Sub.MaxLength = 1
            MyBase.Columns.Add(dcLug_Sub)
            dcAgo_Crediti = New DataColumn("Ago_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAgo_Crediti)
            dcAgo_Debiti = New DataColumn("Ago_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAgo_Debiti)
            dcAgo_Sub = New DataColumn("Ago_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcAgo_Sub.MaxLength = 1
            MyBase.Columns.Add(dcAgo_Sub)
            dcSet_Crediti = New DataColumn("Set_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcSet_Crediti)
            dcSet_Debiti = New DataColumn("Set_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcSet_Debiti)
            dcSet_Sub = New DataColumn("Set_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcSet_Sub.MaxLength = 1
            MyBase.Columns.Add(dcSet_Sub)
            dcIII_Crediti = New DataColumn("III_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIII_Crediti)
            dcIII_Debiti = New DataColumn("III_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIII_Debiti)
            dcIII_Sub = New DataColumn("III_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcIII_Sub.MaxLength = 1
            MyBase.Columns.Add(dcIII_Sub)
            dcIII_Liq = New DataColumn("III_Liq", GetType(System.String), Nothing, MappingType.Element)
            dcIII_Liq.MaxLength = 1
            MyBase.Columns.Add(dcIII_Liq)
            ' The months of the last quarter, Ott, Nov and Dic, are the only months that also get
            ' a Decimal TotDebCred column further down. Their Crediti and Debiti columns here are
            ' still Int64, like the other months.
            dcOtt_Crediti = New DataColumn("Ott_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcOtt_Crediti)
            dcOtt_Debiti = New DataColumn("Ott_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcOtt_Debiti)
            dcOtt_Sub = New DataColumn("Ott_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcOtt_Sub.MaxLength = 1
            MyBase.Columns.Add(dcOtt_Sub)
            dcNov_Crediti = New DataColumn("Nov_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNov_Crediti)
            dcNov_Debiti = New DataColumn("Nov_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNov_Debiti)
            dcNov_Sub = New DataColumn("Nov_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcNov_Sub.MaxLength = 1
            MyBase.Columns.Add(dcNov_Sub)
            dcDic_Crediti = New DataColumn("Dic_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDic_Crediti)
            dcDic_Debiti = New DataColumn("Dic_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDic_Debiti)
            dcDic_Sub = New DataColumn("Dic_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcDic_Sub.MaxLength = 1
            MyBase.Columns.Add(dcDic_Sub)
            dcIV_Crediti = New DataColumn("IV_Crediti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIV_Crediti)
            dcIV_Debiti = New DataColumn("IV_Debiti", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIV_Debiti)
            dcIV_Sub = New DataColumn("IV_Sub", GetType(System.String), Nothing, MappingType.Element)
            dcIV_Sub.MaxLength = 1
            MyBase.Columns.Add(dcIV_Sub)
            dcIV_Liq = New DataColumn("IV_Liq", GetType(System.String), Nothing, MappingType.Element)
            dcIV_Liq.MaxLength = 1
            ' With IV_Liq added the table has 59 columns: 7 before the monthly layout and 52 in
            ' it. By position, counting from zero, these are 0 to 58, so AccDov lands at position
            ' 59.
            MyBase.Columns.Add(dcIV_Liq)
            ' AccDov is an Int64 amount like the monthly ones, and it has no Sub or Liq companion.
            ' Its Dif flag is Acc_Dif, further down.
            dcAccDov = New DataColumn("AccDov", GetType(System.Int64), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcAccDov)
            ' The column itself accepts any Int16. The 0 to 4 restriction exists only in the
            ' Metodo row setter.
            dcMetodo = New DataColumn("Metodo", GetType(System.Int16), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcMetodo)
            ' There is one single-character Dif flag for each month, one for each of the four
            ' groups and one for the advance (Acc_Dif), which makes 17 in all.
            dcGen_Dif = New DataColumn("Gen_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcGen_Dif.MaxLength = 1
            ' Gen_Dif is added after Metodo rather than next to Gen_Crediti. Code that reads
            ' columns by position therefore finds the 17 Dif flags as one block at positions 61 to
            ' 77, not spread among the monthly columns.
            MyBase.Columns.Add(dcGen_Dif)
            dcFeb_Dif = New DataColumn("Feb_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcFeb_Dif.MaxLength = 1
            MyBase.Columns.Add(dcFeb_Dif)
            dcMar_Dif = New DataColumn("Mar_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcMar_Dif.MaxLength = 1
            MyBase.Columns.Add(dcMar_Dif)
            dcI_Dif = New DataColumn("I_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcI_Dif.MaxLength = 1
            MyBase.Columns.Add(dcI_Dif)
            dcApr_Dif = New DataColumn("Apr_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcApr_Dif.MaxLength = 1
            MyBase.Columns.Add(dcApr_Dif)
            dcMag_Dif = New DataColumn("Mag_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcMag_Dif.MaxLength = 1
            MyBase.Columns.Add(dcMag_Dif)
            dcGiu_Dif = New DataColumn("Giu_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcGiu_Dif.MaxLength = 1
            MyBase.Columns.Add(dcGiu_Dif)
            dcII_Dif = New DataColumn("II_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcII_Dif.MaxLength = 1
            MyBase.Columns.Add(dcII_Dif)
            dcLug_Dif = New DataColumn("Lug_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcLug_Dif.MaxLength = 1
            MyBase.Columns.Add(dcLug_Dif)
            dcAgo_Dif = New DataColumn("Ago_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcAgo_Dif.MaxLength = 1
            MyBase.Columns.Add(dcAgo_Dif)
            dcSet_Dif = New DataColumn("Set_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcSet_Dif.MaxLength = 1
            MyBase.Columns.Add(dcSet_Dif)
            dcIII_Dif = New DataColumn("III_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcIII_Dif.MaxLength = 1
            MyBase.Columns.Add(dcIII_Dif)
            dcOtt_Dif = New DataColumn("Ott_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcOtt_Dif.MaxLength = 1
            MyBase.Columns.Add(dcOtt_Dif)
            dcNov_Dif = New DataColumn("Nov_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcNov_Dif.MaxLength = 1
            MyBase.Columns.Add(dcNov_Dif)
            dcDic_Dif = New DataColumn("Dic_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcDic_Dif.MaxLength = 1
            MyBase.Columns.Add(dcDic_Dif)
            dcIV_Dif = New DataColumn("IV_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcIV_Dif.MaxLength = 1
            MyBase.Columns.Add(dcIV_Dif)
            dcAcc_Dif = New DataColumn("Acc_Dif", GetType(System.String), Nothing, MappingType.Element)
            dcAcc_Dif.MaxLength = 1
            MyBase.Columns.Add(dcAcc_Dif)
            ' The TotDebCred columns are Decimal, unlike the Int64 monthly amounts, and exist only
            ' for Ott, Nov, Dic and IV. They are read through GetFieldDec rather than
            ' GetFieldlong.
            dcOtt_TotDebCred = New DataColumn("Ott_TotDebCred", GetType(System.Decimal), Nothing, MappingType.Element)
            ' Decimal keeps fractional digits, so a value such as 1234.56 is stored as given,
            ' while the Int64 amount columns hold only whole numbers. The four TotDebCred columns
            ' take positions 78 to 81.
            MyBase.Columns.Add(dcOtt_TotDebCred)
            dcNov_TotDebCred = New DataColumn("Nov_TotDebCred", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcNov_TotDebCred)
            dcDic_TotDebCred = New DataColumn("Dic_TotDebCred", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcDic_TotDebCred)
            dcIV_TotDebCred = New DataColumn("IV_TotDebCred", GetType(System.Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(dcIV_TotDebCred)
            dcProvenienza = New DataColumn("Provenienza", GetType(System.String), Nothing, MappingType.Element)
            dcProvenienza.MaxLength = 1
            ' No column in this table sets a DefaultValue, so every nullable column, Provenienza
            ' included, starts as DBNull on a row from NewRow. A flag stays DBNull until a caller
            ' assigns it, even after the row is added.
            MyBase.Columns.Add(dcProvenienza)
            dcVersAccTrasf = New DataColumn("VersAccTrasf", GetType(System.String), Nothing, MappingType.Element)
            dcVersAccTrasf.MaxLength = 1
            MyBase.Columns.Add(dcVersAccTrasf)
            ' Sys_NumArc allows at most 3 characters and is the third column of the primary key.
            ' Two rows can share ChiavePadre and ChiaveCustom only if their Sys_NumArc differs.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity is filled by the table itself. Each call to NewRow takes the next
            ' number, starting at 1 and rising by 1. A row that is created but never added still
            ' uses up its number, so the values in the table can have gaps. The numbers exist only
            ' in this in-memory table.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' AllowDBNull False matters little for rows from NewRow, which always arrive with a
            ' generated number. It applies only when DBNull itself is written into Sys_Identity or
            ' arrives through a merge or a fill.
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic is non-nullable and gets no default value. A row created by
            ' New_IVA_018Row therefore starts with DBNull here, and adding it without first
            ' assigning Sys_NumDic throws NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            ' Sys_NumDic is the 87th and last column, at position 86. That matches the 87 fields
            ' declared above and the 87 lookups in InitVars. A column added here needs a field, a
            ' lookup in InitVars and a property to keep the three in step.
            MyBase.Columns.Add(dcSys_NumDic)

            'Crea le costrains unique
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_018",
                                                         New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))

        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field unchanged. It is Nothing until InitClass
        ''' or InitVars has run, and if a column is later removed from Columns the property keeps
        ''' returning the removed object. The row properties depend on these getters for every read
        ''' and write.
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

        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        Public ReadOnly Property Gen_CreditiColumn() As DataColumn
            Get
                Return dcGen_Crediti
            End Get
        End Property

        Public ReadOnly Property Gen_DebitiColumn() As DataColumn
            Get
                Return dcGen_Debiti
            End Get
        End Property

        Public ReadOnly Property Gen_SubColumn() As DataColumn
            Get
                Return dcGen_Sub
            End Get
        End Property

        Public ReadOnly Property Feb_CreditiColumn() As DataColumn
            Get
                Return dcFeb_Crediti
            End Get
        End Property

        Public ReadOnly Property Feb_DebitiColumn() As DataColumn
            Get
                Return dcFeb_Debiti
            End Get
        End Property

        Public ReadOnly Property Feb_SubColumn() As DataColumn
            Get
                Return dcFeb_Sub
            End Get
        End Property

        Public ReadOnly Property Mar_CreditiColumn() As DataColumn
            Get
                Return dcMar_Crediti
            End Get
        End Property

        Public ReadOnly Property Mar_DebitiColumn() As DataColumn
            Get
                Return dcMar_Debiti
            End Get
        End Property

        Public ReadOnly Property Mar_SubColumn() As DataColumn
            Get
                Return dcMar_Sub
            End Get
        End Property

        Public ReadOnly Property I_CreditiColumn() As DataColumn
            Get
                Return dcI_Crediti
            End Get
        End Property

        Public ReadOnly Property I_DebitiColumn() As DataColumn
            Get
                Return dcI_Debiti
            End Get
        End Property

        Public ReadOnly Property I_SubColumn() As DataColumn
            Get
                Return dcI_Sub
            End Get
        End Property

        Public ReadOnly Property I_LiqColumn() As DataColumn
            Get
                Return dcI_Liq
            End Get
        End Property

        Public ReadOnly Property Apr_CreditiColumn() As DataColumn
            Get
                Return dcApr_Crediti
            End Get
        End Property

        Public ReadOnly Property Apr_DebitiColumn() As DataColumn
            Get
                Return dcApr_Debiti
            End Get
        End Property

        Public ReadOnly Property Apr_SubColumn() As DataColumn
            Get
                Return dcApr_Sub
            End Get
        End Property

        Public ReadOnly Property Mag_CreditiColumn() As DataColumn
            Get
                Return dcMag_Crediti
            End Get
        End Property

        Public ReadOnly Property Mag_DebitiColumn() As DataColumn
            Get
                Return dcMag_Debiti
            End Get
        End Property

        Public ReadOnly Property Mag_SubColumn() As DataColumn
            Get
                Return dcMag_Sub
            End Get
        End Property

        Public ReadOnly Property Giu_CreditiColumn() As DataColumn
            Get
                Return dcGiu_Crediti
            End Get
        End Property

        Public ReadOnly Property Giu_DebitiColumn() As DataColumn
            Get
                Return dcGiu_Debiti
            End Get
        End Property

        Public ReadOnly Property Giu_SubColumn() As DataColumn
            Get
                Return dcGiu_Sub
            End Get
        End Property

        Public ReadOnly Property II_CreditiColumn() As DataColumn
            Get
                Return dcII_Crediti
            End Get
        End Property

        Public ReadOnly Property II_DebitiColumn() As DataColumn
            Get
                Return dcII_Debiti
            End Get
        End Property

        Public ReadOnly Property II_SubColumn() As DataColumn
            Get
                Return dcII_Sub
            End Get
        End Property

        Public ReadOnly Property II_LiqColumn() As DataColumn
            Get
                Return dcII_Liq
            End Get
        End Property

        Public ReadOnly Property Lug_CreditiColumn() As DataColumn
            Get
                Return dcLug_Crediti
            End Get
        End Property

        Public ReadOnly Property Lug_DebitiColumn() As DataColumn
            Get
                Return dcLug_Debiti
            End Get
        End Property

        Public ReadOnly Property Lug_SubColumn() As DataColumn
            Get
                Return dcLug_Sub
            End Get
        End Property

        Public ReadOnly Property Ago_CreditiColumn() As DataColumn
            Get
                Return dcAgo_Crediti
            End Get
        End Property

        Public ReadOnly Property Ago_DebitiColumn() As DataColumn
            Get
                Return dcAgo_Debiti
            End Get
        End Property

        Public ReadOnly Property Ago_SubColumn() As DataColumn
            Get
                Return dcAgo_Sub
            End Get
        End Property

        Public ReadOnly Property Set_CreditiColumn() As DataColumn
            Get
                Return dcSet_Crediti
            End Get
        End Property

        Public ReadOnly Property Set_DebitiColumn() As DataColumn
            Get
                Return dcSet_Debiti
            End Get
        End Property

        Public ReadOnly Property Set_SubColumn() As DataColumn
            Get
                Return dcSet_Sub
            End Get
        End Property

        Public ReadOnly Property III_CreditiColumn() As DataColumn
            Get
                Return dcIII_Crediti
            End Get
        End Property

        Public ReadOnly Property III_DebitiColumn() As DataColumn
            Get
                Return dcIII_Debiti
            End Get
        End Property

        Public ReadOnly Property III_SubColumn() As DataColumn
            Get
                Return dcIII_Sub
            End Get
        End Property

        Public ReadOnly Property III_LiqColumn() As DataColumn
            Get
                Return dcIII_Liq
            End Get
        End Property

        Public ReadOnly Property Ott_CreditiColumn() As DataColumn
            Get
                Return dcOtt_Crediti
            End Get
        End Property

        Public ReadOnly Property Ott_DebitiColumn() As DataColumn
            Get
                Return dcOtt_Debiti
            End Get
        End Property

        Public ReadOnly Property Ott_SubColumn() As DataColumn
            Get
                Return dcOtt_Sub
            End Get
        End Property

        Public ReadOnly Property Nov_CreditiColumn() As DataColumn
            Get
                Return dcNov_Crediti
            End Get
        End Property

        Public ReadOnly Property Nov_DebitiColumn() As DataColumn
            Get
                Return dcNov_Debiti
            End Get
        End Property

        Public ReadOnly Property Nov_SubColumn() As DataColumn
            Get
                Return dcNov_Sub
            End Get
        End Property

        Public ReadOnly Property Dic_CreditiColumn() As DataColumn
            Get
                Return dcDic_Crediti
            End Get
        End Property

        Public ReadOnly Property Dic_DebitiColumn() As DataColumn
            Get
                Return dcDic_Debiti
            End Get
        End Property

        Public ReadOnly Property Dic_SubColumn() As DataColumn
            Get
                Return dcDic_Sub
            End Get
        End Property

        Public ReadOnly Property IV_CreditiColumn() As DataColumn
            Get
                Return dcIV_Crediti
            End Get
        End Property

        Public ReadOnly Property IV_DebitiColumn() As DataColumn
            Get
                Return dcIV_Debiti
            End Get
        End Property

        Public ReadOnly Property IV_SubColumn() As DataColumn
            Get
                Return dcIV_Sub
            End Get
        End Property

        Public ReadOnly Property IV_LiqColumn() As DataColumn
            Get
                Return dcIV_Liq
            End Get
        End Property

        Public ReadOnly Property AccDovColumn() As DataColumn
            Get
                Return dcAccDov
            End Get
        End Property

        Public ReadOnly Property MetodoColumn() As DataColumn
            Get
                Return dcMetodo
            End Get
        End Property

        Public ReadOnly Property Gen_DifColumn() As DataColumn
            Get
                Return dcGen_Dif
            End Get
        End Property

        Public ReadOnly Property Feb_DifColumn() As DataColumn
            Get
                Return dcFeb_Dif
            End Get
        End Property

        Public ReadOnly Property Mar_DifColumn() As DataColumn
            Get
                Return dcMar_Dif
            End Get
        End Property

        Public ReadOnly Property I_DifColumn() As DataColumn
            Get
                Return dcI_Dif
            End Get
        End Property

        Public ReadOnly Property Apr_DifColumn() As DataColumn
            Get
                Return dcApr_Dif
            End Get
        End Property

        Public ReadOnly Property Mag_DifColumn() As DataColumn
            Get
                Return dcMag_Dif
            End Get
        End Property

        Public ReadOnly Property Giu_DifColumn() As DataColumn
            Get
                Return dcGiu_Dif
            End Get
        End Property

        Public ReadOnly Property II_DifColumn() As DataColumn
            Get
                Return dcII_Dif
            End Get
        End Property

        Public ReadOnly Property Lug_DifColumn() As DataColumn
            Get
                Return dcLug_Dif
            End Get
        End Property

        Public ReadOnly Property Ago_DifColumn() As DataColumn
            Get
                Return dcAgo_Dif
            End Get
        End Property

        Public ReadOnly Property Set_DifColumn() As DataColumn
            Get
                Return dcSet_Dif
            End Get
        End Property

        Public ReadOnly Property III_DifColumn() As DataColumn
            Get
                Return dcIII_Dif
            End Get
        End Property

        Public ReadOnly Property Ott_DifColumn() As DataColumn
            Get
                Return dcOtt_Dif
            End Get
        End Property

        Public ReadOnly Property Nov_DifColumn() As DataColumn
            Get
                Return dcNov_Dif
            End Get
        End Property

        Public ReadOnly Property Dic_DifColumn() As DataColumn
            Get
                Return dcDic_Dif
            End Get
        End Property

        Public ReadOnly Property IV_DifColumn() As DataColumn
            Get
                Return dcIV_Dif
            End Get
        End Property

        Public ReadOnly Property Acc_DifColumn() As DataColumn
            Get
                Return dcAcc_Dif
            End Get
        End Property

        Public ReadOnly Property Ott_TotDebCredColumn() As DataColumn
            Get
                Return dcOtt_TotDebCred
            End Get
        End Property

        Public ReadOnly Property Nov_TotDebCredColumn() As DataColumn
            Get
                Return dcNov_TotDebCred
            End Get
        End Property

        Public ReadOnly Property Dic_TotDebCredColumn() As DataColumn
            Get
                Return dcDic_TotDebCred
            End Get
        End Property

        Public ReadOnly Property IV_TotDebCredColumn() As DataColumn
            Get
                Return dcIV_TotDebCred
            End Get
        End Property

        Public ReadOnly Property ProvenienzaColumn() As DataColumn
            Get
                Return dcProvenienza
            End Get
        End Property

        Public ReadOnly Property VersAccTrasfColumn() As DataColumn
            Get
                Return dcVersAccTrasf
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' The object returned here is the one InitClass configured with seed 1 and step 1. Callers
        ''' can read AutoIncrementSeed and AutoIncrementStep from it to see how the next
        ''' Sys_Identity number is produced.
        ''' </summary>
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

        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not yet been accepted. Count
                ' and the indexer below can reach such rows, and reading a current value from one
                ' throws DeletedRowInaccessibleException.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_018Row
            Get
                ' The valid index range is 0 to Count - 1. An index outside it throws from the row
                ' collection. The cast cannot fail for rows this table built, because
                ' NewRowFromBuilder always creates _IVA_018Row.
                Return CType(Me.Rows(index), _IVA_018Row)
            End Get
        End Property

        ''' <summary>
        ''' Cloning a table that holds rows gives an empty copy with the same columns and
        ''' constraints. The typed fields of the copy are rebound by the InitVars call below, not
        ''' carried over from this instance.
        ''' </summary>
        Public Overrides Function Clone() As DataTable

            ' The cast relies on the base Clone creating an instance of this same class rather
            ' than a plain DataTable.
            Dim cln As _IVA_018DataTable = CType(MyBase.Clone, _IVA_018DataTable)
            ' InitVars rebinds every column field to the clone's own Columns collection. Without
            ' it, the row properties of rows in the clone would find no columns.
            cln.InitVars()
            Return cln

        End Function

        ''' <summary>
        ''' The returned row is not counted by Count or reachable through Item until Add_IVA_018Row
        ''' is called. Until then its properties can be set in any order, and the key and non-null
        ''' rules are checked only when it is added. A row that is never added is simply discarded,
        ''' apart from the Sys_Identity number it used up.
        ''' </summary>
        Public Function New_IVA_018Row() As _IVA_018Row

            ' NewRow returns a detached row that is not yet in Rows. It already holds a fresh
            ' Sys_Identity number, and DBNull in every column without a default. The CType
            ' succeeds only because NewRowFromBuilder below builds _IVA_018Row.
            Return CType(Me.NewRow, _IVA_018Row)

        End Function

        ''' <summary>
        ''' The row has to belong to this table's Rows collection. Passing a row from another table,
        ''' or one that was created but never added, throws from Rows.Remove.
        ''' </summary>
        Public Sub Remove_IVA_018Row(ByVal row As _IVA_018Row)

            ' Rows.Remove takes the row out of the collection without leaving it in the Deleted
            ' state. Change tracking therefore keeps no deletion for that row, and GetChanges will
            ' not report it.
            Me.Rows.Remove(row)

        End Sub

        ''' <summary>
        ''' After a successful Add the row's RowState is Added and Count grows by one. If the Add
        ''' throws, the row stays detached and Count is unchanged, so a caller can correct the key
        ''' or Sys_NumDic and try again with the same row.
        ''' </summary>
        Public Sub Add_IVA_018Row(ByVal row As _IVA_018Row)

            ' Adding the row applies the non-null rules on Sys_Identity, Sys_NumDic and the three
            ' key columns, and the unique key with constraints enforced. A row created by another
            ' table's NewRow throws, because a row can only be added to the table that built it.
            Me.Rows.Add(row)

        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator

            ' The enumerator walks Rows, so it yields every row, Deleted ones included. The items
            ' are typed as Object and need a cast to _IVA_018Row.
            Return Me.Rows.GetEnumerator()

        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' This override is what makes every NewRow, fill and merge on this table produce
            ' _IVA_018Row instances. Without it, the casts in Item and New_IVA_018Row would fail.
            Return New _IVA_018Row(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            ' GetRowType must name the same class that NewRowFromBuilder creates. The base uses it
            ' when it needs arrays of this table's rows.
            Return GetType(_IVA_018Row)
        End Function

        ''' <summary>
        ''' The key columns are Strings, so matching compares text, not numbers. For example, a row
        ''' stored with ChiavePadre "A1", ChiaveCustom "X7" and Sys_NumArc "001" is found by
        ''' FindByKey("A1", "X7", "001"), while FindByKey("A1", "X7", "1") returns Nothing.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_018Row
            ' Rows.Find needs a primary key, and it works here only because the unique constraint
            ' in InitClass was created with the primary-key flag. The three values must be passed
            ' in the constraint's column order: ChiavePadre, ChiaveCustom, Sys_NumArc. A call with
            ' no matching row returns Nothing rather than throwing. String matching follows the
            ' table's CaseSensitive setting, which this file never sets.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_018Row)
        End Function

    End Class

    ''' <summary>
    ''' A typed row exposes one property per column. It reads values through GetFieldString,
    ''' GetFieldShort, GetFieldlong, GetFieldDec and GetFieldInt, and writes them through SetField.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_018Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        ''' <summary>
        ''' Every property reaches its column through this reference. It is set once in the
        ''' constructor and never reassigned, so a row always uses the column fields of the table
        ''' that created it. If that table's fields are not bound, every property of every one of
        ''' its rows fails the same way.
        ''' </summary>
        Private dtIVA_018 As _IVA_018DataTable

        ''' <summary>
        ''' Rows are never created directly. The constructor is Friend and needs a DataRowBuilder,
        ''' which only the table's own row creation supplies, through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The base constructor attaches the row to the builder's table. Only after that call
            ' can Me.Table be read in the line below.
            MyBase.New(rb)
            ' The row keeps a reference to its typed table so that each property can reach its
            ' column through a field. The cast holds for every row created by NewRowFromBuilder.
            dtIVA_018 = CType(Me.Table, _IVA_018DataTable)
        End Sub

        ''' <summary>
        ''' The getter hands the raw cell value and the column name to GetFieldString. Which String
        ''' comes back when the cell holds DBNull is decided there, not in this property. Every
        ''' String property in this class follows the same shape.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Every property resolves its column through the cached table's fields. If
                ' InitVars has not bound them, the field is Nothing and the indexer throws instead
                ' of returning an empty value.
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.FLAGColumn), dtIVA_018.FLAGColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                ' The setter first reads the current cell through MyBase.Item, then passes that
                ' value, the new value and the column name to SetField. SetField receives no
                ' column object. On a row marked Deleted that first read throws, so nothing
                ' reaches SetField.
                Me.SetField(MyBase.Item(dtIVA_018.FLAGColumn), Value, dtIVA_018.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The limit of 6 characters for DatVar, and of 4 for OraVar, comes from the column's
        ''' MaxLength. These properties add no check of their own, so every String setter here
        ''' leaves length rules to the column.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.DatVarColumn), dtIVA_018.DatVarColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.DatVarColumn), Value, dtIVA_018.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.OraVarColumn), dtIVA_018.OraVarColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.OraVarColumn), Value, dtIVA_018.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.FlagEditColumn), dtIVA_018.FlagEditColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.FlagEditColumn), Value, dtIVA_018.FlagEditColumn.ColumnName)
            End Set
        End Property

        Public Property ChiavePadre() As String
            Get
                ' Assigning a key column on a row that is already in the table rechecks the
                ' primary key at once. Changing ChiavePadre to a value that duplicates another row
                ' throws there.
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.ChiavePadreColumn), dtIVA_018.ChiavePadreColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.ChiavePadreColumn), Value, dtIVA_018.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiaveCustom is the middle column of the key that FindByKey searches, between
        ''' ChiavePadre and Sys_NumArc. An existing row can therefore be located by passing exactly
        ''' this value in the second position.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.ChiaveCustomColumn), dtIVA_018.ChiaveCustomColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.ChiaveCustomColumn), Value, dtIVA_018.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo() As Short
            Get
                ' Any Short is stored here. There is no check against an allowed list as there is
                ' for Metodo.
                Dim ret As Short = Me.GetFieldShort(MyBase.Item(dtIVA_018.CalcoloColumn), dtIVA_018.CalcoloColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As Short)
                Me.SetField(MyBase.Item(dtIVA_018.CalcoloColumn), Value, dtIVA_018.CalcoloColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Every Long property pairs GetFieldlong with SetField on the same column. Gen_Crediti
        ''' shows the pattern, and the other 32 Int64 columns repeat it unchanged, each with a
        ''' parameterless read-write property and a ReadOnly overload that takes bolNegative.
        ''' </summary>
        Public Property Gen_Crediti() As Long
            Get
                ' The parameterless getter is the same as the overload below called with False.
                ' Both read the same column and differ only in the flag passed to GetFieldlong.
                ' The same pair exists for every Long and Decimal column.
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Gen_CreditiColumn), dtIVA_018.Gen_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                ' A Long assigned here goes into an Int64 column, so nothing is narrowed or
                ' rounded on this path. The rounding rule noted in InitClass applies only to
                ' fractional values stored through the untyped indexer.
                Me.SetField(MyBase.Item(dtIVA_018.Gen_CreditiColumn), Value, dtIVA_018.Gen_CreditiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so assignment has to go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Gen_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative is passed on unchanged, and this overload adds no logic of its own.
                ' Any difference between Gen_Crediti and Gen_Crediti(True) for the same row
                ' therefore comes from GetFieldlong alone.
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Gen_CreditiColumn), dtIVA_018.Gen_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Gen_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Gen_DebitiColumn), dtIVA_018.Gen_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Gen_DebitiColumn), Value, dtIVA_018.Gen_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Gen_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Gen_DebitiColumn), dtIVA_018.Gen_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Gen_Sub has the same String pair as the other 15 Sub properties, 12 for the months and 4
        ''' for the groups. The one-character limit comes from the column, not from this property.
        ''' </summary>
        Public Property Gen_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Gen_SubColumn), dtIVA_018.Gen_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Gen_SubColumn), Value, dtIVA_018.Gen_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Feb_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Feb_CreditiColumn), dtIVA_018.Feb_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Feb_CreditiColumn), Value, dtIVA_018.Feb_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Feb_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Feb_CreditiColumn), dtIVA_018.Feb_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Feb_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Feb_DebitiColumn), dtIVA_018.Feb_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Feb_DebitiColumn), Value, dtIVA_018.Feb_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Feb_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Feb_DebitiColumn), dtIVA_018.Feb_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Feb_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Feb_SubColumn), dtIVA_018.Feb_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Feb_SubColumn), Value, dtIVA_018.Feb_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Mar_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mar_CreditiColumn), dtIVA_018.Mar_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Mar_CreditiColumn), Value, dtIVA_018.Mar_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Mar_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mar_CreditiColumn), dtIVA_018.Mar_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Mar_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mar_DebitiColumn), dtIVA_018.Mar_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Mar_DebitiColumn), Value, dtIVA_018.Mar_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Mar_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mar_DebitiColumn), dtIVA_018.Mar_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Mar_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Mar_SubColumn), dtIVA_018.Mar_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Mar_SubColumn), Value, dtIVA_018.Mar_SubColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The group properties I_ through IV_ have the same Long pair as the months. Nothing in
        ''' this class adds months into a group, so I_Crediti is stored on its own and can differ
        ''' from the sum of Gen_, Feb_ and Mar_Crediti.
        ''' </summary>
        Public Property I_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.I_CreditiColumn), dtIVA_018.I_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.I_CreditiColumn), Value, dtIVA_018.I_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.I_CreditiColumn), dtIVA_018.I_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property I_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.I_DebitiColumn), dtIVA_018.I_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.I_DebitiColumn), Value, dtIVA_018.I_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property I_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.I_DebitiColumn), dtIVA_018.I_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property I_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.I_SubColumn), dtIVA_018.I_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.I_SubColumn), Value, dtIVA_018.I_SubColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the four group blocks have a Liq property. The months expose no Liq member at all,
        ''' so code that loops over periods has to treat groups and months differently here.
        ''' </summary>
        Public Property I_Liq() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.I_LiqColumn), dtIVA_018.I_LiqColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.I_LiqColumn), Value, dtIVA_018.I_LiqColumn.ColumnName)
            End Set
        End Property

        Public Property Apr_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Apr_CreditiColumn), dtIVA_018.Apr_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Apr_CreditiColumn), Value, dtIVA_018.Apr_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Apr_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Apr_CreditiColumn), dtIVA_018.Apr_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Apr_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Apr_DebitiColumn), dtIVA_018.Apr_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Apr_DebitiColumn), Value, dtIVA_018.Apr_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Apr_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Apr_DebitiColumn), dtIVA_018.Apr_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Apr_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Apr_SubColumn), dtIVA_018.Apr_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Apr_SubColumn), Value, dtIVA_018.Apr_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Mag_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mag_CreditiColumn), dtIVA_018.Mag_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Mag_CreditiColumn), Value, dtIVA_018.Mag_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Mag_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mag_CreditiColumn), dtIVA_018.Mag_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Mag_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mag_DebitiColumn), dtIVA_018.Mag_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Mag_DebitiColumn), Value, dtIVA_018.Mag_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Mag_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Mag_DebitiColumn), dtIVA_018.Mag_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Mag_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Mag_SubColumn), dtIVA_018.Mag_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Mag_SubColumn), Value, dtIVA_018.Mag_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Giu_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Giu_CreditiColumn), dtIVA_018.Giu_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Giu_CreditiColumn), Value, dtIVA_018.Giu_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Giu_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Giu_CreditiColumn), dtIVA_018.Giu_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Giu_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Giu_DebitiColumn), dtIVA_018.Giu_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Giu_DebitiColumn), Value, dtIVA_018.Giu_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Giu_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Giu_DebitiColumn), dtIVA_018.Giu_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Giu_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Giu_SubColumn), dtIVA_018.Giu_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Giu_SubColumn), Value, dtIVA_018.Giu_SubColumn.ColumnName)
            End Set
        End Property

        Public Property II_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.II_CreditiColumn), dtIVA_018.II_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.II_CreditiColumn), Value, dtIVA_018.II_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property II_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.II_CreditiColumn), dtIVA_018.II_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property II_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.II_DebitiColumn), dtIVA_018.II_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.II_DebitiColumn), Value, dtIVA_018.II_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property II_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.II_DebitiColumn), dtIVA_018.II_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property II_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.II_SubColumn), dtIVA_018.II_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.II_SubColumn), Value, dtIVA_018.II_SubColumn.ColumnName)
            End Set
        End Property

        Public Property II_Liq() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.II_LiqColumn), dtIVA_018.II_LiqColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.II_LiqColumn), Value, dtIVA_018.II_LiqColumn.ColumnName)
            End Set
        End Property

        Public Property Lug_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Lug_CreditiColumn), dtIVA_018.Lug_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Lug_CreditiColumn), Value, dtIVA_018.Lug_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Lug_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Lug_CreditiColumn), dtIVA_018.Lug_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Lug_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Lug_DebitiColumn), dtIVA_018.Lug_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Lug_DebitiColumn), Value, dtIVA_018.Lug_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Lug_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Lug_DebitiColumn), dtIVA_018.Lug_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Lug_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Lug_SubColumn), dtIVA_018.Lug_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Lug_SubColumn), Value, dtIVA_018.Lug_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Ago_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ago_CreditiColumn), dtIVA_018.Ago_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Ago_CreditiColumn), Value, dtIVA_018.Ago_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ago_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ago_CreditiColumn), dtIVA_018.Ago_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Ago_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ago_DebitiColumn), dtIVA_018.Ago_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Ago_DebitiColumn), Value, dtIVA_018.Ago_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ago_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ago_DebitiColumn), dtIVA_018.Ago_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Ago_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Ago_SubColumn), dtIVA_018.Ago_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Ago_SubColumn), Value, dtIVA_018.Ago_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Set_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Set_CreditiColumn), dtIVA_018.Set_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Set_CreditiColumn), Value, dtIVA_018.Set_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Set_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Set_CreditiColumn), dtIVA_018.Set_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Set_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Set_DebitiColumn), dtIVA_018.Set_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Set_DebitiColumn), Value, dtIVA_018.Set_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Set_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Set_DebitiColumn), dtIVA_018.Set_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Set_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Set_SubColumn), dtIVA_018.Set_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Set_SubColumn), Value, dtIVA_018.Set_SubColumn.ColumnName)
            End Set
        End Property

        Public Property III_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.III_CreditiColumn), dtIVA_018.III_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.III_CreditiColumn), Value, dtIVA_018.III_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property III_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.III_CreditiColumn), dtIVA_018.III_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property III_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.III_DebitiColumn), dtIVA_018.III_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.III_DebitiColumn), Value, dtIVA_018.III_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property III_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.III_DebitiColumn), dtIVA_018.III_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property III_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.III_SubColumn), dtIVA_018.III_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.III_SubColumn), Value, dtIVA_018.III_SubColumn.ColumnName)
            End Set
        End Property

        Public Property III_Liq() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.III_LiqColumn), dtIVA_018.III_LiqColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.III_LiqColumn), Value, dtIVA_018.III_LiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Ott, Nov and Dic each also have a Decimal TotDebCred property further down. Ott_Crediti
        ''' and Ott_Debiti stay Long, and no code in this class links them to Ott_TotDebCred.
        ''' </summary>
        Public Property Ott_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ott_CreditiColumn), dtIVA_018.Ott_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Ott_CreditiColumn), Value, dtIVA_018.Ott_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ott_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ott_CreditiColumn), dtIVA_018.Ott_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Ott_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ott_DebitiColumn), dtIVA_018.Ott_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Ott_DebitiColumn), Value, dtIVA_018.Ott_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Ott_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Ott_DebitiColumn), dtIVA_018.Ott_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Ott_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Ott_SubColumn), dtIVA_018.Ott_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Ott_SubColumn), Value, dtIVA_018.Ott_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Nov_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Nov_CreditiColumn), dtIVA_018.Nov_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Nov_CreditiColumn), Value, dtIVA_018.Nov_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Nov_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Nov_CreditiColumn), dtIVA_018.Nov_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Nov_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Nov_DebitiColumn), dtIVA_018.Nov_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Nov_DebitiColumn), Value, dtIVA_018.Nov_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Nov_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Nov_DebitiColumn), dtIVA_018.Nov_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Nov_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Nov_SubColumn), dtIVA_018.Nov_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Nov_SubColumn), Value, dtIVA_018.Nov_SubColumn.ColumnName)
            End Set
        End Property

        Public Property Dic_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Dic_CreditiColumn), dtIVA_018.Dic_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Dic_CreditiColumn), Value, dtIVA_018.Dic_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Dic_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Dic_CreditiColumn), dtIVA_018.Dic_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Dic_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Dic_DebitiColumn), dtIVA_018.Dic_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.Dic_DebitiColumn), Value, dtIVA_018.Dic_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Dic_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.Dic_DebitiColumn), dtIVA_018.Dic_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Dic_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Dic_SubColumn), dtIVA_018.Dic_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Dic_SubColumn), Value, dtIVA_018.Dic_SubColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' IV is the only group with a TotDebCred property of its own, IV_TotDebCred. Groups I, II
        ''' and III have Crediti, Debiti, Sub and Liq only.
        ''' </summary>
        Public Property IV_Crediti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.IV_CreditiColumn), dtIVA_018.IV_CreditiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.IV_CreditiColumn), Value, dtIVA_018.IV_CreditiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IV_Crediti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.IV_CreditiColumn), dtIVA_018.IV_CreditiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property IV_Debiti() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.IV_DebitiColumn), dtIVA_018.IV_DebitiColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.IV_DebitiColumn), Value, dtIVA_018.IV_DebitiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IV_Debiti(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.IV_DebitiColumn), dtIVA_018.IV_DebitiColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property IV_Sub() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.IV_SubColumn), dtIVA_018.IV_SubColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.IV_SubColumn), Value, dtIVA_018.IV_SubColumn.ColumnName)
            End Set
        End Property

        Public Property IV_Liq() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.IV_LiqColumn), dtIVA_018.IV_LiqColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.IV_LiqColumn), Value, dtIVA_018.IV_LiqColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AccDov is the last of the 33 Long properties and follows the same pair as the monthly
        ''' amounts. Passing bolNegative through the overload reaches GetFieldlong exactly as the
        ''' monthly overloads do.
        ''' </summary>
        Public Property AccDov() As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.AccDovColumn), dtIVA_018.AccDovColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Long)
                Me.SetField(MyBase.Item(dtIVA_018.AccDovColumn), Value, dtIVA_018.AccDovColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AccDov(ByVal bolNegative As Boolean) As Long
            Get
                Dim ret As Long = Me.GetFieldlong(MyBase.Item(dtIVA_018.AccDovColumn), dtIVA_018.AccDovColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Metodo and Calcolo are both Short and are both read through GetFieldShort, so their
        ''' getters behave alike. The only difference between the two properties is the list check
        ''' in Metodo's setter.
        ''' </summary>
        Public Property Metodo() As Short
            Get
                ' Only the setter checks the 0 to 4 list. Values arriving through Merge,
                ' deserialization, a fill or the untyped row indexer are stored without it, so
                ' this getter can return a number outside that list.
                Dim ret As Short = Me.GetFieldShort(MyBase.Item(dtIVA_018.MetodoColumn), dtIVA_018.MetodoColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As Short)
                ' The allowed list is checked with a substring search, not an exact lookup. For a
                ' Short it still accepts exactly 0, 1, 2, 3 and 4. "3" is found in "0|1|2|3|4".
                ' "12" and "-1" are not, because every entry is separated by a pipe and the text
                ' of a Short never contains one. Adding a value such as 10 means appending "|10".
                ' A single-digit value like 5 must not be added by extending an existing entry,
                ' since "25" would also match once "2|5" appeared.
                Dim bolFind As Boolean = "0|1|2|3|4".Contains(Value.ToString)
                ' A rejected value opens a modal message box and returns normally. No exception
                ' reaches the caller, so code that assigns Metodo and reads it back gets the
                ' previous value with no sign of failure. The message also blocks the calling
                ' thread until someone dismisses it.
                If Not bolFind Then
                    ' The message is built with String.Format and the rejected number is inserted
                    ' into it. An assignment of 7, for example, puts 7 into the text. The Visual
                    ' Basic MsgBox function shows it, and the property then leaves without
                    ' writing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Metodo della tabella IVA_018", Value.ToString))
                    ' Exit Property skips SetField, so the column keeps whatever it held before
                    ' the assignment. On a new row that is the column's initial content, not the
                    ' rejected number.
                    Exit Property
                End If
                ' Only a value that passed the check reaches this call. Metodo is the one setter
                ' in this class that can return without calling SetField, so every other property
                ' writes whatever value it receives.
                Me.SetField(MyBase.Item(dtIVA_018.MetodoColumn), Value, dtIVA_018.MetodoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Gen_Dif's setter passes only its own column's current value and name to SetField.
        ''' Nothing in this class ties a Dif flag to the amounts of its month, group or advance.
        ''' </summary>
        Public Property Gen_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Gen_DifColumn), dtIVA_018.Gen_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Gen_DifColumn), Value, dtIVA_018.Gen_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Feb_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Feb_DifColumn), dtIVA_018.Feb_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Feb_DifColumn), Value, dtIVA_018.Feb_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Mar_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Mar_DifColumn), dtIVA_018.Mar_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Mar_DifColumn), Value, dtIVA_018.Mar_DifColumn.ColumnName)
            End Set
        End Property

        Public Property I_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.I_DifColumn), dtIVA_018.I_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.I_DifColumn), Value, dtIVA_018.I_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Apr_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Apr_DifColumn), dtIVA_018.Apr_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Apr_DifColumn), Value, dtIVA_018.Apr_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Mag_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Mag_DifColumn), dtIVA_018.Mag_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Mag_DifColumn), Value, dtIVA_018.Mag_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Giu_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Giu_DifColumn), dtIVA_018.Giu_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Giu_DifColumn), Value, dtIVA_018.Giu_DifColumn.ColumnName)
            End Set
        End Property

        Public Property II_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.II_DifColumn), dtIVA_018.II_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.II_DifColumn), Value, dtIVA_018.II_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Lug_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Lug_DifColumn), dtIVA_018.Lug_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Lug_DifColumn), Value, dtIVA_018.Lug_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Ago_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Ago_DifColumn), dtIVA_018.Ago_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Ago_DifColumn), Value, dtIVA_018.Ago_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Set_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Set_DifColumn), dtIVA_018.Set_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Set_DifColumn), Value, dtIVA_018.Set_DifColumn.ColumnName)
            End Set
        End Property

        Public Property III_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.III_DifColumn), dtIVA_018.III_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.III_DifColumn), Value, dtIVA_018.III_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Ott_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Ott_DifColumn), dtIVA_018.Ott_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Ott_DifColumn), Value, dtIVA_018.Ott_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Nov_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Nov_DifColumn), dtIVA_018.Nov_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Nov_DifColumn), Value, dtIVA_018.Nov_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Dic_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Dic_DifColumn), dtIVA_018.Dic_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Dic_DifColumn), Value, dtIVA_018.Dic_DifColumn.ColumnName)
            End Set
        End Property

        Public Property IV_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.IV_DifColumn), dtIVA_018.IV_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.IV_DifColumn), Value, dtIVA_018.IV_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Acc_Dif() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Acc_DifColumn), dtIVA_018.Acc_DifColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Acc_DifColumn), Value, dtIVA_018.Acc_DifColumn.ColumnName)
            End Set
        End Property

        Public Property Ott_TotDebCred() As Decimal
            Get
                ' The Decimal columns follow the same pattern as the Long ones: a getter that
                ' passes False and a ReadOnly overload that takes the flag.
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.Ott_TotDebCredColumn), dtIVA_018.Ott_TotDebCredColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dtIVA_018.Ott_TotDebCredColumn), Value, dtIVA_018.Ott_TotDebCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with the Long overloads, bolNegative goes straight to GetFieldDec, so the two
        ''' Ott_TotDebCred forms differ only in the flag GetFieldDec receives.
        ''' </summary>
        Public ReadOnly Property Ott_TotDebCred(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.Ott_TotDebCredColumn), dtIVA_018.Ott_TotDebCredColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Nov_TotDebCred() As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.Nov_TotDebCredColumn), dtIVA_018.Nov_TotDebCredColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dtIVA_018.Nov_TotDebCredColumn), Value, dtIVA_018.Nov_TotDebCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Nov_TotDebCred(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.Nov_TotDebCredColumn), dtIVA_018.Nov_TotDebCredColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property Dic_TotDebCred() As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.Dic_TotDebCredColumn), dtIVA_018.Dic_TotDebCredColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dtIVA_018.Dic_TotDebCredColumn), Value, dtIVA_018.Dic_TotDebCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Dic_TotDebCred(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.Dic_TotDebCredColumn), dtIVA_018.Dic_TotDebCredColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        Public Property IV_TotDebCred() As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.IV_TotDebCredColumn), dtIVA_018.IV_TotDebCredColumn.ColumnName, False)

                Return ret
            End Get
            Set(ByVal Value As Decimal)
                Me.SetField(MyBase.Item(dtIVA_018.IV_TotDebCredColumn), Value, dtIVA_018.IV_TotDebCredColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IV_TotDebCred(ByVal bolNegative As Boolean) As Decimal
            Get
                Dim ret As Decimal = Me.GetFieldDec(MyBase.Item(dtIVA_018.IV_TotDebCredColumn), dtIVA_018.IV_TotDebCredColumn.ColumnName, bolNegative)

                Return ret
            End Get
        End Property

        ''' <summary>
        ''' Provenienza and VersAccTrasf are one-character flags outside the monthly layout. Their
        ''' properties follow the plain String pattern and reach SetField without any check.
        ''' </summary>
        Public Property Provenienza() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.ProvenienzaColumn), dtIVA_018.ProvenienzaColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.ProvenienzaColumn), Value, dtIVA_018.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        Public Property VersAccTrasf() As String
            Get
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.VersAccTrasfColumn), dtIVA_018.VersAccTrasfColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.VersAccTrasfColumn), Value, dtIVA_018.VersAccTrasfColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is part of the primary key. An assignment that makes a row collide
                ' with another row's key throws ConstraintException here when constraints are
                ' enforced.
                Dim ret As String = Me.GetFieldString(MyBase.Item(dtIVA_018.Sys_NumArcColumn), dtIVA_018.Sys_NumArcColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As String)
                Me.SetField(MyBase.Item(dtIVA_018.Sys_NumArcColumn), Value, dtIVA_018.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_Identity() As Integer
            Get
                ' The number is already set on a row from New_IVA_018Row, so reading it before Add
                ' is valid. On a fresh table, the first NewRow gives 1 and the second gives 2,
                ' whether or not the first row was ever added.
                Dim ret As Integer = Me.GetFieldInt(MyBase.Item(dtIVA_018.Sys_IdentityColumn), dtIVA_018.Sys_IdentityColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As Integer)
                ' The setter overrides the auto-increment value. No constraint in this table makes
                ' Sys_Identity unique, so an explicit assignment can give two rows the same number
                ' without any error here.
                Me.SetField(MyBase.Item(dtIVA_018.Sys_IdentityColumn), Value, dtIVA_018.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic must be assigned before the row is added, because the column is
                ' non-nullable and has no default.
                Dim ret As Integer = Me.GetFieldInt(MyBase.Item(dtIVA_018.Sys_NumDicColumn), dtIVA_018.Sys_NumDicColumn.ColumnName)
                Return ret
            End Get
            Set(ByVal Value As Integer)
                ' This setter is the only typed way to give Sys_NumDic a value. The column is
                ' non-nullable, so the assignment has to happen between New_IVA_018Row and
                ' Add_IVA_018Row.
                Me.SetField(MyBase.Item(dtIVA_018.Sys_NumDicColumn), Value, dtIVA_018.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class
End Class
