Imports Bridator.Framework.Base.Serv_DefBase
'''<summary>
'''Dataset Tabella IVA_013
'''</summary>
<Serializable(), DebuggerStepThrough()>
Public Class dsIVA_013 : Inherits DataSetBase
    ''' <summary>
    ''' Cached reference to the typed table. InitClass and InitVars keep it in step with the Tables
    ''' collection.
    ''' </summary>
    Private dtIVA_013 As _IVA_013DataTable 
    ''' <summary>
    ''' Builds the typed table in code. The serialization constructor below uses the received schema
    ''' instead.
    ''' </summary>
    Sub New()
        ' InitClass creates the IVA_013 table and stores it in dtIVA_013 in the same step. The
        ' _IVA_013 property therefore works as soon as this constructor returns, with an empty
        ' table whose three-column key constraint is already in place. No call to InitVars is
        ' needed, because nothing has to be looked up by name on this path.
        InitClass()
    End Sub
    ''' <summary>
    ''' Inizializza un dataset da un altro dataset (oggetto proxy)
    ''' </summary>
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, _
							 ByVal context As System.Runtime.Serialization.StreamingContext)

		 ' The schema arrives as a string stored under the "XmlSchema" key of the serialization
		 ' info.
		 Dim schema As String = Ctype(info.GetValue("XmlSchema", GetType(System.String)), String)
		  
		  ' Without a schema, the dataset falls back to the column layout that InitClass builds in
		  ' code.
		  If Not (schema Is Nothing) Then
            ' A scratch DataSet used only to read the schema; it never holds rows.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The schema text is wrapped in a StringReader, so the XML reader parses it from
            ' memory. The reader created here serves only the single ReadXmlSchema call below.
            Dim reader As New System.Xml.XmlTextReader(New System.IO.StringReader(schema))
            ' With DTD processing prohibited, a schema string that contains a DTD makes
            ' ReadXmlSchema throw XmlException instead of processing it.
            reader.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            ' An invalid schema string throws here, and construction fails with it.
            ds.ReadXmlSchema(reader)

        ' When the schema has no IVA_013 table, none is added here, and InitVars leaves dtIVA_013
        ' and the _IVA_013 property as Nothing.
        If (Not (ds.Tables.Item("IVA_013")) Is Nothing) Then
            ' The new typed table starts empty apart from its name. Its columns arrive with the
            ' Merge below.
            Me.Tables.Add(New _IVA_013DataTable(ds.Tables.Item("IVA_013")))
        End If
			' Name and EnforceConstraints are copied before Merge, so the merge runs under the
			' sender's constraint setting.
			me.DataSetName = ds.DataSetName

			' The copied setting stays in force when GetSerializationData loads the rows at the
			' end of the constructor. If the sender had constraints switched off, its rows are
			' therefore loaded without key or non-null checks. Setting EnforceConstraints back to
			' True later re-checks every row and throws ConstraintException if any row breaks a
			' constraint.
			me.EnforceConstraints=ds.EnforceConstraints
			' Merge adds the columns described by the received schema to the typed table. ds holds
			' only the schema, so no rows come from here; they are loaded by GetSerializationData
			' further down.
			Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
			' InitVars must run after Merge. Called earlier, it would look the column names up in
			' a table that has no columns yet, and every field would stay Nothing.
			Me.InitVars()
		Else
			' Same layout as Sub New. InitVars is not needed on this branch because InitClass
			' assigns dtIVA_013 directly.
			Me.InitClass()
		End If


