Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Public Class dsIVA_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    ''' This holds the single typed table. InitClass sets it on normal construction, and InitVars
    ''' sets it after deserialization or Clone. It stays Nothing if a deserialized schema had no
    ''' IVA_055 table.
    ''' </summary>
    Private dtIVA_055 As _IVA_055DataTable
    
    ''' <summary>
    ''' Creating the set this way gives one empty IVA_055 table with its 58 columns, its three-part
    ''' key and constraints turned on. The DebuggerNonUserCode attribute on each member, together
    ''' with DebuggerStepThrough on the class, makes a debugger step over these members rather than
    ''' into them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' The base constructor runs while dtIVA_055 is still Nothing. The _IVA_055 property
        ' therefore returns Nothing until InitClass below has finished.
        MyBase.New
        ' This path builds the table from code. The deserialization constructor builds it from the
        ' schema in info instead.
        InitClass
    End Sub
    
    ''' <summary>
    ''' The formatter reaches this constructor when it reads a serialized dsIVA_055 back. It is
    ''' Protected, so ordinary callers use the parameterless one. Both branches below put the tables
    ''' in place before any row is read. Both also end with dtIVA_055 bound either to the typed
    ''' table or to Nothing.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' info is not passed to the base constructor. All reading of info therefore happens in
        ' this constructor and in GetSerializationData at its end.
        MyBase.New
        ' GetValue throws SerializationException when info has no "XmlSchema" entry at all. An
        ' entry whose value is Nothing takes the InitClass branch instead.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            ' ds is a scratch set that exists only to parse the schema text. Its tables are not
            ' moved into this instance. The typed table is created from the name alone, and Merge
            ' adds the columns to it.
            Dim ds As DataSet = New DataSet()
            ' Only the schema is read into ds; it never holds rows.
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Looking up a table name that is not in the collection yields Nothing rather than an
            ' exception. That is why this test is needed before the typed table is built.
            If (Not (ds.Tables("IVA_055")) Is Nothing) Then
                ' The typed table is built from the schema table's name only, with no columns. The
                ' Merge below adds the columns into it. The table must already be in Tables when
                ' Merge runs. Otherwise Merge would add a plain DataTable named IVA_055, and the
                ' cast in InitVars would throw InvalidCastException.
                Me.Tables.Add(New _IVA_055DataTable(ds.Tables("IVA_055")))
            End If
            ' DataSetName and EnforceConstraints come from the serialized schema, not from
            ' InitClass. A schema saved with constraints off leaves them off for this instance,
            ' and duplicate keys are then not refused.
            Me.DataSetName = ds.DataSetName
            ' No rows have been read at this point, so turning constraints on cannot fail on
            ' existing data. Any check against rows comes only after this assignment.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Only schema comes across here, since ds was filled by ReadXmlSchema and holds no
            ' rows. MissingSchemaAction.Add is what creates the columns and any further tables
            ' from that schema. InitClass never runs on this path, so column lengths, nullability
            ' and the key are whatever the schema carried.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' This must follow Merge. The column fields are found by name, and before Merge the
            ' typed table has no columns to find.
            Me.InitVars
        Else
            ' Without a schema the table is built from code, exactly as in the parameterless
            ' constructor, and the rows in info then fill it.
            Me.InitClass
        End If
        ' Row data is read from info only after the tables exist, so the rows land in the typed
        ' table rather than in tables created on the fly.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' This is Friend, so only code in the same assembly can call it; the deserialization
    ''' constructor and Clone both do. It only looks tables up and never adds or removes one, so a
    ''' second call leaves the same bindings as the first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        ' The table is found by name. If it is missing, dtIVA_055 stays Nothing and the _IVA_055
        ' property returns Nothing. If a table of that name exists but is not of the typed class,
        ' this cast throws InvalidCastException.
        dtIVA_055 = CType(Me.Tables("IVA_055"), _IVA_055DataTable)
        ' The guard stops a set without IVA_055 from failing here with a NullReferenceException.
        ' Such a set still works as a DataSet, but every typed access through _IVA_055 then has to
        ' check for Nothing first.
        If (Not (dtIVA_055) Is Nothing) Then
            ' The table's own InitVars rebinds its 58 column fields by name. Without it the typed
            ' row properties would reach their columns through fields that are still Nothing.
            dtIVA_055.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' This is Private and is called only from the parameterless constructor and from the
    ''' schema-less deserialization branch, each time on a set that has no tables yet. Running it on
    ''' a set that already held a table named IVA_055 would make Tables.Add throw
    ''' DuplicateNameException.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name in WriteXml and GetXml output, so changing it
        ' changes the XML this set produces.
        Me.DataSetName = "dsIVA_055"
        ' With EnforceConstraints on, the key on IVA_055 is checked on every Add and on every
        ' change to a key column.
        Me.EnforceConstraints = true
        ' The typed table's own constructor builds all 58 columns and the key before the table is
        ' added here.
        dtIVA_055 = New _IVA_055DataTable
        ' After Add the table belongs to this set. Adding that same table object to a second
        ' DataSet throws ArgumentException, so a table taken from _IVA_055 cannot be shared
        ' between sets; Copy or Clone has to be used instead.
        Me.Tables.Add(dtIVA_055)
    End Sub
    
    ''' <summary>
    ''' Returning False tells design-time code serialization not to persist the Tables collection.
    ''' The table is rebuilt by InitClass whenever the set is constructed.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' No relation is created anywhere in this class. Returning False keeps the Relations
    ''' collection out of design-time code serialization as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Overloads keeps any base-class GetTabellaByType with a different parameter list visible next
    ''' to this one. Example: on a set built by the parameterless constructor,
    ''' GetTabellaByType(GetType(_IVA_055DataTable)) returns the IVA_055 table.
    ''' GetTabellaByType(GetType(DataTableBase)) returns Nothing, because that table's exact type is
    ''' the derived one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overloads Function GetTabellaByType(objtype As Type) As DataTableBase
        ' Tables is walked in the order the tables were added. Passing Nothing for objtype never
        ' matches: dt.GetType() is never Nothing, and the shared Equals returns False when only
        ' one argument is Nothing. The loop then ends and Nothing is returned.
        For Each dt As DataTable In Me.Tables
            ' The match is on the exact runtime type, so a table whose type derives from objtype
            ' is not returned. The first match in Tables order is returned, or Nothing when there
            ' is none. With Option Strict Off, the match is converted to DataTableBase implicitly.
            ' A match that is not a DataTableBase, such as a plain DataTable found when asking for
            ' GetType(DataTable), throws InvalidCastException.
            If Equals(dt.GetType(), objtype) Then Return dt
        Next
        ' This is reached both for a type that no table has and for a Nothing argument, so the
        ' result does not tell the two cases apart.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' No lookup happens here; the property hands back the field bound by InitClass or InitVars. A
    ''' reference taken from it before Clone keeps pointing at this set's table, because Clone
    ''' rebinds only the copy.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property _IVA_055() As _IVA_055DataTable
        Get
            ' This returns Nothing when a deserialized schema had no IVA_055 table.
            Return Me.dtIVA_055
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure, meaning the table, its columns and the key, but no rows.
    ''' Copy is the call that also brings rows across.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone creates an object of the same runtime type as this instance, and that is
        ' what lets this cast to dsIVA_055 succeed.
        Dim cln As dsIVA_055 = CType(MyBase.Clone, dsIVA_055)
        ' MyBase.Clone builds the copy's tables itself. InitVars then binds dtIVA_055 and the
        ' column fields to the copy's own IVA_055 table. Without this, the clone's _IVA_055
        ' property would not be bound to the clone's own table.
        cln.InitVars
        ' The override must keep the base return type DataSet. Callers that need the typed set
        ' write CType(x.Clone(), dsIVA_055) and then reach the table through _IVA_055.
        Return cln
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_055DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set in two ways: by InitClass when the table is built from code, and
        ''' by InitVars, which finds them by name, after deserialization or cloning. Row properties
        ''' reach their columns only through these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        ''' <summary>
        ''' Apart from the three key columns, DatVar and OraVar are the only String columns wider
        ''' than one character, at 6 and 4. Every other String column holds at most one character.
        ''' </summary>
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        ''' <summary>
        ''' dcChiavePadre, dcChiaveCustom and, further down, dcSys_NumArc are the three key columns.
        ''' The key constraint at the end of InitClass refers to these fields, so each must be
        ''' assigned before that constraint is built.
        ''' </summary>
        Private dcChiavePadre As DataColumn
        
        Private dcChiaveCustom As DataColumn
        
        ''' <summary>
        ''' dcInterQua and dcCalcolo are Int16 columns whose row setters accept only a short list of
        ''' values. The column itself accepts any Short.
        ''' </summary>
        Private dcInterQua As DataColumn
        
        Private dcCalcolo As DataColumn
        
        ''' <summary>
        ''' The nine Rich fields use the suffixes A, A_S3A, E, F, F_S1, F_S2, F_S6, J and L. The
        ''' Comp, Stp and C_Old groups below repeat the same nine. All 36 are one-character String
        ''' columns that allow DBNull.
        ''' </summary>
        Private dcRichA As DataColumn
        
        Private dcRichA_S3A As DataColumn
        
        Private dcRichE As DataColumn
        
        Private dcRichF As DataColumn
        
        Private dcRichF_S1 As DataColumn
        
        Private dcRichF_S2 As DataColumn
        
        Private dcRichF_S6 As DataColumn
        
        Private dcRichJ As DataColumn
        
        Private dcRichL As DataColumn
        
        Private dcCompA As DataColumn
        
        Private dcCompA_S3A As DataColumn
        
        Private dcCompE As DataColumn
        
        Private dcCompF As DataColumn
        
        Private dcCompF_S1 As DataColumn
        
        Private dcCompF_S2 As DataColumn
        
        Private dcCompF_S6 As DataColumn
        
        Private dcCompJ As DataColumn
        
        Private dcCompL As DataColumn
        
        ''' <summary>
        ''' The five Comp_V fields use only the suffixes A, E, F, J and L, with no S-variants. Like
        ''' the groups around them, they are one-character String columns.
        ''' </summary>
        Private dcComp_VA As DataColumn
        
        Private dcComp_VE As DataColumn
        
        Private dcComp_VF As DataColumn
        
        Private dcComp_VJ As DataColumn
        
        Private dcComp_VL As DataColumn
        
        ''' <summary>
        ''' dcNumModVF is the only Int16 field among the string groups. It sits at index 31, between
        ''' Comp_VL at 30 and StpA at 32.
        ''' </summary>
        Private dcNumModVF As DataColumn
        
        Private dcStpA As DataColumn
        
        Private dcStpA_S3A As DataColumn
        
        Private dcStpE As DataColumn
        
        Private dcStpF As DataColumn
        
        Private dcStpF_S1 As DataColumn
        
        Private dcStpF_S2 As DataColumn
        
        Private dcStpF_S6 As DataColumn
        
        Private dcStpJ As DataColumn
        
        Private dcStpL As DataColumn
        
        Private dcC_OldA As DataColumn
        
        Private dcC_OldA_S3A As DataColumn
        
        Private dcC_OldE As DataColumn
        
        Private dcC_OldF As DataColumn
        
        Private dcC_OldF_S1 As DataColumn
        
        Private dcC_OldF_S2 As DataColumn
        
        Private dcC_OldF_S6 As DataColumn
        
        Private dcC_OldJ As DataColumn
        
        Private dcC_OldL As DataColumn
        
        ''' <summary>
        ''' The five StatoMessaggi fields, with suffixes VA, VE, VF, VL_VX and A, are Int16 columns
        ''' at indexes 50 to 54. They have no MaxLength, and their setters do no range check.
        ''' </summary>
        Private dcStatoMessaggiVA As DataColumn
        
        Private dcStatoMessaggiVE As DataColumn
        
        Private dcStatoMessaggiVF As DataColumn
        
        Private dcStatoMessaggiVL_VX As DataColumn
        
        Private dcStatoMessaggiA As DataColumn
        
        Private dcSys_NumArc As DataColumn
        
        ''' <summary>
        ''' dcSys_Identity and dcSys_NumDic are the only Int32 columns and the only non-key columns
        ''' that refuse DBNull. Sys_Identity gets its value from the table, while Sys_NumDic must be
        ''' set by the caller.
        ''' </summary>
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' This is Friend, so only code in this assembly, such as dsIVA_055.InitClass, can create
        ''' the table directly. The name "IVA_055" passed to the base constructor must stay as it
        ''' is. dsIVA_055 finds its table by that literal in InitVars and in its deserialization
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New()
            ' Columns and the key are built before the settings that follow. The same settings are
            ' repeated in the constructor that takes a table, and the two lists must stay in step.
            MyBase.New("IVA_055")
            ' InitClass runs after the base constructor returns, so the table has no columns while
            ' the base class is being constructed.
            Me.InitClass
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        ''' <summary>
        ''' dsIVA_055's deserialization constructor calls this with the table parsed from the
        ''' schema, so the name there is always IVA_055. Passing Nothing fails with
        ''' NullReferenceException while table.TableName is evaluated, before the base constructor
        ''' runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            ' Only the name is taken from table. No columns are created, InitClass is not called,
            ' and the column fields stay Nothing until InitVars runs once the columns exist. The
            ' settings below must stay identical to those in the parameterless constructor.
            MyBase.New(table.TableName)
            Me.NomeDatabase = "TELROTRO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        ''' <summary>
        ''' This is Friend and is called from dsIVA_055.InitVars and from Clone. It changes no
        ''' columns, only the fields. Each run reflects the columns present at that moment, so it
        ''' can be run again whenever the column set may have been replaced.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these names must match InitClass and any
            ' deserialized schema. A missing column leaves its field Nothing without error, and
            ' the matching typed row property fails only when it is used.
            Me.dcFLAG = MyBase.Columns("FLAG")
            ' When no column has exactly this name, the lookup falls back to a case-insensitive
            ' match. A schema that spelled the column "datvar" would therefore still bind here.
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            Me.dcInterQua = MyBase.Columns("InterQua")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            ' Each lookup stands alone, so the order of these assignments has no effect; only the
            ' names must match. Column positions, which matter for ItemArray, come from InitClass
            ' or from the schema, not from here.
            Me.dcRichA = MyBase.Columns("RichA")
            Me.dcRichA_S3A = MyBase.Columns("RichA_S3A")
            Me.dcRichE = MyBase.Columns("RichE")
            Me.dcRichF = MyBase.Columns("RichF")
            Me.dcRichF_S1 = MyBase.Columns("RichF_S1")
            Me.dcRichF_S2 = MyBase.Columns("RichF_S2")
            Me.dcRichF_S6 = MyBase.Columns("RichF_S6")
            Me.dcRichJ = MyBase.Columns("RichJ")
            Me.dcRichL = MyBase.Columns("RichL")
            Me.dcCompA = MyBase.Columns("CompA")
            Me.dcCompA_S3A = MyBase.Columns("CompA_S3A")
            Me.dcCompE = MyBase.Columns("CompE")
            Me.dcCompF = MyBase.Columns("CompF")
            Me.dcCompF_S1 = MyBase.Columns("CompF_S1")
            Me.dcCompF_S2 = MyBase.Columns("CompF_S2")
            Me.dcCompF_S6 = MyBase.Columns("CompF_S6")
            Me.dcCompJ = MyBase.Columns("CompJ")
            Me.dcCompL = MyBase.Columns("CompL")
            Me.dcComp_VA = MyBase.Columns("Comp_VA")
            Me.dcComp_VE = MyBase.Columns("Comp_VE")
            Me.dcComp_VF = MyBase.Columns("Comp_VF")
            Me.dcComp_VJ = MyBase.Columns("Comp_VJ")
            Me.dcComp_VL = MyBase.Columns("Comp_VL")
            ' Binding by name does not check the column's DataType. A schema that declared
            ' NumModVF with another type would still bind here.
            Me.dcNumModVF = MyBase.Columns("NumModVF")
            Me.dcStpA = MyBase.Columns("StpA")
            Me.dcStpA_S3A = MyBase.Columns("StpA_S3A")
            Me.dcStpE = MyBase.Columns("StpE")
            Me.dcStpF = MyBase.Columns("StpF")
            Me.dcStpF_S1 = MyBase.Columns("StpF_S1")
            Me.dcStpF_S2 = MyBase.Columns("StpF_S2")
            Me.dcStpF_S6 = MyBase.Columns("StpF_S6")
            Me.dcStpJ = MyBase.Columns("StpJ")
            Me.dcStpL = MyBase.Columns("StpL")
            Me.dcC_OldA = MyBase.Columns("C_OldA")
            Me.dcC_OldA_S3A = MyBase.Columns("C_OldA_S3A")
            Me.dcC_OldE = MyBase.Columns("C_OldE")
            Me.dcC_OldF = MyBase.Columns("C_OldF")
            Me.dcC_OldF_S1 = MyBase.Columns("C_OldF_S1")
            Me.dcC_OldF_S2 = MyBase.Columns("C_OldF_S2")
            Me.dcC_OldF_S6 = MyBase.Columns("C_OldF_S6")
            Me.dcC_OldJ = MyBase.Columns("C_OldJ")
            Me.dcC_OldL = MyBase.Columns("C_OldL")
            Me.dcStatoMessaggiVA = MyBase.Columns("StatoMessaggiVA")
            Me.dcStatoMessaggiVE = MyBase.Columns("StatoMessaggiVE")
            Me.dcStatoMessaggiVF = MyBase.Columns("StatoMessaggiVF")
            Me.dcStatoMessaggiVL_VX = MyBase.Columns("StatoMessaggiVL_VX")
            Me.dcStatoMessaggiA = MyBase.Columns("StatoMessaggiA")
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            ' After deserialization, Sys_Identity's AutoIncrement, seed and step are whatever the
            ' schema carried. InitClass, which sets them, does not run on that path.
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
        ''' <summary>
        ''' This is Private, and only the parameterless constructor calls it, on a table with no
        ''' columns yet. A second call would fail at the first Columns.Add with
        ''' DuplicateNameException, because FLAG would already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Column order here fixes the ItemArray positions. There are 58 columns: FLAG is at
            ' index 0, ChiavePadre at 4, InterQua at 6, NumModVF at 31, Sys_NumArc at 55 and
            ' Sys_NumDic at 57. Inserting or moving a column shifts every later index for code
            ' that reads rows by position.
            Me.dcFLAG = New DataColumn("FLAG", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            ' String columns get a MaxLength, and a longer string is refused on assignment with an
            ' ArgumentException rather than cut. The one-character flag columns take "S" but
            ' refuse "SI".
            Me.dcFLAG.MaxLength = 1
            ' Columns.Add ties the column to this table. The same DataColumn object cannot be
            ' added to a second table, so every run of InitClass must build new column objects.
            MyBase.Columns.Add(Me.dcFLAG)
            ' Each column is built with Nothing as its expression, so it stores values rather than
            ' computing them. MappingType.Element makes WriteXml write it as a child element of
            ' the row. DatVar is at index 1.
            Me.dcDatVar = New DataColumn("DatVar", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            ' DatVar holds at most 6 characters and OraVar at most 4. Longer text is refused, not
            ' truncated.
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)
            Me.dcOraVar = New DataColumn("OraVar", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)
            ' FlagEdit, at index 3, has the same one-character limit as FLAG. Like every column
            ' left with AllowDBNull at its default, it holds DBNull on a new row until something
            ' is assigned.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            ' This is the first key part, at most 4 characters. Once the key below is set, it
            ' cannot be DBNull on a row that is added.
            Me.dcChiavePadre.MaxLength = 4
            ' The "PK" extended property is plain metadata stored with the column, and DataColumn
            ' does nothing with it. The key is enforced only by the UniqueConstraint at the end of
            ' InitClass.
            Me.dcChiavePadre.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiavePadre)
            ' ChiaveCustom, at index 5, is the widest key part at 7 characters. Adding the 4 of
            ' ChiavePadre and the 3 of Sys_NumArc, a key holds at most 14 characters across its
            ' three parts.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            ' This is the second key part, at most 7 characters, and it is equally required on
            ' added rows.
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", true)
            MyBase.Columns.Add(Me.dcChiaveCustom)
            ' Int16 columns carry no MaxLength; their range is that of Short, -32768 to 32767.
            ' InterQua and Calcolo are narrowed further only by their row setters.
            Me.dcInterQua = New DataColumn("InterQua", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            ' InterQua, at index 6, and Calcolo, at index 7, allow DBNull. A row can therefore be
            ' added with neither one set, even though their setters accept only a few values.
            MyBase.Columns.Add(Me.dcInterQua)
            Me.dcCalcolo = New DataColumn("Calcolo", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcolo)
            ' RichA opens a run of one-character columns at indexes 8 to 30. NumModVF breaks the
            ' run at 31, and it continues from 32 to 49.
            Me.dcRichA = New DataColumn("RichA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichA.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichA)
            Me.dcRichA_S3A = New DataColumn("RichA_S3A", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichA_S3A)
            Me.dcRichE = New DataColumn("RichE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichE.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichE)
            ' RichF, RichF_S1, RichF_S2 and RichF_S6 take indexes 11 to 14. The same four-column
            ' block appears at 20 to 23 for Comp, 35 to 38 for Stp and 44 to 47 for C_Old.
            Me.dcRichF = New DataColumn("RichF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichF.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF)
            Me.dcRichF_S1 = New DataColumn("RichF_S1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF_S1)
            Me.dcRichF_S2 = New DataColumn("RichF_S2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF_S2)
            Me.dcRichF_S6 = New DataColumn("RichF_S6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichF_S6)
            ' RichJ at 15 and RichL at 16 close the Rich group, and CompA follows at 17.
            Me.dcRichJ = New DataColumn("RichJ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichJ)
            Me.dcRichL = New DataColumn("RichL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcRichL.MaxLength = 1
            MyBase.Columns.Add(Me.dcRichL)
            ' The Comp group fills indexes 17 to 25, with the same nine suffixes as Rich, each one
            ' character wide.
            Me.dcCompA = New DataColumn("CompA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompA.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompA)
            Me.dcCompA_S3A = New DataColumn("CompA_S3A", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompA_S3A)
            Me.dcCompE = New DataColumn("CompE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompE.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompE)
            Me.dcCompF = New DataColumn("CompF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompF.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF)
            Me.dcCompF_S1 = New DataColumn("CompF_S1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF_S1)
            Me.dcCompF_S2 = New DataColumn("CompF_S2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF_S2)
            Me.dcCompF_S6 = New DataColumn("CompF_S6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompF_S6)
            Me.dcCompJ = New DataColumn("CompJ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompJ)
            Me.dcCompL = New DataColumn("CompL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcCompL.MaxLength = 1
            MyBase.Columns.Add(Me.dcCompL)
            ' Comp_VA to Comp_VL take indexes 26 to 30, in the order A, E, F, J, L.
            Me.dcComp_VA = New DataColumn("Comp_VA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComp_VA.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VA)
            Me.dcComp_VE = New DataColumn("Comp_VE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComp_VE.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VE)
            Me.dcComp_VF = New DataColumn("Comp_VF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComp_VF.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VF)
            Me.dcComp_VJ = New DataColumn("Comp_VJ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComp_VJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VJ)
            Me.dcComp_VL = New DataColumn("Comp_VL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcComp_VL.MaxLength = 1
            MyBase.Columns.Add(Me.dcComp_VL)
            ' NumModVF, at index 31, is created without MaxLength; only the String columns carry
            ' one.
            Me.dcNumModVF = New DataColumn("NumModVF", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcNumModVF)
            ' The Stp group fills indexes 32 to 40, again with the nine suffixes from A to L.
            Me.dcStpA = New DataColumn("StpA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpA.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpA)
            Me.dcStpA_S3A = New DataColumn("StpA_S3A", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpA_S3A)
            Me.dcStpE = New DataColumn("StpE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpE.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpE)
            Me.dcStpF = New DataColumn("StpF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpF.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF)
            Me.dcStpF_S1 = New DataColumn("StpF_S1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF_S1)
            Me.dcStpF_S2 = New DataColumn("StpF_S2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF_S2)
            Me.dcStpF_S6 = New DataColumn("StpF_S6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpF_S6)
            Me.dcStpJ = New DataColumn("StpJ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpJ)
            Me.dcStpL = New DataColumn("StpL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcStpL.MaxLength = 1
            MyBase.Columns.Add(Me.dcStpL)
            ' The C_Old group fills indexes 41 to 49, the last of the one-character groups.
            Me.dcC_OldA = New DataColumn("C_OldA", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldA.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldA)
            Me.dcC_OldA_S3A = New DataColumn("C_OldA_S3A", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldA_S3A.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldA_S3A)
            Me.dcC_OldE = New DataColumn("C_OldE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldE.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldE)
            Me.dcC_OldF = New DataColumn("C_OldF", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldF.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF)
            Me.dcC_OldF_S1 = New DataColumn("C_OldF_S1", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldF_S1.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF_S1)
            Me.dcC_OldF_S2 = New DataColumn("C_OldF_S2", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldF_S2.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF_S2)
            Me.dcC_OldF_S6 = New DataColumn("C_OldF_S6", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldF_S6.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldF_S6)
            Me.dcC_OldJ = New DataColumn("C_OldJ", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldJ.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldJ)
            Me.dcC_OldL = New DataColumn("C_OldL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            Me.dcC_OldL.MaxLength = 1
            MyBase.Columns.Add(Me.dcC_OldL)
            ' The StatoMessaggi columns at indexes 50 to 54 take any Short from -32768 to 32767,
            ' and they allow DBNull.
            Me.dcStatoMessaggiVA = New DataColumn("StatoMessaggiVA", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVA)
            Me.dcStatoMessaggiVE = New DataColumn("StatoMessaggiVE", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVE)
            Me.dcStatoMessaggiVF = New DataColumn("StatoMessaggiVF", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVF)
            Me.dcStatoMessaggiVL_VX = New DataColumn("StatoMessaggiVL_VX", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiVL_VX)
            Me.dcStatoMessaggiA = New DataColumn("StatoMessaggiA", GetType(Global.System.Int16), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.dcStatoMessaggiA)
            ' Sys_NumArc is added before Sys_Identity and Sys_NumDic, so it lands at index 55. The
            ' key constraint refers to it through its field, so its position does not affect the
            ' key.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            ' This is the third key part, at most 3 characters. It is a string, so "1" and "001"
            ' are different keys.
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)
            ' Sys_Identity, at index 56, is an Int32 column. Because it is AutoIncrement and
            ' refuses DBNull, every row made by NewRow already holds a number here.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            ' Sys_Identity is required and numbered by the table. With seed 1 and step 1, the
            ' first new row gets 1, the next 2, and so on. The number is taken when NewRow is
            ' called, so a row that is created but never added still uses one up.
            Me.dcSys_Identity.AllowDBNull = false
            Me.dcSys_Identity.AutoIncrement = true
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)
            ' Sys_NumDic, at index 57, is the last column and, like Sys_Identity, an Int32.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Global.System.Int32), Nothing, Global.System.Data.MappingType.Element)
            ' Sys_NumDic has no default and may not be DBNull. It must be set before the row is
            ' added, or Rows.Add throws NoNullAllowedException.
            Me.dcSys_NumDic.AllowDBNull = false
            ' After this Add the table has all 58 columns. The constraint that follows may name
            ' only columns already in this table's Columns.
            MyBase.Columns.Add(Me.dcSys_NumDic)
            ' The final True makes this the table's primary key over ChiavePadre, ChiaveCustom and
            ' Sys_NumArc, in that order. That makes the three columns non-nullable and lets
            ' Rows.Find in FindByKey work. With EnforceConstraints on, a second row with the same
            ' three values is refused on Add, or when a key column is changed. Only ChiavePadre
            ' and ChiaveCustom carry the "PK" extended property; Sys_NumArc belongs to the key
            ' through this constraint alone. Sys_Identity is not part of the key and is not
            ' unique.
            Me.Constraints.Add(New UniqueConstraint("UqcIVA_055", New DataColumn() {Me.dcChiavePadre, Me.dcChiaveCustom, Me.dcSys_NumArc}, true))
        End Sub
        
        ''' <summary>
        ''' The column accessors return the bound fields without any lookup, and the row properties
        ''' reach their columns only through them. Renaming one here means renaming its use in
        ''' _IVA_055Row as well. An accessor returns Nothing when InitVars found no column of that
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return Me.dcFLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property
        
        ''' <summary>
        ''' ChiavePadreColumn, ChiaveCustomColumn and Sys_NumArcColumn return the three key columns.
        ''' On the InitClass path, PrimaryKey holds the same three, in that order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiavePadreColumn() As DataColumn
            Get
                Return Me.dcChiavePadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return Me.dcChiaveCustom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InterQuaColumn() As DataColumn
            Get
                Return Me.dcInterQua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return Me.dcCalcolo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichAColumn() As DataColumn
            Get
                Return Me.dcRichA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichA_S3AColumn() As DataColumn
            Get
                Return Me.dcRichA_S3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichEColumn() As DataColumn
            Get
                Return Me.dcRichE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichFColumn() As DataColumn
            Get
                Return Me.dcRichF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichF_S1Column() As DataColumn
            Get
                Return Me.dcRichF_S1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichF_S2Column() As DataColumn
            Get
                Return Me.dcRichF_S2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichF_S6Column() As DataColumn
            Get
                Return Me.dcRichF_S6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichJColumn() As DataColumn
            Get
                Return Me.dcRichJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RichLColumn() As DataColumn
            Get
                Return Me.dcRichL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompAColumn() As DataColumn
            Get
                Return Me.dcCompA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompA_S3AColumn() As DataColumn
            Get
                Return Me.dcCompA_S3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompEColumn() As DataColumn
            Get
                Return Me.dcCompE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompFColumn() As DataColumn
            Get
                Return Me.dcCompF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompF_S1Column() As DataColumn
            Get
                Return Me.dcCompF_S1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompF_S2Column() As DataColumn
            Get
                Return Me.dcCompF_S2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompF_S6Column() As DataColumn
            Get
                Return Me.dcCompF_S6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompJColumn() As DataColumn
            Get
                Return Me.dcCompJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompLColumn() As DataColumn
            Get
                Return Me.dcCompL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comp_VAColumn() As DataColumn
            Get
                Return Me.dcComp_VA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comp_VEColumn() As DataColumn
            Get
                Return Me.dcComp_VE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comp_VFColumn() As DataColumn
            Get
                Return Me.dcComp_VF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comp_VJColumn() As DataColumn
            Get
                Return Me.dcComp_VJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Comp_VLColumn() As DataColumn
            Get
                Return Me.dcComp_VL
            End Get
        End Property
        
        ''' <summary>
        ''' NumModVFColumn gives direct access to index 31. Values written through it reach the
        ''' column without passing through the row setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumModVFColumn() As DataColumn
            Get
                Return Me.dcNumModVF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpAColumn() As DataColumn
            Get
                Return Me.dcStpA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpA_S3AColumn() As DataColumn
            Get
                Return Me.dcStpA_S3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpEColumn() As DataColumn
            Get
                Return Me.dcStpE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpFColumn() As DataColumn
            Get
                Return Me.dcStpF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpF_S1Column() As DataColumn
            Get
                Return Me.dcStpF_S1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpF_S2Column() As DataColumn
            Get
                Return Me.dcStpF_S2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpF_S6Column() As DataColumn
            Get
                Return Me.dcStpF_S6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpJColumn() As DataColumn
            Get
                Return Me.dcStpJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StpLColumn() As DataColumn
            Get
                Return Me.dcStpL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldAColumn() As DataColumn
            Get
                Return Me.dcC_OldA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldA_S3AColumn() As DataColumn
            Get
                Return Me.dcC_OldA_S3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldEColumn() As DataColumn
            Get
                Return Me.dcC_OldE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldFColumn() As DataColumn
            Get
                Return Me.dcC_OldF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldF_S1Column() As DataColumn
            Get
                Return Me.dcC_OldF_S1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldF_S2Column() As DataColumn
            Get
                Return Me.dcC_OldF_S2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldF_S6Column() As DataColumn
            Get
                Return Me.dcC_OldF_S6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldJColumn() As DataColumn
            Get
                Return Me.dcC_OldJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C_OldLColumn() As DataColumn
            Get
                Return Me.dcC_OldL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoMessaggiVAColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoMessaggiVEColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoMessaggiVFColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoMessaggiVL_VXColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiVL_VX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatoMessaggiAColumn() As DataColumn
            Get
                Return Me.dcStatoMessaggiA
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_NumArcColumn is the third key column. A change made through it on a row already in
        ''' the table is checked against the key just as a change through the row property would be.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property
        
        ''' <summary>
        ''' Sys_IdentityColumn exposes AutoIncrementSeed and AutoIncrementStep. Changing them
        ''' affects the numbering of rows created afterwards, not of rows that already exist.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property
        
        ''' <summary>
        ''' Count is read from Rows each time, so it follows adds and removals at once. Rows.Remove
        ''' lowers it immediately, while Row.Delete lowers it only after AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The count covers every row in Rows, including rows marked Deleted that
                ' AcceptChanges has not yet removed.
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Default makes this the table's indexer, so table(0) is the first row, already typed as
        ''' _IVA_055Row. An index outside 0 to Count - 1 throws IndexOutOfRangeException from Rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_055Row
            Get
                ' The index runs from 0 to Count - 1, and deleted rows are included. Reading a
                ' typed property on a deleted row throws DeletedRowInaccessibleException, because
                ' the getter reads the current value.
                Return CType(Me.Rows(index),_IVA_055Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_055DataTable = CType(MyBase.Clone,_IVA_055DataTable)
            ' The clone's column fields are rebound by name to its own columns. Typed row
            ' properties on the clone then read the clone's columns, not those of this table.
            cln.InitVars
            ' The return type must stay DataTable to match the base signature, so callers cast the
            ' result back to _IVA_055DataTable.
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function New_IVA_055Row() As _IVA_055Row
            ' The new row is detached. Typed properties already work on it, but it is not in Rows
            ' until Add_IVA_055Row. Sys_Identity is already numbered; every other column is
            ' DBNull.
            Return CType(Me.NewRow,_IVA_055Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Remove_IVA_055Row(ByVal row As _IVA_055Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. It therefore
            ' never appears among the changes returned by GetChanges. Row.Delete is the call that
            ' leaves a Deleted row behind until AcceptChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Add_IVA_055Row(ByVal row As _IVA_055Row)
            ' Add checks the key and the non-null columns. A duplicate of ChiavePadre,
            ' ChiaveCustom and Sys_NumArc throws ConstraintException. A missing key part or
            ' Sys_NumDic throws NoNullAllowedException. A row created by another table is refused
            ' with ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' The rows are yielded as DataRow, including deleted ones. A For Each loop over the
            ' table with a _IVA_055Row variable casts each row.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Every row this table makes is created here, whether through NewRow, Load, Merge or
            ' deserialization. That is what lets Item, FindByKey and the row constructor cast to
            ' _IVA_055Row. This must agree with GetRowType.
            Return New _IVA_055Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same class that NewRowFromBuilder creates.
            Return GetType(_IVA_055Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByKey(ChiavePadre As string, ChiaveCustom As string, Sys_NumArc As string) As _IVA_055Row
            ' The values must be passed in key order: ChiavePadre, ChiaveCustom, Sys_NumArc.
            ' Swapped values find the wrong row or none, without an error. The result is Nothing
            ' when no row matches. If the table has no primary key, as after deserializing a
            ' schema that carried none, Rows.Find throws MissingPrimaryKeyException.
            Return CType(Me.Rows.Find(New Object(){ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_055Row)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Public Class _IVA_055Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Each row stores its table once. Rows brought in from another table through ImportRow or
        ''' Merge are new row objects made by this table's NewRowFromBuilder, so they point at this
        ''' table and not at their source.
        ''' </summary>
        Private dtIVA_055 As _IVA_055DataTable
        
        ''' <summary>
        ''' This is Friend, and a DataRowBuilder comes only from the table's own row creation, so
        ''' outside code cannot build a row directly. New_IVA_055Row is the way to get one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The table is cached once, when the row is created. Rows are made only by this
            ' table's NewRowFromBuilder, so the cast holds. Each property looks up its column
            ' through this table on every access, so rebinding by InitVars is followed.
            Me.dtIVA_055 = CType(Me.Table,_IVA_055DataTable)
        End Sub
        
        ''' <summary>
        ''' FLAG reads and writes index 0 and holds at most one character. Each typed property in
        ''' this class follows the same read, convert and write-back steps, and each reaches its
        ''' column through the table's accessor rather than by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FLAG() As String
            Get
                ' If InitVars found no FLAG column, col is Nothing and the row indexer fails on
                ' the next step, before GetFieldString is reached.
                Dim col as DataColumn = Me.dtIVA_055.FLAGColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.FLAGColumn.ColumnName)
                ' A get is also an assignment. Whatever objval holds after GetFieldString is
                ' written back through the row indexer. The write goes through the same checks and
                ' column-change events as a set, so a read can fail where a write would. Every
                ' typed getter in this class follows this pattern.
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.FLAGColumn
                dim objval As Object=Me(col)
                ' The stored value is whatever objval holds after SetField, not Value itself. The
                ' current content is read first, handed to SetField together with the new value,
                ' and the result is written back. If SetField leaves objval untouched, the set
                ' changes nothing. The write-back is held to the column's MaxLength of 1.
                SetField(objval, Value, Me.dtIVA_055.FLAGColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' DatVar works on index 1. A write-back that the six-character limit refuses throws from
        ''' the Me(col) assignment after SetField has already run, and the column keeps its previous
        ''' content.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatVar() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.DatVarColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.DatVarColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.DatVarColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.DatVarColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' OraVar works on index 2 with a four-character limit. Example: a SetField result of
        ''' "1234" is stored, while "12345" makes the write-back throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OraVar() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.OraVarColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.OraVarColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.OraVarColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.OraVarColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' FlagEdit works on index 3 and, like FLAG, holds a single character or DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FlagEdit() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.FlagEditColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.FlagEditColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.FlagEditColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.FlagEditColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' ChiavePadre works on index 4. On a detached row from New_IVA_055Row the getter and
        ''' setter already work, because the row's table was cached when the row was created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiavePadre() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.ChiavePadreColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.ChiavePadreColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.ChiavePadreColumn
                dim objval As Object=Me(col)
                ' ChiavePadre is part of the key. Outside an edit, changing it on a row already in
                ' the table is checked at once against the other rows, and a clash throws
                ' ConstraintException.
                SetField(objval, Value, Me.dtIVA_055.ChiavePadreColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' ChiaveCustom works on index 5, the seven-character middle part of the key.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChiaveCustom() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.ChiaveCustomColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.ChiaveCustomColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.ChiaveCustomColumn
                dim objval As Object=Me(col)
                ' Example: with rows ("A", "B", "001") and ("A", "C", "001") in the table, setting
                ' the second row's ChiaveCustom to "B" throws ConstraintException. Unless
                ' CaseSensitive is turned on for the set or the table, "b" clashes with "B" as
                ' well.
                SetField(objval, Value, Me.dtIVA_055.ChiaveCustomColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InterQua() As Short
            Get
                ' The allowed set 1 and 2 is enforced only by the setter below. A value written
                ' through the column indexer, ItemArray, Merge or deserialization is not checked.
                ' A new row also starts with DBNull here, which is neither 1 nor 2.
                Dim col as DataColumn = Me.dtIVA_055.InterQuaColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.InterQuaColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                ' This is a substring test on the text "1|2", not a lookup in a list. A Short
                ' passes only as 1 or 2, because no other value's digits or minus sign appear in
                ' that text. A multi-digit entry would let more through: with "3|12", the values 1
                ' and 2 would also pass, since each occurs inside "12".
                If ("1|2".Contains(Value.ToString)) Then
                    ' Only 1 and 2 reach this point. From here the path is the same read, SetField
                    ' and write-back that the unchecked properties use.
                    Dim col as DataColumn = Me.dtIVA_055.InterQuaColumn
                    dim objval As Object=Me(col)
                    SetField(objval, Value, Me.dtIVA_055.InterQuaColumn.ColumnName)
                    Me(col) = objval
                Else
                    ' A rejected value only shows a message box and then returns. No exception is
                    ' raised and the column keeps its previous content, so the caller carries on
                    ' as if the assignment had worked. The message tells the user that the value
                    ' is not allowed in the combo tied to InterQua in IVA_055.
                    msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna InterQua della tabella IVA_055", value.ToString))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Calcolo works on index 7 and, like InterQua, starts as DBNull on a new row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Calcolo() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.CalcoloColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.CalcoloColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                ' This is the same substring test, over "0|1". A Short passes only as 0 or 1; 10
                ' fails because "10" does not occur in the text.
                If ("0|1".Contains(Value.ToString)) Then
                    ' Only 0 and 1 reach this point. Example: -1 is refused, because "-1" does not
                    ' occur in "0|1".
                    Dim col as DataColumn = Me.dtIVA_055.CalcoloColumn
                    dim objval As Object=Me(col)
                    SetField(objval, Value, Me.dtIVA_055.CalcoloColumn.ColumnName)
                    Me(col) = objval
                Else
                    ' As with InterQua, the bad value is reported to the user and dropped, and the
                    ' stored value stays as it was.
                    msgbox(string.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_055", value.ToString))
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RichA works on index 8. Like every one-character column, a SetField result longer than
        ''' one character is refused at the write-back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichA() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichAColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichAColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichA_S3A works on index 9. The _S3A variant appears in the Rich, Comp, Stp and C_Old
        ''' groups, at indexes 9, 18, 33 and 42.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichA_S3A() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichA_S3AColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichA_S3AColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichA_S3AColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichA_S3AColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichE works on index 10. The E suffix appears at 10, 19, 34 and 43 in the four main
        ''' groups, and as Comp_VE at 27.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichE() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichEColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichEColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichEColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichEColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichF works on index 11, the first of the four F columns in the Rich group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichF() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichFColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichFColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichF_S1 works on index 12. The F_S1 columns of the four main groups sit at 12, 21, 36
        ''' and 45.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichF_S1() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichF_S1Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichF_S1Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichF_S1Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichF_S1Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichF_S2 works on index 13, followed by RichF_S6 at 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichF_S2() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichF_S2Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichF_S2Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichF_S2Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichF_S2Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichF_S6() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichF_S6Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichF_S6Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichF_S6Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichF_S6Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichJ works on index 15. The J suffix appears at 15, 24, 39 and 48, and as Comp_VJ at
        ''' 29.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichJ() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichJColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichJColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichJColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichJColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' RichL works on index 16. The L suffix appears at 16, 25, 40 and 49, and as Comp_VL at
        ''' 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RichL() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.RichLColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.RichLColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.RichLColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.RichLColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' CompA works on index 17, the first column of the Comp group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompA() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompAColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompAColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompA_S3A() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompA_S3AColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompA_S3AColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompA_S3AColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompA_S3AColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompE() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompEColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompEColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompEColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompEColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' CompF works on index 20, the start of the Comp group's four F columns at 20 to 23.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompF() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompFColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompFColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompF_S1() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompF_S1Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompF_S1Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompF_S1Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompF_S1Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompF_S2() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompF_S2Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompF_S2Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompF_S2Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompF_S2Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompF_S6() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompF_S6Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompF_S6Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompF_S6Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompF_S6Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' CompJ works on index 24, and CompL follows at 25.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompJ() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompJColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompJColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompJColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompJColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompL() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.CompLColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.CompLColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.CompLColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.CompLColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' Comp_VA works on index 26, the first of the five Comp_V columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp_VA() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.Comp_VAColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.Comp_VAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Comp_VAColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.Comp_VAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp_VE() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.Comp_VEColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.Comp_VEColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Comp_VEColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.Comp_VEColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' Comp_VF works on index 28, in the middle of the Comp_V columns at 26 to 30.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp_VF() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.Comp_VFColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.Comp_VFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Comp_VFColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.Comp_VFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp_VJ() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.Comp_VJColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.Comp_VJColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Comp_VJColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.Comp_VJColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' Comp_VL works on index 30, the last one-character column before NumModVF.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comp_VL() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.Comp_VLColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.Comp_VLColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Comp_VLColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.Comp_VLColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' NumModVF works on index 31 and is the only Int16 column in the middle of the string
        ''' groups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumModVF() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.NumModVFColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.NumModVFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.NumModVFColumn
                dim objval As Object=Me(col)
                ' Unlike InterQua and Calcolo, any Short is passed on here without a range check.
                SetField(objval, Value, Me.dtIVA_055.NumModVFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' StpA works on index 32, the first column of the Stp group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpA() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpAColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpAColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpA_S3A() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpA_S3AColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpA_S3AColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpA_S3AColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpA_S3AColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpE() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpEColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpEColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpEColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpEColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' StpF works on index 35, the start of the Stp group's F columns at 35 to 38.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpF() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpFColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpFColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpF_S1() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpF_S1Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpF_S1Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpF_S1Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpF_S1Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpF_S2() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpF_S2Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpF_S2Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpF_S2Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpF_S2Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpF_S6() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpF_S6Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpF_S6Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpF_S6Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpF_S6Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpJ() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpJColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpJColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpJColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpJColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' StpL works on index 40 and closes the Stp group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StpL() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.StpLColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.StpLColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StpLColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StpLColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldA works on index 41, the first column of the C_Old group.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldA() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldAColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldAColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldA_S3A() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldA_S3AColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldA_S3AColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldA_S3AColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldA_S3AColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldE() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldEColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldEColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldEColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldEColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldF works on index 44, the start of the C_Old group's F columns at 44 to 47.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldF() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldFColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldFColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldF_S1() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldF_S1Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldF_S1Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldF_S1Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldF_S1Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldF_S2() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldF_S2Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldF_S2Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldF_S2Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldF_S2Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldF_S6() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldF_S6Column
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldF_S6Column.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldF_S6Column
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldF_S6Column.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldJ() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldJColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldJColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldJColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldJColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' C_OldL works on index 49, the last one-character column in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C_OldL() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.C_OldLColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.C_OldLColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.C_OldLColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.C_OldLColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' StatoMessaggiVA works on index 50, the first of five Int16 columns read through
        ''' GetFieldShort.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoMessaggiVA() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVAColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.StatoMessaggiVAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVAColumn
                dim objval As Object=Me(col)
                ' There is no range check; any Short is passed to SetField. The same holds for the
                ' other StatoMessaggi columns.
                SetField(objval, Value, Me.dtIVA_055.StatoMessaggiVAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoMessaggiVE() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVEColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.StatoMessaggiVEColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVEColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StatoMessaggiVEColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoMessaggiVF() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVFColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.StatoMessaggiVFColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVFColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StatoMessaggiVFColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' StatoMessaggiVL_VX works on index 53 and is the only StatoMessaggi column with a
        ''' two-part suffix.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoMessaggiVL_VX() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVL_VXColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.StatoMessaggiVL_VXColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiVL_VXColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StatoMessaggiVL_VXColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' StatoMessaggiA works on index 54, just before the three Sys columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatoMessaggiA() As Short
            Get
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiAColumn
                dim objval as object=Me(col)
                dim f as Short = GetFieldShort(objval, Me.dtIVA_055.StatoMessaggiAColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.StatoMessaggiAColumn
                dim objval As Object=Me(col)
                SetField(objval, Value, Me.dtIVA_055.StatoMessaggiAColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumArc works on index 55. Because it is a string key part, FindByKey must be passed
        ''' it exactly as stored, "001" rather than "1".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sys_NumArc() As String
            Get
                Dim col as DataColumn = Me.dtIVA_055.Sys_NumArcColumn
                dim objval as object=Me(col)
                dim f as String = GetFieldString(objval, Me.dtIVA_055.Sys_NumArcColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Sys_NumArcColumn
                dim objval As Object=Me(col)
                ' Sys_NumArc is the third key part, so the same clash check applies, and a result
                ' longer than 3 characters is refused.
                SetField(objval, Value, Me.dtIVA_055.Sys_NumArcColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_Identity works on index 56. Example: three NewRow calls give 1, 2 and 3. If the
        ''' second row is never added, the table holds 1 and 3.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sys_Identity() As Integer
            Get
                Dim col as DataColumn = Me.dtIVA_055.Sys_IdentityColumn
                dim objval as object=Me(col)
                dim f as Integer = GetFieldInt(objval, Me.dtIVA_055.Sys_IdentityColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Sys_IdentityColumn
                dim objval As Object=Me(col)
                ' This overrides the number the table assigned. Nothing stops two rows from
                ' sharing a value, since the column has no unique constraint.
                SetField(objval, Value, Me.dtIVA_055.Sys_IdentityColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
        ''' <summary>
        ''' Sys_NumDic works on index 57, the last column. It is read through GetFieldInt, like
        ''' Sys_Identity.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sys_NumDic() As Integer
            Get
                Dim col as DataColumn = Me.dtIVA_055.Sys_NumDicColumn
                dim objval as object=Me(col)
                dim f as Integer = GetFieldInt(objval, Me.dtIVA_055.Sys_NumDicColumn.ColumnName)
                Me(col)=objval
                return f
            End Get
            Set
                Dim col as DataColumn = Me.dtIVA_055.Sys_NumDicColumn
                dim objval As Object=Me(col)
                ' This must be set on every row before it is added, because the column refuses
                ' DBNull.
                SetField(objval, Value, Me.dtIVA_055.Sys_NumDicColumn.ColumnName)
                Me(col) = objval
            End Set
        End Property
        
    End Class
    
End Class