' Runs on both branches and loads the serialized rows into the tables built above. The schema or
' InitClass must therefore be in place before it runs.
Me.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds the cached table reference from the Tables collection by name. In this class it is
    ''' called from the deserializing constructor and from Clone, the two places where InitClass
    ''' does not set dtIVA_013. Because it is Friend, other code in the same assembly can call it
    ''' too. It can safely be called again, since each call only reassigns references.
    ''' </summary>
    Friend Sub InitVars()
        ' A table named IVA_013 must be a _IVA_013DataTable; a table of any other type under that
        ' name makes this cast throw InvalidCastException. A missing table yields Nothing, which
        ' the check below handles.
        dtIVA_013 = CType(Me.Tables.Item("IVA_013"), _IVA_013DataTable)
        ' The check guards only against a missing table. A table that is present but lacks some
        ' columns still passes, and the table's own InitVars then leaves the fields for the absent
        ' columns Nothing. Nothing is reported at that point; the failure appears later, when a
        ' row property uses one of those columns.
        If Not (dtIVA_013 Is Nothing) Then
            ' Binds the table's column fields as well, so both the dataset and the table are ready
            ' for typed access.
            dtIVA_013.InitVars()
        End If

    End Sub

    ''' <summary>
    ''' The parameterless constructor and the schema-less deserialization branch both use this
    ''' method. Both therefore produce a dataset named dsIVA_013 that holds exactly one table,
    ''' IVA_013, with constraints on. Running it on a dataset that already holds that table would
    ''' make Tables.Add throw DuplicateNameException for the second IVA_013.
    ''' </summary>
    Private Sub InitClass()
        ' This name is used for the dataset element when the data is written as XML.
        Me.DataSetName = "dsIVA_013"

        ' With constraints enforced, duplicate keys and nulls in non-null columns are rejected
        ' when a row is added or changed, not later when it is saved.
        Me.EnforceConstraints = True


        ' The table's constructor builds its columns before the table joins the dataset.
        dtIVA_013 = New _IVA_013DataTable
            ' Once added, the table takes the dataset's CaseSensitive and locale settings for its
            ' key comparisons.
            Tables.Add(dtIVA_013)
        End Sub

    ''' <summary>
    ''' The table is rebuilt from InitClass or from the received schema, so component serialization
    ''' does not write the Tables property out separately.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' The answer is a constant and does not depend on content. A dataset whose IVA_013 table
        ' holds rows still reports nothing to serialize for this property.
        Return False
    End Function

    ''' <summary>
    ''' Relations are treated the same way; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' This returns the same constant answer as ShouldSerializeTables, so both collections are
        ' always left out together.
        Return False
    End Function
        ''' <summary>
        ''' Finds a table by its exact runtime type, not by name. With the single table built here,
        ''' GetType(_IVA_013DataTable) returns that table. GetType(DataTableBase) or
        ''' GetType(DataTable) returns Nothing. Passing Nothing also returns Nothing, because
        ''' Object.Equals on a Type and Nothing is False.
        ''' </summary>
        Public Function GetTabellaByType(objtype As Type) As DataTableBase
            ' The Tables collection is walked in the order the tables were added. When several
            ' tables match, "first" therefore means the one added earliest. The loop only reads
            ' the collection and never changes it.
            For Each temp As DataTable In Tables
                ' Compares exact runtime types, so a table whose type derives from objtype does
                ' not match. When several tables match, the first one is returned.
                If Object.Equals(temp.GetType(), objtype) Then
                    ' If a matching table's type does not derive from DataTableBase, this cast
                    ' throws InvalidCastException.
                    Return CType(temp, DataTableBase)
                End If
            Next
            ' Nothing means no table of exactly that type is in the dataset.
            Return Nothing
        End Function
        ''' <summary>
        ''' Accesso alla tabella IVA_013
        ''' </summary>
        Public ReadOnly Property _IVA_013() As _IVA_013DataTable
            Get
                ' Valid after deserialization or Clone only because InitVars has rebound it. It is
                ' Nothing when the source schema had no IVA_013 table.
                Return dtIVA_013
            End Get
        End Property
    ''' <summary>
    ''' MyBase.Clone copies the structure only. The clone's IVA_013 table gets the same columns, key
    ''' constraint and settings as this one, but no rows.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
    	 ' The clone is a new dsIVA_013 with copied tables. Its dtIVA_013 field is not guaranteed
    	 ' to point to the copied table.
    	 DIm iDs As dsIVA_013 = CType(MyBase.Clone(),dsIVA_013)
         ' Rebinds dtIVA_013 by name, so the clone's _IVA_013 property returns the clone's own
         ' table and not one left over from its construction.
         iDs.InitVars()
         ' The declared return type is DataSet. Callers cast the result back to dsIVA_013 to reach
         ' the _IVA_013 property that InitVars has just rebound.
         Return iDs
	End Function
    ''' <summary>
	''' Tabella IVA_013
	''' </summary>
	<DebuggerStepThrough()> _
	Public Class _IVA_013DataTable
		Inherits DataTableBase
		Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Twelve month prefixes run from Gen to Dic, each with amount columns C1 to C6, followed
        ''' by TotC1 to TotC6. Nothing in this class keeps a TotCn value equal to the sum of its
        ''' monthly columns; totals are stored like any other column.
        ''' </summary>
        Private dcFLAG As DataColumn
        ''' <summary>
        ''' The fields are declared in the same order in which InitClass adds the columns, so the
        ''' declaration order is also the ordinal order. dcFLAG is column 0, dcDatVar column 1, and
        ''' dcSys_NumDic, the last field, is column 91, for 92 column fields in all.
        ''' </summary>
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        ''' <summary>
        ''' dcChiavePadre and dcChiaveCustom, together with dcSys_NumArc declared further down, are
        ''' the three fields that InitClass passes to the unique constraint, in that order.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
        ''' <summary>
        ''' dcCalcolo is the only Int16 column. Its row property is the only one that filters values
        ''' before it stores them.
        ''' </summary>
        Private dcCalcolo As DataColumn
        ''' <summary>
        ''' The January fields start at ordinal 8, after the eight leading columns. For any monthly
        ''' field the ordinal is 8 + 6 × month index + (n − 1), with the Gen block as month index 0.
        ''' For example, dcMarC4 sits at 8 + 12 + 3 = 23.
        ''' </summary>
        Private dcGenC1 As DataColumn
        Private dcGenC2 As DataColumn
        Private dcGenC3 As DataColumn
        Private dcGenC4 As DataColumn
        Private dcGenC5 As DataColumn
        Private dcGenC6 As DataColumn
        ''' <summary>
        ''' The February block covers ordinals 14 to 19.
        ''' </summary>
        Private dcFebC1 As DataColumn
        Private dcFebC2 As DataColumn
        Private dcFebC3 As DataColumn
        Private dcFebC4 As DataColumn
        Private dcFebC5 As DataColumn
        Private dcFebC6 As DataColumn
        ''' <summary>
        ''' The March block covers ordinals 20 to 25.
        ''' </summary>
        Private dcMarC1 As DataColumn
        Private dcMarC2 As DataColumn
        Private dcMarC3 As DataColumn
        Private dcMarC4 As DataColumn
        Private dcMarC5 As DataColumn
        Private dcMarC6 As DataColumn
        ''' <summary>
        ''' The April block covers ordinals 26 to 31, straight after the March block.
        ''' </summary>
        Private dcAprC1 As DataColumn
        Private dcAprC2 As DataColumn
        Private dcAprC3 As DataColumn
        Private dcAprC4 As DataColumn
        Private dcAprC5 As DataColumn
        Private dcAprC6 As DataColumn
        ''' <summary>
        ''' The Mag block covers ordinals 32 to 37.
        ''' </summary>
        Private dcMagC1 As DataColumn
        Private dcMagC2 As DataColumn
        Private dcMagC3 As DataColumn
        Private dcMagC4 As DataColumn
        Private dcMagC5 As DataColumn
        Private dcMagC6 As DataColumn
        ''' <summary>
        ''' The Giu block covers ordinals 38 to 43.
        ''' </summary>
        Private dcGiuC1 As DataColumn
        Private dcGiuC2 As DataColumn
        Private dcGiuC3 As DataColumn
        Private dcGiuC4 As DataColumn
        Private dcGiuC5 As DataColumn
        Private dcGiuC6 As DataColumn
        ''' <summary>
        ''' The Lug block covers ordinals 44 to 49.
        ''' </summary>
        Private dcLugC1 As DataColumn
        Private dcLugC2 As DataColumn
        Private dcLugC3 As DataColumn
        Private dcLugC4 As DataColumn
        Private dcLugC5 As DataColumn
        Private dcLugC6 As DataColumn
        ''' <summary>
        ''' The Ago block covers ordinals 50 to 55.
        ''' </summary>
        Private dcAgoC1 As DataColumn
        Private dcAgoC2 As DataColumn
        Private dcAgoC3 As DataColumn
        Private dcAgoC4 As DataColumn
        Private dcAgoC5 As DataColumn
        Private dcAgoC6 As DataColumn
        ''' <summary>
        ''' The Set block covers ordinals 56 to 61.
        ''' </summary>
        Private dcSetC1 As DataColumn
        Private dcSetC2 As DataColumn
        Private dcSetC3 As DataColumn
        Private dcSetC4 As DataColumn
        Private dcSetC5 As DataColumn
        Private dcSetC6 As DataColumn
        ''' <summary>
        ''' The Ott block covers ordinals 62 to 67.
        ''' </summary>
        Private dcOttC1 As DataColumn
        Private dcOttC2 As DataColumn
        Private dcOttC3 As DataColumn
        Private dcOttC4 As DataColumn
        Private dcOttC5 As DataColumn
        Private dcOttC6 As DataColumn
        ''' <summary>
        ''' The Nov block covers ordinals 68 to 73.
        ''' </summary>
        Private dcNovC1 As DataColumn
        Private dcNovC2 As DataColumn
        Private dcNovC3 As DataColumn
        Private dcNovC4 As DataColumn
        Private dcNovC5 As DataColumn
        Private dcNovC6 As DataColumn
        ''' <summary>
        ''' The Dic block covers ordinals 74 to 79 and is the last monthly block. Twelve blocks of
        ''' six give 72 amount fields, from ordinal 8 to ordinal 79.
        ''' </summary>
        Private dcDicC1 As DataColumn
        Private dcDicC2 As DataColumn
        Private dcDicC3 As DataColumn
        Private dcDicC4 As DataColumn
        Private dcDicC5 As DataColumn
        Private dcDicC6 As DataColumn
        ''' <summary>
        ''' The total fields take ordinals 80 to 85. TotCn shares only its suffix with the monthly
        ''' Cn fields; no code in this class links them.
        ''' </summary>
        Private dcTotC1 As DataColumn
        Private dcTotC2 As DataColumn
        Private dcTotC3 As DataColumn
        Private dcTotC4 As DataColumn
        Private dcTotC5 As DataColumn
        Private dcTotC6 As DataColumn
        ''' <summary>
        ''' dcC14c1, at ordinal 86, is an Int64 like the amounts. The two fields after it are
        ''' one-character string columns at 87 and 88.
        ''' </summary>
        Private dcC14c1 As DataColumn
        Private dcC14Solare As DataColumn
        Private dcC14Mensile As DataColumn
        ''' <summary>
        ''' dcSys_NumArc, at ordinal 89, is the only Sys_ field of string type and the only one that
        ''' belongs to the key.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        ''' <summary>
        ''' dcSys_Identity, at ordinal 90, backs the autoincrement column and takes part in no
        ''' constraint.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        ''' <summary>
        ''' dcSys_NumDic, at ordinal 91, closes the list of column fields.
        ''' </summary>
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the columns through InitClass and sets the persistence properties inherited from
        ''' DataTableBase.
        ''' </summary>
        Friend Sub New()
			' The fixed name IVA_013 is what the dataset looks up in its InitVars and in its
			' deserializing constructor. Renaming it here alone would leave the dataset's _IVA_013
			' property returning Nothing after a Clone, because the lookup by the old name would
			' find nothing.
			MyBase.New("IVA_013")
			    ' InitClass runs before the persistence properties below are assigned. The table
			    ' therefore already has its 92 columns and its key constraint when NomeDatabase
			    ' and the others are set.
			    Me.InitClass()
            ' Both constructors set the same five values. A change here must be repeated in the
            ' constructor that takes a DataTable.
            Me.NomeDatabase = "TELROTRO-2025"
            ' YearForDbUnico receives a string literal, not a numeric value. Nothing else in this
            ' class reads or changes these five values after the constructors set them.
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
            
		End Sub

		''' <summary>
		''' Only the name is taken from the argument; no columns are created and InitClass is not
		''' called. The deserialization path relies on Merge to add the columns afterwards and on
		''' InitVars to bind the column fields. Until both have run, every field is Nothing and
		''' every typed row accessor fails.
		''' </summary>
		Friend Sub New(ByVal table As DataTable)
			' The table argument must not be Nothing, because reading TableName from Nothing
			' throws NullReferenceException before the base constructor runs. In the dataset's
			' deserializing constructor the argument is the schema table found by the IVA_013
			' lookup, so on that path the new table takes that table's name.
			MyBase.New(table.TableName)
            ' These must match the values set in the parameterless constructor, so a table rebuilt
            ' from a schema persists to the same place.
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
            
		End Sub

        ''' <summary>
        ''' Columns are bound by name, not by position, so binding works whatever order Merge or
        ''' Clone used to add them. Extra columns in a received schema are simply left unbound.
        ''' Columns.Item returns Nothing for a name it does not hold instead of throwing.
        ''' </summary>
        Friend Sub InitVars()
            ' Each field is looked up by the exact name used in InitClass. If a column is renamed
            ' there but not here, the field is left Nothing with no error until a row accessor
            ' uses it.
            dcFLAG = MyBase.Columns.Item("FLAG")
            dcDatVar = MyBase.Columns.Item("DatVar")
            dcOraVar = MyBase.Columns.Item("OraVar")
            dcFlagEdit = MyBase.Columns.Item("FlagEdit")
            dcChiavePadre = MyBase.Columns.Item("ChiavePadre")
            dcChiaveCustom = MyBase.Columns.Item("ChiaveCustom")
            dcForzaDati = MyBase.Columns.Item("ForzaDati")
            dcCalcolo = MyBase.Columns.Item("Calcolo")
            ' GenC1 is the first of 72 monthly lookups. If a Merge brought in only some of the
            ' months, the missing ones stay Nothing while the others bind normally.
            dcGenC1 = MyBase.Columns.Item("GenC1")
            dcGenC2 = MyBase.Columns.Item("GenC2")
            dcGenC3 = MyBase.Columns.Item("GenC3")
            dcGenC4 = MyBase.Columns.Item("GenC4")
            dcGenC5 = MyBase.Columns.Item("GenC5")
            dcGenC6 = MyBase.Columns.Item("GenC6")
            dcFebC1 = MyBase.Columns.Item("FebC1")
            dcFebC2 = MyBase.Columns.Item("FebC2")
            dcFebC3 = MyBase.Columns.Item("FebC3")
            dcFebC4 = MyBase.Columns.Item("FebC4")
            dcFebC5 = MyBase.Columns.Item("FebC5")
            dcFebC6 = MyBase.Columns.Item("FebC6")
            dcMarC1 = MyBase.Columns.Item("MarC1")
            dcMarC2 = MyBase.Columns.Item("MarC2")
            dcMarC3 = MyBase.Columns.Item("MarC3")
            dcMarC4 = MyBase.Columns.Item("MarC4")
            dcMarC5 = MyBase.Columns.Item("MarC5")
            dcMarC6 = MyBase.Columns.Item("MarC6")
            dcAprC1 = MyBase.Columns.Item("AprC1")
            dcAprC2 = MyBase.Columns.Item("AprC2")
            dcAprC3 = MyBase.Columns.Item("AprC3")
            dcAprC4 = MyBase.Columns.Item("AprC4")
            dcAprC5 = MyBase.Columns.Item("AprC5")
            dcAprC6 = MyBase.Columns.Item("AprC6")
            dcMagC1 = MyBase.Columns.Item("MagC1")
            dcMagC2 = MyBase.Columns.Item("MagC2")
            dcMagC3 = MyBase.Columns.Item("MagC3")
            dcMagC4 = MyBase.Columns.Item("MagC4")
            dcMagC5 = MyBase.Columns.Item("MagC5")
            dcMagC6 = MyBase.Columns.Item("MagC6")
            dcGiuC1 = MyBase.Columns.Item("GiuC1")
            dcGiuC2 = MyBase.Columns.Item("GiuC2")
            dcGiuC3 = MyBase.Columns.Item("GiuC3")
            dcGiuC4 = MyBase.Columns.Item("GiuC4")
            dcGiuC5 = MyBase.Columns.Item("GiuC5")
            dcGiuC6 = MyBase.Columns.Item("GiuC6")
            dcLugC1 = MyBase.Columns.Item("LugC1")
            dcLugC2 = MyBase.Columns.Item("LugC2")
            dcLugC3 = MyBase.Columns.Item("LugC3")
            dcLugC4 = MyBase.Columns.Item("LugC4")
            dcLugC5 = MyBase.Columns.Item("LugC5")
            dcLugC6 = MyBase.Columns.Item("LugC6")
            dcAgoC1 = MyBase.Columns.Item("AgoC1")
            dcAgoC2 = MyBase.Columns.Item("AgoC2")
            dcAgoC3 = MyBase.Columns.Item("AgoC3")
            dcAgoC4 = MyBase.Columns.Item("AgoC4")
            dcAgoC5 = MyBase.Columns.Item("AgoC5")
            dcAgoC6 = MyBase.Columns.Item("AgoC6")
            dcSetC1 = MyBase.Columns.Item("SetC1")
            dcSetC2 = MyBase.Columns.Item("SetC2")
            dcSetC3 = MyBase.Columns.Item("SetC3")
            dcSetC4 = MyBase.Columns.Item("SetC4")
            dcSetC5 = MyBase.Columns.Item("SetC5")
            dcSetC6 = MyBase.Columns.Item("SetC6")
            dcOttC1 = MyBase.Columns.Item("OttC1")
            dcOttC2 = MyBase.Columns.Item("OttC2")
            dcOttC3 = MyBase.Columns.Item("OttC3")
            dcOttC4 = MyBase.Columns.Item("OttC4")
            dcOttC5 = MyBase.Columns.Item("OttC5")
            dcOttC6 = MyBase.Columns.Item("OttC6")
            dcNovC1 = MyBase.Columns.Item("NovC1")
            dcNovC2 = MyBase.Columns.Item("NovC2")
            dcNovC3 = MyBase.Columns.Item("NovC3")
            dcNovC4 = MyBase.Columns.Item("NovC4")
            dcNovC5 = MyBase.Columns.Item("NovC5")
            dcNovC6 = MyBase.Columns.Item("NovC6")
            dcDicC1 = MyBase.Columns.Item("DicC1")
            dcDicC2 = MyBase.Columns.Item("DicC2")
            dcDicC3 = MyBase.Columns.Item("DicC3")
            dcDicC4 = MyBase.Columns.Item("DicC4")
            dcDicC5 = MyBase.Columns.Item("DicC5")
            dcDicC6 = MyBase.Columns.Item("DicC6")
            ' The total lookups come after the monthly ones. Each lookup is independent, so the
            ' order of these lines has no effect.
            dcTotC1 = MyBase.Columns.Item("TotC1")
            dcTotC2 = MyBase.Columns.Item("TotC2")
            dcTotC3 = MyBase.Columns.Item("TotC3")
            dcTotC4 = MyBase.Columns.Item("TotC4")
            dcTotC5 = MyBase.Columns.Item("TotC5")
            dcTotC6 = MyBase.Columns.Item("TotC6")
            dcC14c1 = MyBase.Columns.Item("C14c1")
            dcC14Solare = MyBase.Columns.Item("C14Solare")
            dcC14Mensile = MyBase.Columns.Item("C14Mensile")
            ' InitVars binds fields only and creates no constraint. Whether a copy has the
            ' three-column key therefore depends on what Clone or the merged schema carried.
            dcSys_NumArc = MyBase.Columns.Item("Sys_NumArc")
            dcSys_Identity = MyBase.Columns.Item("Sys_Identity")
            ' This is the last of 92 lookups. Adding a column to InitClass without adding a line
            ' here leaves that column's field Nothing on cloned and deserialized tables.
            dcSys_NumDic = MyBase.Columns.Item("Sys_NumDic")

        End Sub

		''' <summary>
		''' Columns are added in this order, which fixes their ordinal positions for any code that
		''' reads by index.
		''' </summary>
		Private Sub InitClass()
            ' The arguments are the name, the data type, an expression of Nothing and
            ' MappingType.Element. With no expression the column stores values instead of
            ' computing them. With MappingType.Element the value is written as a child element
            ' when the table is saved as XML. Every column created in this method uses the same
            ' expression and mapping.
            dcFLAG = new System.Data.DataColumn("FLAG", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced when a value is assigned: a longer string throws
            ' ArgumentException. FLAG, FlagEdit, ForzaDati, C14Solare and C14Mensile hold one
            ' character, DatVar six and OraVar four.
            dcFLAG.MaxLength = 1
            ' FLAG becomes ordinal 0. Adding a column whose name is already in the collection
            ' throws DuplicateNameException, so InitClass can run only once per table instance.
            MyBase.Columns.Add(dcFLAG)
            ' DatVar becomes column 1. A six-character string fits it, while a seven-character
            ' string throws on assignment.
            dcDatVar = new System.Data.DataColumn("DatVar", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            ' OraVar becomes column 2 and holds at most four characters.
            dcOraVar = new System.Data.DataColumn("OraVar", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            ' FlagEdit becomes column 3. FLAG and FlagEdit are separate one-character columns, and
            ' nothing here keeps them in step.
            dcFlagEdit = new System.Data.DataColumn("FlagEdit", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            ' ChiavePadre becomes column 4. A five-character value fails on assignment, before any
            ' uniqueness check can run.
            dcChiavePadre = new System.Data.DataColumn("ChiavePadre", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' Only ChiavePadre and ChiaveCustom carry the "PK" extended property. Sys_NumArc
            ' becomes part of the key only through the unique constraint at the end of InitClass.
            dcChiavePadre.ExtendedProperties.Add("PK", true)
            ' ExtendedProperties is a plain name-value store. The "PK" entry does not change how
            ' ADO.NET enforces the key, and nothing in this class reads it back.
            MyBase.Columns.Add(dcChiavePadre)
            ' ChiaveCustom becomes column 5, the second part of the three-column key.
            dcChiaveCustom = new System.Data.DataColumn("ChiaveCustom", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            ' At most seven characters: a seven-character ChiaveCustom is accepted, while an
            ' eight-character one throws ArgumentException.
            dcChiaveCustom.MaxLength = 7
            ' ExtendedProperties stores entries under unique keys, so adding "PK" a second time to
            ' the same column would throw ArgumentException. Here each key column gets the entry
            ' exactly once.
            dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(dcChiaveCustom)
            ' ForzaDati becomes column 6 and holds one character.
            dcForzaDati = new System.Data.DataColumn("ForzaDati", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            ' Calcolo is a 16-bit column. The row property accepts only 0 and 1, but the column
            ' itself takes any Int16 value.
            dcCalcolo = new System.Data.DataColumn("Calcolo", GetType(System.Int16),  Nothing, System.Data.MappingType.Element)
            ' Calcolo becomes column 7, the last column before the amounts. It has no MaxLength
            ' because MaxLength applies only to string columns.
            MyBase.Columns.Add(dcCalcolo)
            ' Monthly amounts are 64-bit integers and hold whole units only.
            dcGenC1 = new System.Data.DataColumn("GenC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            ' GenC1 becomes column 8. None of the amount columns set AllowDBNull or DefaultValue,
            ' so on a new row each one starts as DBNull until it is assigned.
            MyBase.Columns.Add(dcGenC1)
            dcGenC2 = new System.Data.DataColumn("GenC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGenC2)
            dcGenC3 = new System.Data.DataColumn("GenC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGenC3)
            dcGenC4 = new System.Data.DataColumn("GenC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGenC4)
            dcGenC5 = new System.Data.DataColumn("GenC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGenC5)
            dcGenC6 = new System.Data.DataColumn("GenC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGenC6)
            ' FebC1 is created as column 14, six places after GenC1.
            dcFebC1 = new System.Data.DataColumn("FebC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFebC1)
            dcFebC2 = new System.Data.DataColumn("FebC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFebC2)
            dcFebC3 = new System.Data.DataColumn("FebC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFebC3)
            dcFebC4 = new System.Data.DataColumn("FebC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFebC4)
            dcFebC5 = new System.Data.DataColumn("FebC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFebC5)
            dcFebC6 = new System.Data.DataColumn("FebC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFebC6)
            ' MarC1 is created as column 20. An Int64 amount can hold values up to
            ' 9,223,372,036,854,775,807.
            dcMarC1 = new System.Data.DataColumn("MarC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarC1)
            dcMarC2 = new System.Data.DataColumn("MarC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarC2)
            dcMarC3 = new System.Data.DataColumn("MarC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarC3)
            dcMarC4 = new System.Data.DataColumn("MarC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarC4)
            dcMarC5 = new System.Data.DataColumn("MarC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarC5)
            dcMarC6 = new System.Data.DataColumn("MarC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMarC6)
            ' AprC1 is created as column 26.
            dcAprC1 = new System.Data.DataColumn("AprC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAprC1)
            dcAprC2 = new System.Data.DataColumn("AprC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAprC2)
            dcAprC3 = new System.Data.DataColumn("AprC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAprC3)
            dcAprC4 = new System.Data.DataColumn("AprC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAprC4)
            dcAprC5 = new System.Data.DataColumn("AprC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAprC5)
            dcAprC6 = new System.Data.DataColumn("AprC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAprC6)
            ' MagC1 is created as column 32, the first column of the fifth block.
            dcMagC1 = new System.Data.DataColumn("MagC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMagC1)
            dcMagC2 = new System.Data.DataColumn("MagC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMagC2)
            dcMagC3 = new System.Data.DataColumn("MagC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMagC3)
            dcMagC4 = new System.Data.DataColumn("MagC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMagC4)
            dcMagC5 = new System.Data.DataColumn("MagC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMagC5)
            dcMagC6 = new System.Data.DataColumn("MagC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMagC6)
            ' GiuC1 is created as column 38.
            dcGiuC1 = new System.Data.DataColumn("GiuC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiuC1)
            dcGiuC2 = new System.Data.DataColumn("GiuC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiuC2)
            dcGiuC3 = new System.Data.DataColumn("GiuC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiuC3)
            dcGiuC4 = new System.Data.DataColumn("GiuC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiuC4)
            dcGiuC5 = new System.Data.DataColumn("GiuC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiuC5)
            dcGiuC6 = new System.Data.DataColumn("GiuC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiuC6)
            ' LugC1 is created as column 44.
            dcLugC1 = new System.Data.DataColumn("LugC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLugC1)
            dcLugC2 = new System.Data.DataColumn("LugC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLugC2)
            dcLugC3 = new System.Data.DataColumn("LugC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLugC3)
            dcLugC4 = new System.Data.DataColumn("LugC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLugC4)
            dcLugC5 = new System.Data.DataColumn("LugC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLugC5)
            dcLugC6 = new System.Data.DataColumn("LugC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLugC6)
            ' AgoC1 is created as column 50.
            dcAgoC1 = new System.Data.DataColumn("AgoC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgoC1)
            dcAgoC2 = new System.Data.DataColumn("AgoC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgoC2)
            dcAgoC3 = new System.Data.DataColumn("AgoC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgoC3)
            dcAgoC4 = new System.Data.DataColumn("AgoC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgoC4)
            dcAgoC5 = new System.Data.DataColumn("AgoC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgoC5)
            dcAgoC6 = new System.Data.DataColumn("AgoC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgoC6)
            ' SetC1 is created as column 56.
            dcSetC1 = new System.Data.DataColumn("SetC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSetC1)
            dcSetC2 = new System.Data.DataColumn("SetC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSetC2)
            dcSetC3 = new System.Data.DataColumn("SetC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSetC3)
            dcSetC4 = new System.Data.DataColumn("SetC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSetC4)
            dcSetC5 = new System.Data.DataColumn("SetC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSetC5)
            dcSetC6 = new System.Data.DataColumn("SetC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSetC6)
            ' OttC1 is created as column 62.
            dcOttC1 = new System.Data.DataColumn("OttC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOttC1)
            dcOttC2 = new System.Data.DataColumn("OttC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOttC2)
            dcOttC3 = new System.Data.DataColumn("OttC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOttC3)
            dcOttC4 = new System.Data.DataColumn("OttC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOttC4)
            dcOttC5 = new System.Data.DataColumn("OttC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOttC5)
            dcOttC6 = new System.Data.DataColumn("OttC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOttC6)
            ' NovC1 is created as column 68.
            dcNovC1 = new System.Data.DataColumn("NovC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNovC1)
            dcNovC2 = new System.Data.DataColumn("NovC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNovC2)
            dcNovC3 = new System.Data.DataColumn("NovC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNovC3)
            dcNovC4 = new System.Data.DataColumn("NovC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNovC4)
            dcNovC5 = new System.Data.DataColumn("NovC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNovC5)
            dcNovC6 = new System.Data.DataColumn("NovC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNovC6)
            ' DicC1 is created as column 74. With DicC6 at 79, the monthly section ends.
            dcDicC1 = new System.Data.DataColumn("DicC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDicC1)
            dcDicC2 = new System.Data.DataColumn("DicC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDicC2)
            dcDicC3 = new System.Data.DataColumn("DicC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDicC3)
            dcDicC4 = new System.Data.DataColumn("DicC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDicC4)
            dcDicC5 = new System.Data.DataColumn("DicC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDicC5)
            dcDicC6 = new System.Data.DataColumn("DicC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDicC6)
            ' Totals have the same type as the monthly amounts and no expression. They are not
            ' computed from the month columns.
            dcTotC1 = new System.Data.DataColumn("TotC1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            ' TotC1 becomes column 80, directly after the last monthly column.
            MyBase.Columns.Add(dcTotC1)
            dcTotC2 = new System.Data.DataColumn("TotC2", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotC2)
            dcTotC3 = new System.Data.DataColumn("TotC3", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotC3)
            dcTotC4 = new System.Data.DataColumn("TotC4", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotC4)
            dcTotC5 = new System.Data.DataColumn("TotC5", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotC5)
            dcTotC6 = new System.Data.DataColumn("TotC6", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcTotC6)
            ' C14c1 becomes column 86. It is Int64 like the amounts even though it is declared
            ' after the totals.
            dcC14c1 = new System.Data.DataColumn("C14c1", GetType(System.Int64),  Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcC14c1)
            ' C14Solare becomes column 87.
            dcC14Solare = new System.Data.DataColumn("C14Solare", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcC14Solare.MaxLength = 1
            MyBase.Columns.Add(dcC14Solare)
            ' C14Mensile becomes column 88.
            dcC14Mensile = new System.Data.DataColumn("C14Mensile", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            dcC14Mensile.MaxLength = 1
            MyBase.Columns.Add(dcC14Mensile)
            ' Sys_NumArc is added as column 89, after many non-key columns. The constraint below
            ' still lists it third, and that constraint order, not the column position, is the
            ' order FindByKey must use.
            dcSys_NumArc = new System.Data.DataColumn("Sys_NumArc", GetType(System.String),  Nothing, System.Data.MappingType.Element)
            ' Sys_NumArc holds up to three characters and is the third key column.
            dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(dcSys_NumArc)
            ' Sys_Identity becomes column 90 and is an Int32, not an Int64 like the amounts.
            dcSys_Identity = new System.Data.DataColumn("Sys_Identity", GetType(System.Int32),  Nothing, System.Data.MappingType.Element)
            ' Cannot be null; the autoincrement supplies a value for every new row.
            dcSys_Identity.AllowDBNull = false
            ' With seed 1 and step 1, the first three rows created in an empty table get 1, 2 and
            ' 3. The counter belongs to this in-memory table only.
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            ' Sys_Identity is not part of the key, so FindByKey cannot find a row by it. Lookups
            ' on this column need Select or a loop over the rows.
            MyBase.Columns.Add(dcSys_Identity)
            ' Sys_NumDic becomes column 91. It is an Int32 like Sys_Identity but has no
            ' autoincrement.
            dcSys_NumDic = new System.Data.DataColumn("Sys_NumDic", GetType(System.Int32),  Nothing, System.Data.MappingType.Element)
            ' This column has no default and no autoincrement, so Sys_NumDic must be set before
            ' the row is added, or Add throws NoNullAllowedException.
            dcSys_NumDic.AllowDBNull = false
            ' Once the constraint below is added, 87 of the 92 columns accept DBNull. The five
            ' that do not are Sys_Identity, Sys_NumDic and the three key columns.
            MyBase.Columns.Add(dcSys_NumDic)
			' The last argument makes this constraint the table's primary key on ChiavePadre,
			' ChiaveCustom and Sys_NumArc, in that order. Rows.Find in FindByKey depends on it.
			' ADO.NET also sets AllowDBNull to False on the three key columns, so each must hold a
			' value before the row is added. With EnforceConstraints on, a second row with the
			' same three values throws ConstraintException.
			Me.Constraints.Add(New UniqueConstraint("UqcIVA_013", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, true))
		End Sub
        ''' <summary>
        ''' Column properties return the bound fields. On a table built from another DataTable, they
        ''' return Nothing until InitVars has run.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                ' Each Column property returns the same DataColumn object the table holds, not a
                ' copy. Changing a setting such as MaxLength or AllowDBNull on the returned object
                ' therefore changes the table itself.
                Return dcFLAG
            End Get
        End Property
        ''' <summary>
        ''' The row properties index rows with these column objects, not with names or ordinals. A
        ''' renamed column therefore keeps working for rows as long as its field is bound.
        ''' </summary>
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
        ''' <summary>
        ''' Together with ChiaveCustomColumn and Sys_NumArcColumn, this returns the columns listed
        ''' in the table's PrimaryKey, in that order.
        ''' </summary>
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
        Public ReadOnly Property ForzaDatiColumn() As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        ''' <summary>
        ''' The column's DataType is Int16. A value written through this column with the row indexer
        ''' is converted to Int16, and a value that does not fit, such as 40000 (above 32767),
        ''' throws instead of being stored.
        ''' </summary>
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property
        ''' <summary>
        ''' On a table built by InitClass, GenC1Column.Ordinal is 8. On a table rebuilt through
        ''' Merge, the ordinal follows the received schema instead.
        ''' </summary>
        Public ReadOnly Property GenC1Column() As DataColumn
            Get
                Return dcGenC1
            End Get
        End Property
        Public ReadOnly Property GenC2Column() As DataColumn
            Get
                Return dcGenC2
            End Get
        End Property
        Public ReadOnly Property GenC3Column() As DataColumn
            Get
                Return dcGenC3
            End Get
        End Property
        Public ReadOnly Property GenC4Column() As DataColumn
            Get
                Return dcGenC4
            End Get
        End Property
        Public ReadOnly Property GenC5Column() As DataColumn
            Get
                Return dcGenC5
            End Get
        End Property
        Public ReadOnly Property GenC6Column() As DataColumn
            Get
                Return dcGenC6
            End Get
        End Property
        Public ReadOnly Property FebC1Column() As DataColumn
            Get
                Return dcFebC1
            End Get
        End Property
        Public ReadOnly Property FebC2Column() As DataColumn
            Get
                Return dcFebC2
            End Get
        End Property
        Public ReadOnly Property FebC3Column() As DataColumn
            Get
                Return dcFebC3
            End Get
        End Property
        Public ReadOnly Property FebC4Column() As DataColumn
            Get
                Return dcFebC4
            End Get
        End Property
        Public ReadOnly Property FebC5Column() As DataColumn
            Get
                Return dcFebC5
            End Get
        End Property
        Public ReadOnly Property FebC6Column() As DataColumn
            Get
                Return dcFebC6
            End Get
        End Property
        Public ReadOnly Property MarC1Column() As DataColumn
            Get
                Return dcMarC1
            End Get
        End Property
        Public ReadOnly Property MarC2Column() As DataColumn
            Get
                Return dcMarC2
            End Get
        End Property
        Public ReadOnly Property MarC3Column() As DataColumn
            Get
                Return dcMarC3
            End Get
        End Property
        Public ReadOnly Property MarC4Column() As DataColumn
            Get
                Return dcMarC4
            End Get
        End Property
        Public ReadOnly Property MarC5Column() As DataColumn
            Get
                Return dcMarC5
            End Get
        End Property
        Public ReadOnly Property MarC6Column() As DataColumn
            Get
                Return dcMarC6
            End Get
        End Property
        ''' <summary>
        ''' AprC1Column returns column 26 on a table built in code. Like every property here, it
        ''' performs no lookup when it is read.
        ''' </summary>
        Public ReadOnly Property AprC1Column() As DataColumn
            Get
                Return dcAprC1
            End Get
        End Property
        Public ReadOnly Property AprC2Column() As DataColumn
            Get
                Return dcAprC2
            End Get
        End Property
        Public ReadOnly Property AprC3Column() As DataColumn
            Get
                Return dcAprC3
            End Get
        End Property
        Public ReadOnly Property AprC4Column() As DataColumn
            Get
                Return dcAprC4
            End Get
        End Property
        Public ReadOnly Property AprC5Column() As DataColumn
            Get
                Return dcAprC5
            End Get
        End Property
        Public ReadOnly Property AprC6Column() As DataColumn
            Get
                Return dcAprC6
            End Get
        End Property
        Public ReadOnly Property MagC1Column() As DataColumn
            Get
                Return dcMagC1
            End Get
        End Property
        Public ReadOnly Property MagC2Column() As DataColumn
            Get
                Return dcMagC2
            End Get
        End Property
        Public ReadOnly Property MagC3Column() As DataColumn
            Get
                Return dcMagC3
            End Get
        End Property
        Public ReadOnly Property MagC4Column() As DataColumn
            Get
                Return dcMagC4
            End Get
        End Property
        Public ReadOnly Property MagC5Column() As DataColumn
            Get
                Return dcMagC5
            End Get
        End Property
        Public ReadOnly Property MagC6Column() As DataColumn
            Get
                Return dcMagC6
            End Get
        End Property
        Public ReadOnly Property GiuC1Column() As DataColumn
            Get
                Return dcGiuC1
            End Get
        End Property
        Public ReadOnly Property GiuC2Column() As DataColumn
            Get
                Return dcGiuC2
            End Get
        End Property
        Public ReadOnly Property GiuC3Column() As DataColumn
            Get
                Return dcGiuC3
            End Get
        End Property
        Public ReadOnly Property GiuC4Column() As DataColumn
            Get
                Return dcGiuC4
            End Get
        End Property
        Public ReadOnly Property GiuC5Column() As DataColumn
            Get
                Return dcGiuC5
            End Get
        End Property
        Public ReadOnly Property GiuC6Column() As DataColumn
            Get
                Return dcGiuC6
            End Get
        End Property
        ''' <summary>
        ''' LugC1Column returns column 44 on a table built in code.
        ''' </summary>
        Public ReadOnly Property LugC1Column() As DataColumn
            Get
                Return dcLugC1
            End Get
        End Property
        Public ReadOnly Property LugC2Column() As DataColumn
            Get
                Return dcLugC2
            End Get
        End Property
        Public ReadOnly Property LugC3Column() As DataColumn
            Get
                Return dcLugC3
            End Get
        End Property
        Public ReadOnly Property LugC4Column() As DataColumn
            Get
                Return dcLugC4
            End Get
        End Property
        Public ReadOnly Property LugC5Column() As DataColumn
            Get
                Return dcLugC5
            End Get
        End Property
        Public ReadOnly Property LugC6Column() As DataColumn
            Get
                Return dcLugC6
            End Get
        End Property
        Public ReadOnly Property AgoC1Column() As DataColumn
            Get
                Return dcAgoC1
            End Get
        End Property
        Public ReadOnly Property AgoC2Column() As DataColumn
            Get
                Return dcAgoC2
            End Get
        End Property
        Public ReadOnly Property AgoC3Column() As DataColumn
            Get
                Return dcAgoC3
            End Get
        End Property
        Public ReadOnly Property AgoC4Column() As DataColumn
            Get
                Return dcAgoC4
            End Get
        End Property
        Public ReadOnly Property AgoC5Column() As DataColumn
            Get
                Return dcAgoC5
            End Get
        End Property
        Public ReadOnly Property AgoC6Column() As DataColumn
            Get
                Return dcAgoC6
            End Get
        End Property
        Public ReadOnly Property SetC1Column() As DataColumn
            Get
                Return dcSetC1
            End Get
        End Property
        Public ReadOnly Property SetC2Column() As DataColumn
            Get
                Return dcSetC2
            End Get
        End Property
        Public ReadOnly Property SetC3Column() As DataColumn
            Get
                Return dcSetC3
            End Get
        End Property
        Public ReadOnly Property SetC4Column() As DataColumn
            Get
                Return dcSetC4
            End Get
        End Property
        Public ReadOnly Property SetC5Column() As DataColumn
            Get
                Return dcSetC5
            End Get
        End Property
        Public ReadOnly Property SetC6Column() As DataColumn
            Get
                Return dcSetC6
            End Get
        End Property
        Public ReadOnly Property OttC1Column() As DataColumn
            Get
                Return dcOttC1
            End Get
        End Property
        Public ReadOnly Property OttC2Column() As DataColumn
            Get
                Return dcOttC2
            End Get
        End Property
        Public ReadOnly Property OttC3Column() As DataColumn
            Get
                Return dcOttC3
            End Get
        End Property
        Public ReadOnly Property OttC4Column() As DataColumn
            Get
                Return dcOttC4
            End Get
        End Property
        Public ReadOnly Property OttC5Column() As DataColumn
            Get
                Return dcOttC5
            End Get
        End Property
        Public ReadOnly Property OttC6Column() As DataColumn
            Get
                Return dcOttC6
            End Get
        End Property
        Public ReadOnly Property NovC1Column() As DataColumn
            Get
                Return dcNovC1
            End Get
        End Property
        Public ReadOnly Property NovC2Column() As DataColumn
            Get
                Return dcNovC2
            End Get
        End Property
        Public ReadOnly Property NovC3Column() As DataColumn
            Get
                Return dcNovC3
            End Get
        End Property
        Public ReadOnly Property NovC4Column() As DataColumn
            Get
                Return dcNovC4
            End Get
        End Property
        Public ReadOnly Property NovC5Column() As DataColumn
            Get
                Return dcNovC5
            End Get
        End Property
        Public ReadOnly Property NovC6Column() As DataColumn
            Get
                Return dcNovC6
            End Get
        End Property
        ''' <summary>
        ''' DicC1Column returns column 74 on a table built in code, the start of the last monthly
        ''' block.
        ''' </summary>
        Public ReadOnly Property DicC1Column() As DataColumn
            Get
                Return dcDicC1
            End Get
        End Property
        Public ReadOnly Property DicC2Column() As DataColumn
            Get
                Return dcDicC2
            End Get
        End Property
        Public ReadOnly Property DicC3Column() As DataColumn
            Get
                Return dcDicC3
            End Get
        End Property
        Public ReadOnly Property DicC4Column() As DataColumn
            Get
                Return dcDicC4
            End Get
        End Property
        Public ReadOnly Property DicC5Column() As DataColumn
            Get
                Return dcDicC5
            End Get
        End Property
        Public ReadOnly Property DicC6Column() As DataColumn
            Get
                Return dcDicC6
            End Get
        End Property
        ''' <summary>
        ''' TotC1Column returns column 80. No Expression is set on it, so its values are stored and
        ''' never computed.
        ''' </summary>
        Public ReadOnly Property TotC1Column() As DataColumn
            Get
                Return dcTotC1
            End Get
        End Property
        Public ReadOnly Property TotC2Column() As DataColumn
            Get
                Return dcTotC2
            End Get
        End Property
        Public ReadOnly Property TotC3Column() As DataColumn
            Get
                Return dcTotC3
            End Get
        End Property
        Public ReadOnly Property TotC4Column() As DataColumn
            Get
                Return dcTotC4
            End Get
        End Property
        Public ReadOnly Property TotC5Column() As DataColumn
            Get
                Return dcTotC5
            End Get
        End Property
        Public ReadOnly Property TotC6Column() As DataColumn
            Get
                Return dcTotC6
            End Get
        End Property
        ''' <summary>
        ''' C14c1Column returns column 86.
        ''' </summary>
        Public ReadOnly Property C14c1Column() As DataColumn
            Get
                Return dcC14c1
            End Get
        End Property
        Public ReadOnly Property C14SolareColumn() As DataColumn
            Get
                Return dcC14Solare
            End Get
        End Property
        Public ReadOnly Property C14MensileColumn() As DataColumn
            Get
                Return dcC14Mensile
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumArcColumn returns the third and last key column, number 89.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property
        ''' <summary>
        ''' Sys_IdentityColumn returns the column whose AutoIncrement settings InitClass fixed. Its
        ''' AutoIncrementSeed and AutoIncrementStep can be read from this object.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property
        ''' <summary>
        ''' Sys_NumDicColumn returns column 91, the last column in the table.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that have not been accepted yet. Reading fields
        ''' of such a row through Item throws DeletedRowInaccessibleException.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
			Get
				' The value is taken from Rows.Count at the moment of the call. Rows created by
				' New_IVA_013Row but not yet added are not counted.
				Return Rows.Count
			End Get
		End Property

        ''' <summary>
        ''' As the Default property, Item lets callers write table(0) for the first row. The cast
        ''' succeeds because NewRowFromBuilder makes every row of this table a _IVA_013Row.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_013Row
            Get
                ' An index outside the range 0 to Count - 1 throws IndexOutOfRangeException.
                Return CType(Rows(index), _IVA_013Row)
            End Get
        End Property

		''' <summary>
		''' Overriding Clone means callers that clone through a plain DataTable reference still get
		''' a typed copy whose column fields are bound.
		''' </summary>
		Public Overloads Overrides Function Clone() As DataTable
			' The cast relies on MyBase.Clone producing an instance of this same type. The copy
			' has the structure but no rows, so its Count starts at 0.
			Dim td As _IVA_013DataTable = CType(MyBase.Clone, _IVA_013DataTable)
			' InitVars rebinds every column field by name, so typed accessors on the copy read the
			' copy's own columns.
			td.InitVars()
			' The typed copy is returned as a DataTable, but its runtime type stays
			' _IVA_013DataTable, so a cast back succeeds.
			Return td
		End Function


        ''' <summary>
        ''' Because Sys_Identity is drawn from the counter when the row is created, a row that is
        ''' created and then discarded leaves a gap. In an empty table, creating and discarding one
        ''' row and then creating and adding another stores 2, not 1, in the added row.
        ''' </summary>
        Public Function New_IVA_013Row() As _IVA_013Row
            ' The new row is detached and is part of the table only after Add_IVA_013Row. Its
            ' Sys_Identity value is taken from the autoincrement counter when the row is created,
            ' even if the row is never added.
            New_IVA_013Row = CType(NewRow(), _IVA_013Row)
        End Function

        ''' <summary>
        ''' The removed row ends up Detached and no longer appears in Count, Item or the enumerator.
        ''' </summary>
        Public Sub Remove_IVA_013Row(ByVal row As _IVA_013Row)
            ' Rows.Remove takes the row out of the collection at once instead of marking it
            ' Deleted. The removal therefore leaves no change record that a later update could
            ' turn into a delete.
            Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Only a detached row created by this table can be added. Passing a row that already
        ''' belongs to this table or to another table throws ArgumentException.
        ''' </summary>
        Public Sub Add_IVA_013Row(ByVal row As _IVA_013Row)
            ' Add throws NoNullAllowedException if Sys_NumDic or any key column is empty. It
            ' throws ConstraintException if the three key values repeat those of an existing row.
            Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying DataRowCollection, including rows marked Deleted. Items
            ' come back typed as Object, so a For Each loop needs _IVA_013Row as its variable type
            ' to reach the typed properties.
            Return Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes NewRow, and rows loaded from data, produce _IVA_013Row objects. Without this
        ''' override, the casts in New_IVA_013Row and in the Item property fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder comes from ADO.NET and is used only inside this call. The row
            ' constructor reads the owning table through it and caches that table as the typed
            ' table before the row holds any values.
            Return New _IVA_013Row(builder)
        End Function

        ''' <summary>
        ''' Tells ADO.NET which row type to use when it builds row arrays, so methods such as Select
        ''' return arrays of _IVA_013Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_013Row)
        End Function

        ''' <summary>
        ''' Looks up one row by its full three-part key. All three parts are needed; there is no
        ''' lookup by a partial key here.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_013Row
            ' Values must be passed in the key order of the constraint: ChiavePadre, ChiaveCustom,
            ' Sys_NumArc. The result is Nothing when no row matches. String comparison follows the
            ' table's CaseSensitive setting, which is False unless changed, so "ab" and "AB" find
            ' the same row. The unique constraint compares keys the same way.
            Return CType(Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_013Row)
        End Function

    End Class

	''' <summary>
	''' Tabella IVA_013
	'''</summary>
	<DebuggerStepThrough()> _
	Public Class _IVA_013Row
		Inherits DataRowBase

        ''' <summary>
        ''' The field is set once in the constructor and never reassigned, so a row stays tied to
        ''' the typed table that created it, even after it has been removed.
        ''' </summary>
        Private dtIVA_013 As _IVA_013DataTable

        ''' <summary>
        ''' The constructor is Friend, so rows can be created only inside this assembly. In the code
        ''' here, only NewRowFromBuilder creates them.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
			' The base constructor ties the row to its table, which is why Me.Table can be read on
			' the next line.
			MyBase.New(rb)
			' The row keeps a reference to its typed table so every accessor can reach the column
			' fields. Those fields must already be bound; indexing the row with a Nothing column
			' fails.
			dtIVA_013 = CType(Me.Table, _IVA_013DataTable)
        End Sub
        ''' <summary>
        ''' String fields are read and written through DataRowBase helpers, which also receive the
        ''' column name.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' The current value is read through the row indexer first, so for a column that
                ' was never set the helper receives DBNull.Value together with the name FLAG. What
                ' it returns in that case is decided in DataRowBase.
                Return MyBase.GetFieldString(Me(dtIVA_013.FLAGColumn), dtIVA_013.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Besides the name, SetField receives two values: the column's current value, read
                ' through the indexer, and the new Value. Nothing else in this setter writes to
                ' the row. Visual Basic would copy a value back through the indexer after the call
                ' only if that first parameter were ByRef.
                MyBase.SetField(Me(dtIVA_013.FLAGColumn), Value, dtIVA_013.FLAGColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DatVar is limited to six characters. A longer value throws when it is assigned.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_013.DatVarColumn), dtIVA_013.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_013.DatVarColumn), Value, dtIVA_013.DatVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' OraVar is limited to four characters.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_013.OraVarColumn), dtIVA_013.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_013.OraVarColumn), Value, dtIVA_013.OraVarColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' FlagEdit reads and writes column 3 in the same way FLAG uses column 0.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_013.FlagEditColumn), dtIVA_013.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_013.FlagEditColumn), Value, dtIVA_013.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First key column, at most four characters. Changing it on a row already in the table
        ''' re-checks uniqueness.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                ' On a row just created by New_IVA_013Row this column is still DBNull. The row
                ' cannot be added until a value is set here.
                Return MyBase.GetFieldString(Me(dtIVA_013.ChiavePadreColumn), dtIVA_013.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' On a detached row the new key is not checked against the table. The uniqueness
                ' check runs only when Add_IVA_013Row adds the row.
                MyBase.SetField(Me(dtIVA_013.ChiavePadreColumn), Value, dtIVA_013.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second key column, at most seven characters.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_013.ChiaveCustomColumn), dtIVA_013.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The length limit is checked on assignment whether or not the row is in the
                ' table. The uniqueness check, by contrast, waits until the row has been added.
                MyBase.SetField(Me(dtIVA_013.ChiaveCustomColumn), Value, dtIVA_013.ChiaveCustomColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' ForzaDati, at column 6, follows the same string pattern as FLAG, with a one-character
        ''' limit.
        ''' </summary>
        Public Property ForzaDati() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_013.ForzaDatiColumn), dtIVA_013.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_013.ForzaDatiColumn), Value, dtIVA_013.ForzaDatiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read through GetFieldShort to match the column's Int16 type.
        ''' </summary>
        Public Property Calcolo() As System.Int16
            Get
                ' Rows loaded through the dataset's deserialization or through Merge fill Calcolo
                ' directly. A value read here can therefore lie outside 0 and 1, even though the
                ' setter below rejects such values.
                Return MyBase.GetFieldShort(Me(dtIVA_013.CalcoloColumn), dtIVA_013.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int16)
                ' Int16.ToString yields only digits and a minus sign, so this substring test on
                ' "0|1" passes for 0 and 1 only. For example, 1 gives "1", which is found; 10
                ' gives "10" and -1 gives "-1", neither of which appears in "0|1".
                If Not ("0|1").Contains(Value.ToString) Then
                    ' A rejected value opens a modal message box and leaves the stored Calcolo
                    ' unchanged. No exception is raised, so a caller can only detect the rejection
                    ' by reading the property back and comparing.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_013",Value.ToString))
                Else
                    ' Reached only for 0 or 1. Writing through CalcoloColumn on the row indexer
                    ' skips this check entirely.
                    MyBase.SetField(Me(dtIVA_013.CalcoloColumn), Value, dtIVA_013.CalcoloColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The parameterless getter always passes False as the third argument. The overload below
        ''' forwards the caller's flag instead, and the setter stores the value unchanged.
        ''' </summary>
        Public Property GenC1() As Long
            Get
                ' Reads column 8 through its DataColumn, not by ordinal, so the property still
                ' works on a table whose columns arrived through Merge in a different order.
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC1Column), dtIVA_013.GenC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                ' A Long matches the column's Int64 type exactly, so any value the property
                ' accepts fits the column. Amounts have no range check, unlike Calcolo.
                MyBase.SetField(Me(dtIVA_013.GenC1Column), Value, dtIVA_013.GenC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Reads the same column with the caller's bolNegative flag. The property has no setter, so
        ''' writes go through the parameterless GenC1.
        ''' </summary>
        Public ReadOnly Property GenC1(bolNegative as boolean) As Long
            Get
                ' Both GenC1 forms read the same cell and differ only in the flag. GenC1(False)
                ' therefore calls GetFieldlong with exactly the same arguments as the
                ' parameterless GenC1.
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC1Column), dtIVA_013.GenC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GenC2, at column 9, differs from GenC1 only in the column it indexes.
        ''' </summary>
        Public Property GenC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC2Column), dtIVA_013.GenC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GenC2Column), Value, dtIVA_013.GenC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GenC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC2Column), dtIVA_013.GenC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GenC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC3Column), dtIVA_013.GenC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GenC3Column), Value, dtIVA_013.GenC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GenC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC3Column), dtIVA_013.GenC3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GenC4 uses column 11.
        ''' </summary>
        Public Property GenC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC4Column), dtIVA_013.GenC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GenC4Column), Value, dtIVA_013.GenC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GenC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC4Column), dtIVA_013.GenC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GenC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC5Column), dtIVA_013.GenC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GenC5Column), Value, dtIVA_013.GenC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GenC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC5Column), dtIVA_013.GenC5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GenC6 uses column 13, the last column of the first month block.
        ''' </summary>
        Public Property GenC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC6Column), dtIVA_013.GenC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GenC6Column), Value, dtIVA_013.GenC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GenC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GenC6Column), dtIVA_013.GenC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' FebC1 to FebC6 and every later month follow the GenC1 pattern exactly: a read-write
        ''' property that passes False, plus a read-only overload that forwards the flag.
        ''' </summary>
        Public Property FebC1() As Long
            Get
                ' FebC1 reads column 14, which is 8 + 6 × 1 + 0.
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC1Column), dtIVA_013.FebC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.FebC1Column), Value, dtIVA_013.FebC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic resolves FebC1 written without arguments to the parameterless form, while
        ''' FebC1(True) selects this overload. An assignment such as FebC1(True) = 5 does not
        ''' compile, because this overload is ReadOnly.
        ''' </summary>
        Public ReadOnly Property FebC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC1Column), dtIVA_013.FebC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FebC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC2Column), dtIVA_013.FebC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.FebC2Column), Value, dtIVA_013.FebC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FebC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC2Column), dtIVA_013.FebC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FebC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC3Column), dtIVA_013.FebC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.FebC3Column), Value, dtIVA_013.FebC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FebC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC3Column), dtIVA_013.FebC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FebC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC4Column), dtIVA_013.FebC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.FebC4Column), Value, dtIVA_013.FebC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FebC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC4Column), dtIVA_013.FebC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FebC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC5Column), dtIVA_013.FebC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.FebC5Column), Value, dtIVA_013.FebC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FebC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC5Column), dtIVA_013.FebC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property FebC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC6Column), dtIVA_013.FebC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.FebC6Column), Value, dtIVA_013.FebC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property FebC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.FebC6Column), dtIVA_013.FebC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MarC1 reads column 20, which is 8 + 6 × 2 + 0.
        ''' </summary>
        Public Property MarC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC1Column), dtIVA_013.MarC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MarC1Column), Value, dtIVA_013.MarC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MarC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC1Column), dtIVA_013.MarC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MarC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC2Column), dtIVA_013.MarC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MarC2Column), Value, dtIVA_013.MarC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MarC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC2Column), dtIVA_013.MarC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MarC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC3Column), dtIVA_013.MarC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MarC3Column), Value, dtIVA_013.MarC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MarC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC3Column), dtIVA_013.MarC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MarC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC4Column), dtIVA_013.MarC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MarC4Column), Value, dtIVA_013.MarC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MarC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC4Column), dtIVA_013.MarC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MarC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC5Column), dtIVA_013.MarC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MarC5Column), Value, dtIVA_013.MarC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MarC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC5Column), dtIVA_013.MarC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MarC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC6Column), dtIVA_013.MarC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MarC6Column), Value, dtIVA_013.MarC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MarC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MarC6Column), dtIVA_013.MarC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AprC1 reads column 26.
        ''' </summary>
        Public Property AprC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC1Column), dtIVA_013.AprC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AprC1Column), Value, dtIVA_013.AprC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AprC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC1Column), dtIVA_013.AprC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AprC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC2Column), dtIVA_013.AprC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AprC2Column), Value, dtIVA_013.AprC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AprC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC2Column), dtIVA_013.AprC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AprC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC3Column), dtIVA_013.AprC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AprC3Column), Value, dtIVA_013.AprC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AprC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC3Column), dtIVA_013.AprC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AprC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC4Column), dtIVA_013.AprC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AprC4Column), Value, dtIVA_013.AprC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AprC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC4Column), dtIVA_013.AprC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AprC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC5Column), dtIVA_013.AprC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AprC5Column), Value, dtIVA_013.AprC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AprC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC5Column), dtIVA_013.AprC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AprC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC6Column), dtIVA_013.AprC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AprC6Column), Value, dtIVA_013.AprC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AprC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AprC6Column), dtIVA_013.AprC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MagC1 reads column 32.
        ''' </summary>
        Public Property MagC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC1Column), dtIVA_013.MagC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MagC1Column), Value, dtIVA_013.MagC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MagC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC1Column), dtIVA_013.MagC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MagC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC2Column), dtIVA_013.MagC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MagC2Column), Value, dtIVA_013.MagC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MagC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC2Column), dtIVA_013.MagC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MagC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC3Column), dtIVA_013.MagC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MagC3Column), Value, dtIVA_013.MagC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MagC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC3Column), dtIVA_013.MagC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MagC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC4Column), dtIVA_013.MagC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MagC4Column), Value, dtIVA_013.MagC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MagC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC4Column), dtIVA_013.MagC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MagC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC5Column), dtIVA_013.MagC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MagC5Column), Value, dtIVA_013.MagC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MagC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC5Column), dtIVA_013.MagC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property MagC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC6Column), dtIVA_013.MagC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.MagC6Column), Value, dtIVA_013.MagC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property MagC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.MagC6Column), dtIVA_013.MagC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GiuC1 reads column 38.
        ''' </summary>
        Public Property GiuC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC1Column), dtIVA_013.GiuC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GiuC1Column), Value, dtIVA_013.GiuC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GiuC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC1Column), dtIVA_013.GiuC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GiuC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC2Column), dtIVA_013.GiuC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GiuC2Column), Value, dtIVA_013.GiuC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GiuC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC2Column), dtIVA_013.GiuC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GiuC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC3Column), dtIVA_013.GiuC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GiuC3Column), Value, dtIVA_013.GiuC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GiuC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC3Column), dtIVA_013.GiuC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GiuC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC4Column), dtIVA_013.GiuC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GiuC4Column), Value, dtIVA_013.GiuC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GiuC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC4Column), dtIVA_013.GiuC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GiuC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC5Column), dtIVA_013.GiuC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GiuC5Column), Value, dtIVA_013.GiuC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GiuC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC5Column), dtIVA_013.GiuC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property GiuC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC6Column), dtIVA_013.GiuC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.GiuC6Column), Value, dtIVA_013.GiuC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property GiuC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.GiuC6Column), dtIVA_013.GiuC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LugC1 reads column 44.
        ''' </summary>
        Public Property LugC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC1Column), dtIVA_013.LugC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.LugC1Column), Value, dtIVA_013.LugC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LugC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC1Column), dtIVA_013.LugC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LugC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC2Column), dtIVA_013.LugC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.LugC2Column), Value, dtIVA_013.LugC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LugC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC2Column), dtIVA_013.LugC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LugC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC3Column), dtIVA_013.LugC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.LugC3Column), Value, dtIVA_013.LugC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LugC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC3Column), dtIVA_013.LugC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LugC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC4Column), dtIVA_013.LugC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.LugC4Column), Value, dtIVA_013.LugC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LugC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC4Column), dtIVA_013.LugC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LugC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC5Column), dtIVA_013.LugC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.LugC5Column), Value, dtIVA_013.LugC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LugC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC5Column), dtIVA_013.LugC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LugC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC6Column), dtIVA_013.LugC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.LugC6Column), Value, dtIVA_013.LugC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property LugC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.LugC6Column), dtIVA_013.LugC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AgoC1 reads column 50.
        ''' </summary>
        Public Property AgoC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC1Column), dtIVA_013.AgoC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AgoC1Column), Value, dtIVA_013.AgoC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgoC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC1Column), dtIVA_013.AgoC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgoC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC2Column), dtIVA_013.AgoC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AgoC2Column), Value, dtIVA_013.AgoC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgoC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC2Column), dtIVA_013.AgoC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgoC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC3Column), dtIVA_013.AgoC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AgoC3Column), Value, dtIVA_013.AgoC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgoC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC3Column), dtIVA_013.AgoC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgoC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC4Column), dtIVA_013.AgoC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AgoC4Column), Value, dtIVA_013.AgoC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgoC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC4Column), dtIVA_013.AgoC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgoC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC5Column), dtIVA_013.AgoC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AgoC5Column), Value, dtIVA_013.AgoC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgoC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC5Column), dtIVA_013.AgoC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AgoC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC6Column), dtIVA_013.AgoC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.AgoC6Column), Value, dtIVA_013.AgoC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AgoC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.AgoC6Column), dtIVA_013.AgoC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' SetC1 reads column 56, which is 8 + 6 × 8 + 0.
        ''' </summary>
        Public Property SetC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC1Column), dtIVA_013.SetC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.SetC1Column), Value, dtIVA_013.SetC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SetC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC1Column), dtIVA_013.SetC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SetC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC2Column), dtIVA_013.SetC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.SetC2Column), Value, dtIVA_013.SetC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SetC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC2Column), dtIVA_013.SetC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SetC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC3Column), dtIVA_013.SetC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.SetC3Column), Value, dtIVA_013.SetC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SetC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC3Column), dtIVA_013.SetC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SetC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC4Column), dtIVA_013.SetC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.SetC4Column), Value, dtIVA_013.SetC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SetC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC4Column), dtIVA_013.SetC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SetC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC5Column), dtIVA_013.SetC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.SetC5Column), Value, dtIVA_013.SetC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SetC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC5Column), dtIVA_013.SetC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property SetC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC6Column), dtIVA_013.SetC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.SetC6Column), Value, dtIVA_013.SetC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property SetC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.SetC6Column), dtIVA_013.SetC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' OttC1 reads column 62.
        ''' </summary>
        Public Property OttC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC1Column), dtIVA_013.OttC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.OttC1Column), Value, dtIVA_013.OttC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OttC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC1Column), dtIVA_013.OttC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OttC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC2Column), dtIVA_013.OttC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.OttC2Column), Value, dtIVA_013.OttC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OttC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC2Column), dtIVA_013.OttC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OttC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC3Column), dtIVA_013.OttC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.OttC3Column), Value, dtIVA_013.OttC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OttC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC3Column), dtIVA_013.OttC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OttC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC4Column), dtIVA_013.OttC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.OttC4Column), Value, dtIVA_013.OttC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OttC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC4Column), dtIVA_013.OttC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OttC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC5Column), dtIVA_013.OttC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.OttC5Column), Value, dtIVA_013.OttC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OttC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC5Column), dtIVA_013.OttC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property OttC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC6Column), dtIVA_013.OttC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.OttC6Column), Value, dtIVA_013.OttC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OttC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.OttC6Column), dtIVA_013.OttC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NovC1 reads column 68.
        ''' </summary>
        Public Property NovC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC1Column), dtIVA_013.NovC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.NovC1Column), Value, dtIVA_013.NovC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NovC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC1Column), dtIVA_013.NovC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NovC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC2Column), dtIVA_013.NovC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.NovC2Column), Value, dtIVA_013.NovC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NovC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC2Column), dtIVA_013.NovC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NovC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC3Column), dtIVA_013.NovC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.NovC3Column), Value, dtIVA_013.NovC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NovC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC3Column), dtIVA_013.NovC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NovC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC4Column), dtIVA_013.NovC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.NovC4Column), Value, dtIVA_013.NovC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NovC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC4Column), dtIVA_013.NovC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NovC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC5Column), dtIVA_013.NovC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.NovC5Column), Value, dtIVA_013.NovC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NovC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC5Column), dtIVA_013.NovC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property NovC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC6Column), dtIVA_013.NovC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.NovC6Column), Value, dtIVA_013.NovC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property NovC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.NovC6Column), dtIVA_013.NovC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DicC1 reads column 74, which is 8 + 6 × 11 + 0.
        ''' </summary>
        Public Property DicC1() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC1Column), dtIVA_013.DicC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.DicC1Column), Value, dtIVA_013.DicC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DicC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC1Column), dtIVA_013.DicC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DicC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC2Column), dtIVA_013.DicC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.DicC2Column), Value, dtIVA_013.DicC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DicC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC2Column), dtIVA_013.DicC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DicC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC3Column), dtIVA_013.DicC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.DicC3Column), Value, dtIVA_013.DicC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DicC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC3Column), dtIVA_013.DicC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DicC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC4Column), dtIVA_013.DicC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.DicC4Column), Value, dtIVA_013.DicC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DicC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC4Column), dtIVA_013.DicC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DicC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC5Column), dtIVA_013.DicC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.DicC5Column), Value, dtIVA_013.DicC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property DicC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC5Column), dtIVA_013.DicC5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property DicC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC6Column), dtIVA_013.DicC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.DicC6Column), Value, dtIVA_013.DicC6Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' DicC6 reads column 79, the last monthly column, which is 8 + 66 + 5.
        ''' </summary>
        Public ReadOnly Property DicC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.DicC6Column), dtIVA_013.DicC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotC1 is a stored value. Setting a monthly amount does not update it.
        ''' </summary>
        Public Property TotC1() As Long
            Get
                ' TotC1 reads column 80.
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC1Column), dtIVA_013.TotC1Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                ' Writing TotC1 changes only column 80. Setting GenC1 to 10 and FebC1 to 20, for
                ' example, leaves TotC1 at whatever was stored before, not at 30.
                MyBase.SetField(Me(dtIVA_013.TotC1Column), Value, dtIVA_013.TotC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flagged read for the total works like the monthly ones.
        ''' </summary>
        Public ReadOnly Property TotC1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC1Column), dtIVA_013.TotC1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotC2() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC2Column), dtIVA_013.TotC2Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.TotC2Column), Value, dtIVA_013.TotC2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotC2(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC2Column), dtIVA_013.TotC2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotC3() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC3Column), dtIVA_013.TotC3Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.TotC3Column), Value, dtIVA_013.TotC3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotC3(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC3Column), dtIVA_013.TotC3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotC4() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC4Column), dtIVA_013.TotC4Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.TotC4Column), Value, dtIVA_013.TotC4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotC4(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC4Column), dtIVA_013.TotC4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotC5() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC5Column), dtIVA_013.TotC5Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.TotC5Column), Value, dtIVA_013.TotC5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotC5(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC5Column), dtIVA_013.TotC5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotC6 uses column 85, the last total.
        ''' </summary>
        Public Property TotC6() As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC6Column), dtIVA_013.TotC6Column.ColumnName,False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.TotC6Column), Value, dtIVA_013.TotC6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotC6(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.TotC6Column), dtIVA_013.TotC6Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C14c1 has the same Int64 type and the same pair of read overloads as the amount columns.
        ''' </summary>
        Public Property C14c1() As Long
            Get
                ' C14c1 reads column 86. Its getter passes False in the same way the amount
                ' getters do.
                Return MyBase.GetFieldlong(Me(dtIVA_013.C14c1Column), dtIVA_013.C14c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                MyBase.SetField(Me(dtIVA_013.C14c1Column), Value, dtIVA_013.C14c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property C14c1(bolNegative as boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(dtIVA_013.C14c1Column), dtIVA_013.C14c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' C14Solare and C14Mensile accept one character each. Longer strings throw
        ''' ArgumentException.
        ''' </summary>
        Public Property C14Solare() As String
            Get
                ' C14Solare reads column 87.
                Return MyBase.GetFieldString(Me(dtIVA_013.C14SolareColumn), dtIVA_013.C14SolareColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_013.C14SolareColumn), Value, dtIVA_013.C14SolareColumn.ColumnName)
            End Set
        End Property
        Public Property C14Mensile() As String
            Get
                ' C14Mensile reads column 88.
                Return MyBase.GetFieldString(Me(dtIVA_013.C14MensileColumn), dtIVA_013.C14MensileColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_013.C14MensileColumn), Value, dtIVA_013.C14MensileColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Third key column. Changing it on a row already in the table re-checks uniqueness against
        ''' the other rows and throws ConstraintException on a clash.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc reads column 89. On a new row it holds DBNull until it is set, and
                ' the row cannot be added before then.
                Return MyBase.GetFieldString(Me(dtIVA_013.Sys_NumArcColumn), dtIVA_013.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' The column holds at most three characters, so a value such as "abcd" throws on
                ' assignment, whether or not the row is in the table.
                MyBase.SetField(Me(dtIVA_013.Sys_NumArcColumn), Value, dtIVA_013.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Writing here replaces the autoincrement value. The column does not allow null, so the
        ''' value cannot be cleared.
        ''' </summary>
        Public Property Sys_Identity() As System.Int32
            Get
                ' An Int32 helper reads this Int32 column. Unlike the key columns and Sys_NumDic,
                ' this value is already present when New_IVA_013Row returns, because the
                ' autoincrement fills it then.
                Return MyBase.GetFieldInt(Me(dtIVA_013.Sys_IdentityColumn), dtIVA_013.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As System.Int32)
                ' A value written here can repeat another row's Sys_Identity without error,
                ' because no constraint covers this column.
                MyBase.SetField(Me(dtIVA_013.Sys_IdentityColumn), Value, dtIVA_013.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Mandatory: a row added without this value is rejected by Rows.Add.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                ' Until it is assigned on a new row, this cell holds DBNull, so reading it before
                ' setting it passes DBNull to GetFieldInt.
                Return MyBase.GetFieldInt(Me(dtIVA_013.Sys_NumDicColumn), dtIVA_013.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)
                ' Assigning any Int32, including 0, satisfies the non-null rule, because 0 is a
                ' value and not an empty field.
                MyBase.SetField(Me(dtIVA_013.Sys_NumDicColumn), Value, dtIVA_013.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
