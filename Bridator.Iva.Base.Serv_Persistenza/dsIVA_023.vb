Option Explicit On
Option Strict On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Collections.Generic

''' <summary>
''' Typed dataset holding the single IVA_023 table. It can be serialized: the deserializing
''' constructor below rebuilds the schema first and then loads the rows.
''' </summary>
<Serializable(), System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_023
    Inherits DataSetBase

    ''' <summary>
    ''' Cached typed reference to the single table. It has to be refreshed through InitVars
    ''' whenever the Tables collection is rebuilt, or it will point at a table that is not in
    ''' this dataset.
    ''' </summary>
    Private dtIVA_023 As _IVA_023DataTable


    ''' <summary>
    ''' Default construction path. InitClass builds the table, its 65 columns and the three-column
    ''' key in code, so the new dataset can take rows at once. InitClass also sets the cached table
    ''' field, so this path needs no separate InitVars call.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserializing constructor, used by the runtime formatter when a serialized instance is
    ''' rebuilt. It first restores the structure from one of two sources, the serialized schema or
    ''' the in-code build. Only then does it pass the same info and context to the base class for
    ''' the row data, so every row lands in a table that already has its columns.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New()
        ' GetValue throws a SerializationException when the stream has no "XmlSchema" entry. A
        ' present but null entry takes the Else branch and builds the default schema.
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
        ' Both branches leave dtIVA_023 set before any row is read, unless the serialized schema
        ' carried no IVA_023 table. In that case the field stays Nothing, and code that reaches
        ' the table through _IVA_023 must check for it.
        If Not strSchema Is Nothing Then
            ' lo schema è diverso da null: qualcosa è entrato a far parte del
            ' dataset in fase di designing. Ribadiamo lo Schema già in memoria.
            Dim ds As DataSet = New DataSet()
            ' The schema text is parsed into a throwaway DataSet that serves only as a template.
            ' From it the code keeps the IVA_023 table shape, the dataset name and the constraint
            ' setting, all copied below. Text that is not a valid XML schema makes ReadXmlSchema
            ' throw, and the whole deserializing constructor then fails with that exception before
            ' any row is read.
            ds.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' A typed table is added only when the serialized schema contains an IVA_023
            ' table. Otherwise dtIVA_023 stays Nothing after InitVars and _IVA_023 returns
            ' Nothing. On this path the column settings come from the serialized schema, not
            ' from InitClass.
            If Not ds.Tables("IVA_023") Is Nothing Then MyBase.Tables.Add(New _IVA_023DataTable(ds.Tables("IVA_023")))
            ' The name is taken from the serialized schema. A deserialized instance can therefore
            ' carry a DataSetName other than the dsIVA_023 that InitClass assigns.
            MyBase.DataSetName = ds.DataSetName
            ' EnforceConstraints is copied from the schema instead of being forced to True. When
            ' the serialized dataset had constraints switched off, the key and not-null rules are
            ' not applied while the incoming rows are loaded, and they stay off afterwards until
            ' some caller turns them on.
            MyBase.EnforceConstraints = ds.EnforceConstraints
            ' The typed table added above has only a name and no columns. This merge, with
            ' MissingSchemaAction.Add, is what gives it the columns and settings from the
            ' serialized schema. The schema dataset holds no rows, so only structure is merged
            ' here.
            MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' InitVars must follow the merge, because the column fields can only be bound once
            ' the columns exist. Run earlier, every field would stay Nothing and every row
            ' property would fail.
            InitVars()
        Else
            ' This is the same build as the public constructor. EnforceConstraints is True here,
            ' and the key constraint and the not-null columns are already in place when
            ' GetSerializationData loads the rows below.
            InitClass()
        End If
        ' Rows are loaded from the serialization data only after the table structure above is
        ' in place. Reordering this call would leave the rows with no columns to fill.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Rebinds the cached typed table after the Tables collection was filled in some way other
    ''' than InitClass, such as through cloning or deserialization. When no IVA_023 table
    ''' exists, the field becomes Nothing and the table-level InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        ' The table is looked up by the name IVA_023. If no such table exists, Tables returns
        ' Nothing and the cast of Nothing succeeds, so the field simply becomes Nothing. If a
        ' table of that name exists but is not an _IVA_023DataTable, CType throws an
        ' InvalidCastException.
        dtIVA_023 = CType(MyBase.Tables("IVA_023"), _IVA_023DataTable)
        ' The table's own InitVars binds its 65 column fields. Skipped, the typed row properties
        ' would index rows with empty column references.
        If Not dtIVA_023 Is Nothing Then dtIVA_023.InitVars()
    End Sub

    ''' <summary>
    ''' Builds the default schema in code. With EnforceConstraints on, the key constraint and
    ''' the non-null rules are checked as rows are added or changed.
    ''' </summary>
    Private Sub InitClass()
        ' Every instance built in code gets this DataSetName. On the deserializing path it may be
        ' replaced by the name stored in the schema.
        MyBase.DataSetName = "dsIVA_023"
        MyBase.EnforceConstraints = True
        ' The parameterless table constructor runs the table's own InitClass. The table therefore
        ' arrives with its columns, MaxLength limits, the auto-increment column and the key
        ' constraint already defined.
        dtIVA_023 = New _IVA_023DataTable()
        ' Once the table is in Tables, the name lookup in InitVars can find it, for example after
        ' Clone.
        MyBase.Tables.Add(dtIVA_023)
    End Sub

    ''' <summary>
    ''' Keeps the Tables collection out of property serialization. The schema is always rebuilt
    ''' in code or read from the serialized XmlSchema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same rule for relations; this dataset defines none in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type is exactly objtype; a subclass does not
    ''' match. Returns Nothing when no table matches. A matching table that does not derive from
    ''' DataTableBase makes the cast throw an InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase
        ' Tables are scanned in collection order and the first exact match wins. If two tables
        ' share a runtime type, only the earlier one is ever returned. On the deserializing path,
        ' the Merge with MissingSchemaAction.Add can bring in tables beyond IVA_023, so the scan
        ' can visit more than one table.
        For Each tb As DataTable In MyBase.Tables
            ' Object.Equals compares the two Type objects, and GetType never returns Nothing. A
            ' Nothing objtype therefore matches no table, and the call falls through to return
            ' Nothing.
            If Object.Equals(tb.GetType(), objtype) Then
                Return CType(tb, DataTableBase)
            End If
        Next
        ' This line is reached both on an empty Tables collection and when no table has exactly
        ' the requested type.
        Return Nothing
    End Function

    ''' <summary>
    ''' Nothing when a deserialized schema carried no IVA_023 table.
    ''' </summary>
    Public ReadOnly Property _IVA_023() As _IVA_023DataTable
        Get
            ' The property returns the cached field and does no lookup in Tables. Its value is
            ' whatever the last InitClass or InitVars run assigned.
            Return dtIVA_023
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies only the structure. InitVars then points the typed field at the
    ''' table inside the clone, so that _IVA_023 on the clone returns the clone's own table.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' MyBase.Clone creates the copy as an instance of the runtime type of this object and
        ' copies the structure without rows. That is why the cast to dsIVA_023 holds.
        Dim cln As dsIVA_023 = CType(MyBase.Clone, dsIVA_023)
        cln.InitVars()
        Return cln
    End Function


    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_023DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' These fields cache the column objects. InitClass sets them while it creates the columns;
        ''' InitVars sets them when the columns already exist, after Clone or Merge. The ...Column
        ''' accessors and, through them, every typed row property read these fields.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadre As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcForzaDati As DataColumn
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
        Private dcCalcIvaPer As DataColumn
        Private dcIvaPerDovuta As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Builds the full default schema, then sets the target database details. The other
        ''' constructor sets the same values, so keep the two in step.
        ''' </summary>
        Friend Sub New()
            ' The name passed here is the key that the dataset's InitVars and its deserializing
            ' constructor use to look the table up. Renaming the table means changing those
            ' lookups as well.
            MyBase.New("IVA_023")
            ' InitClass runs before the base properties below are set. It only touches columns and
            ' constraints, so the order of the two steps does not matter for the schema.
            InitClass()
            ' These are target settings stored on DataTableBase as fixed literals, here and again
            ' in the other constructor. Nothing in this file reads them back.
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' This constructor copies only the table name. It does not run InitClass, so the table
        ''' starts with no columns, no MaxLength or auto-increment settings and no unique
        ''' constraint. The caller must supply the columns (here through Merge) and then call
        ''' InitVars. The rows of the passed table are not copied.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The table name is taken from the passed table, which the deserializing constructor
            ' looked up as IVA_023. The name is the only thing this constructor uses from that
            ' table.
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = "TELROTRO-2025"
            MyBase.YearForDbUnico = "2025"
            MyBase.Schema = ""
            MyBase.OrdineAggiornamento = 0
            MyBase.ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Columns are looked up by name. A name that is missing from the table leaves its
        ''' field Nothing, and the matching row property then fails on first use. Call this
        ''' again whenever the columns of the table are replaced.
        ''' </summary>
        Friend Sub InitVars()
            ' Each field is matched by column name, not by position, so the lookups do not depend
            ' on the order in which the columns were added. On a table built by InitClass, this
            ' only reassigns the same column objects the fields already hold.
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadre = MyBase.Columns("ChiavePadre")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcForzaDati = MyBase.Columns("ForzaDati")
            dcGen_Crediti = MyBase.Columns("Gen_Crediti")
            dcGen_Debiti = MyBase.Columns("Gen_Debiti")
            dcGen_Sub = MyBase.Columns("Gen_Sub")
            dcFeb_Crediti = MyBase.Columns("Feb_Crediti")
            dcFeb_Debiti = MyBase.Columns("Feb_Debiti")
            dcFeb_Sub = MyBase.Columns("Feb_Sub")
            dcMar_Crediti = MyBase.Columns("Mar_Crediti")
            dcMar_Debiti = MyBase.Columns("Mar_Debiti")
            dcMar_Sub = MyBase.Columns("Mar_Sub")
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
            dcCalcIvaPer = MyBase.Columns("CalcIvaPer")
            dcIvaPerDovuta = MyBase.Columns("IvaPerDovuta")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' The order in which columns are added fixes their ordinal positions in the table.
        ''' </summary>
        Private Sub InitClass()
            ' Every column is created with no expression and with MappingType.Element. Each one
            ' therefore stores its own value and is written as an XML element when the dataset is
            ' written as XML.
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced by the table: assigning a longer string, for example "AB"
            ' to this one-character column, throws an ArgumentException.
            dcFLAG.MaxLength = 1
            MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar accepts at most six characters, so a seven-character string is refused by the
            ' column.
            dcDatVar.MaxLength = 6
            MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOraVar.MaxLength = 4
            MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(dcFlagEdit)
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiavePadre is the first key column, at ordinal 4 after FLAG, DatVar, OraVar and
            ' FlagEdit. Its four-character limit means a five-character value such as "A0001" is
            ' refused.
            dcChiavePadre.MaxLength = 4
            ' The PK extended property only marks the column for code that reads it. The
            ' table's actual primary key comes from the constraint added at the end.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiavePadre)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ChiaveCustom, at ordinal 5, is the second key column. "C000001" fits its
            ' seven-character limit, while "C0000001", at eight characters, is refused.
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(dcChiaveCustom)
            dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(dcForzaDati)
            ' This is the first Decimal column. Decimal columns get no MaxLength and keep
            ' AllowDBNull at its default of True, so a new row holds DBNull here until a value is
            ' assigned.
            dcGen_Crediti = New DataColumn("Gen_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGen_Crediti)
            dcGen_Debiti = New DataColumn("Gen_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGen_Debiti)
            ' Each named group has the same shape: a Decimal Crediti column, a Decimal Debiti
            ' column and a one-character Sub string. Gen occupies ordinals 7 to 9, Feb 10 to 12
            ' and Mar 13 to 15.
            dcGen_Sub = New DataColumn("Gen_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGen_Sub.MaxLength = 1
            MyBase.Columns.Add(dcGen_Sub)
            dcFeb_Crediti = New DataColumn("Feb_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFeb_Crediti)
            dcFeb_Debiti = New DataColumn("Feb_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcFeb_Debiti)
            dcFeb_Sub = New DataColumn("Feb_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFeb_Sub.MaxLength = 1
            MyBase.Columns.Add(dcFeb_Sub)
            dcMar_Crediti = New DataColumn("Mar_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMar_Crediti)
            dcMar_Debiti = New DataColumn("Mar_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMar_Debiti)
            dcMar_Sub = New DataColumn("Mar_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMar_Sub.MaxLength = 1
            MyBase.Columns.Add(dcMar_Sub)
            dcI_Crediti = New DataColumn("I_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Crediti)
            dcI_Debiti = New DataColumn("I_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcI_Debiti)
            dcI_Sub = New DataColumn("I_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_Sub.MaxLength = 1
            MyBase.Columns.Add(dcI_Sub)
            dcI_Liq = New DataColumn("I_Liq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcI_Liq.MaxLength = 1
            MyBase.Columns.Add(dcI_Liq)
            dcApr_Crediti = New DataColumn("Apr_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcApr_Crediti)
            dcApr_Debiti = New DataColumn("Apr_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcApr_Debiti)
            dcApr_Sub = New DataColumn("Apr_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcApr_Sub.MaxLength = 1
            MyBase.Columns.Add(dcApr_Sub)
            dcMag_Crediti = New DataColumn("Mag_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMag_Crediti)
            dcMag_Debiti = New DataColumn("Mag_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcMag_Debiti)
            dcMag_Sub = New DataColumn("Mag_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcMag_Sub.MaxLength = 1
            MyBase.Columns.Add(dcMag_Sub)
            dcGiu_Crediti = New DataColumn("Giu_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiu_Crediti)
            dcGiu_Debiti = New DataColumn("Giu_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcGiu_Debiti)
            dcGiu_Sub = New DataColumn("Giu_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcGiu_Sub.MaxLength = 1
            MyBase.Columns.Add(dcGiu_Sub)
            dcII_Crediti = New DataColumn("II_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcII_Crediti)
            dcII_Debiti = New DataColumn("II_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcII_Debiti)
            dcII_Sub = New DataColumn("II_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcII_Sub.MaxLength = 1
            MyBase.Columns.Add(dcII_Sub)
            ' II_Liq closes the II group at ordinal 32. Before it come Apr, Mag and Giu at
            ' ordinals 20 to 28, and II_Crediti, II_Debiti and II_Sub at 29 to 31.
            dcII_Liq = New DataColumn("II_Liq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcII_Liq.MaxLength = 1
            MyBase.Columns.Add(dcII_Liq)
            dcLug_Crediti = New DataColumn("Lug_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLug_Crediti)
            dcLug_Debiti = New DataColumn("Lug_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcLug_Debiti)
            dcLug_Sub = New DataColumn("Lug_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcLug_Sub.MaxLength = 1
            MyBase.Columns.Add(dcLug_Sub)
            dcAgo_Crediti = New DataColumn("Ago_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgo_Crediti)
            dcAgo_Debiti = New DataColumn("Ago_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAgo_Debiti)
            dcAgo_Sub = New DataColumn("Ago_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcAgo_Sub.MaxLength = 1
            MyBase.Columns.Add(dcAgo_Sub)
            dcSet_Crediti = New DataColumn("Set_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSet_Crediti)
            dcSet_Debiti = New DataColumn("Set_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcSet_Debiti)
            dcSet_Sub = New DataColumn("Set_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSet_Sub.MaxLength = 1
            MyBase.Columns.Add(dcSet_Sub)
            dcIII_Crediti = New DataColumn("III_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIII_Crediti)
            dcIII_Debiti = New DataColumn("III_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIII_Debiti)
            dcIII_Sub = New DataColumn("III_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIII_Sub.MaxLength = 1
            MyBase.Columns.Add(dcIII_Sub)
            ' III_Liq sits at ordinal 45, after Lug, Ago and Set at 33 to 41 and III_Crediti to
            ' III_Sub at 42 to 44.
            dcIII_Liq = New DataColumn("III_Liq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIII_Liq.MaxLength = 1
            MyBase.Columns.Add(dcIII_Liq)
            dcOtt_Crediti = New DataColumn("Ott_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOtt_Crediti)
            dcOtt_Debiti = New DataColumn("Ott_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcOtt_Debiti)
            dcOtt_Sub = New DataColumn("Ott_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcOtt_Sub.MaxLength = 1
            MyBase.Columns.Add(dcOtt_Sub)
            dcNov_Crediti = New DataColumn("Nov_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNov_Crediti)
            dcNov_Debiti = New DataColumn("Nov_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcNov_Debiti)
            dcNov_Sub = New DataColumn("Nov_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcNov_Sub.MaxLength = 1
            MyBase.Columns.Add(dcNov_Sub)
            dcDic_Crediti = New DataColumn("Dic_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDic_Crediti)
            dcDic_Debiti = New DataColumn("Dic_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcDic_Debiti)
            dcDic_Sub = New DataColumn("Dic_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDic_Sub.MaxLength = 1
            MyBase.Columns.Add(dcDic_Sub)
            dcIV_Crediti = New DataColumn("IV_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIV_Crediti)
            dcIV_Debiti = New DataColumn("IV_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIV_Debiti)
            dcIV_Sub = New DataColumn("IV_Sub", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIV_Sub.MaxLength = 1
            MyBase.Columns.Add(dcIV_Sub)
            ' IV_Liq, at ordinal 58, is the last of the grouped columns. Ott, Nov and Dic fill
            ' ordinals 46 to 54, and IV_Crediti to IV_Sub fill 55 to 57.
            dcIV_Liq = New DataColumn("IV_Liq", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcIV_Liq.MaxLength = 1
            MyBase.Columns.Add(dcIV_Liq)
            ' AccDov, at ordinal 59, is a single Decimal column outside the groups and allows
            ' DBNull like the group Decimals.
            dcAccDov = New DataColumn("AccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcAccDov)
            ' Int16 column, so values must lie between -32768 and 32767.
            dcCalcIvaPer = New DataColumn("CalcIvaPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcCalcIvaPer)
            ' IvaPerDovuta sits at ordinal 61, right after CalcIvaPer at 60.
            dcIvaPerDovuta = New DataColumn("IvaPerDovuta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(dcIvaPerDovuta)
            ' Third part of the primary key, at most three characters. Unlike the other two
            ' key columns it carries no PK extended property.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            ' Sys_NumArc takes ordinal 62. The two columns added after it bring the total to 65
            ' columns, ordinals 0 to 64.
            MyBase.Columns.Add(dcSys_NumArc)
            ' Each new row gets the next local number: on an empty table, three new rows get
            ' 1, 2 and 3. The column is not part of the key and carries no unique constraint.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' On rows created through NewRow, the not-null rule on this column is met without any
            ' caller action, because the column fills itself.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(dcSys_Identity)
            ' This column allows no null and has no default. Sys_NumDic must therefore be set
            ' before the row is added, or the add fails with a NoNullAllowedException while
            ' constraints are enforced.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(dcSys_NumDic)
            ' Adding this constraint with the primary-key flag makes ChiavePadre, ChiaveCustom
            ' and Sys_NumArc the table's primary key, so none of them may be null. A second
            ' row with the same triple is rejected with a ConstraintException while
            ' EnforceConstraints is on. For example, two rows ("A001", "C000001", "001")
            ' collide, but ("A001", "C000001", "002") does not. String comparison follows the
            ' table's CaseSensitive setting, which is off by default, so "a001" and "A001"
            ' count as the same key.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_023", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

        ''' <summary>
        ''' The ...Column accessors hand out the cached DataColumn objects so that outside code can
        ''' index rows or read column settings directly. Each accessor returns Nothing when InitVars
        ''' found no column of that name.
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


        ''' <summary>
        ''' ChiavePadreColumn, ChiaveCustomColumn and Sys_NumArcColumn name the three columns that
        ''' FindByKey matches, in that order.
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

        Public ReadOnly Property CalcIvaPerColumn() As DataColumn
            Get
                Return dcCalcIvaPer
            End Get
        End Property


        Public ReadOnly Property IvaPerDovutaColumn() As DataColumn
            Get
                Return dcIvaPerDovuta
            End Get
        End Property


        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' This returns the auto-increment column, so callers can read or change its
        ''' AutoIncrementSeed and AutoIncrementStep here.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' On the InitClass path this column has AllowDBNull set to False. After deserialization,
        ''' its settings are whatever the serialized schema carried.
        ''' </summary>
        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' The count includes rows marked Deleted that have not yet been accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' A fresh table returns 0. After three Add_IVA_023Row calls followed by Delete on
                ' one of those rows, with no AcceptChanges in between, this still returns 3.
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Returns rows in collection order, including rows marked Deleted. An index outside 0
        ''' to Count - 1 throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_023Row
            Get
                ' The cast holds because rows are built by NewRowFromBuilder. Fetching a row that
                ' is marked Deleted does not throw; reading one of its fields does.
                Return CType(MyBase.Rows(index), _IVA_023Row)
            End Get
        End Property


        ''' <summary>
        ''' The cloned table needs its own column fields rebound to its own columns. Without
        ''' InitVars the typed row properties of the clone would not reach the right columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            ' MyBase.Clone builds the copy as an instance of this table's runtime type, so the
            ' cast holds. The copy gets the structure but none of the rows.
            Dim cln As _IVA_023DataTable = CType(MyBase.Clone(), _IVA_023DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' The new row is detached: it is not part of the table, and no key check runs until it
        ''' is passed to Add_IVA_023Row.
        ''' </summary>
        Public Function New_IVA_023Row() As _IVA_023Row
            ' NewRow goes through NewRowFromBuilder, so the returned object is already an
            ' _IVA_023Row and the cast cannot fail.
            Return CType(MyBase.NewRow(), _IVA_023Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. A
        ''' later update pass therefore has no Deleted row to act on. Use the row's Delete
        ''' method when the removal must reach the database.
        ''' </summary>
        Public Sub Remove_IVA_023Row(ByVal row As _IVA_023Row)
            ' Rows.Remove expects a row that belongs to this table. Passing a detached row or a
            ' row of another table makes it throw.
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding is where the key constraint and the required Sys_NumDic are checked. A
        ''' duplicate key or a missing required value makes this call throw.
        ''' </summary>
        Public Sub Add_IVA_023Row(ByVal row As _IVA_023Row)
            ' The row must come from New_IVA_023Row on this same table and must not yet be in a
            ' table. A row already attached to any table makes Rows.Add throw an
            ' ArgumentException.
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The Rows collection also holds rows marked Deleted until AcceptChanges runs.
        ''' Enumeration returns those rows too, and reading their fields throws a
        ''' DeletedRowInaccessibleException.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Items come back typed as Object. Because every row is built by NewRowFromBuilder, a
            ' For Each over this table can still declare its loop variable as _IVA_023Row.
            Return MyBase.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Building the typed row here is what makes NewRow and the Rows indexer hand out
        ''' _IVA_023Row instances. The casts in New_IVA_023Row and Item rely on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The builder is passed unchanged to the row constructor, which also caches the typed
            ' owner table for later property access.
            Return New _IVA_023Row(builder)
        End Function

        ''' <summary>
        ''' Tells the table which row type to use when it builds row arrays, such as the result
        ''' of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_023Row)
        End Function

        ''' <summary>
        ''' Find needs the primary key set up by the constraint in InitClass. The values must be
        ''' given in key order: ChiavePadre, ChiaveCustom, Sys_NumArc. It returns Nothing when
        ''' no row matches, and matching follows the table's CaseSensitive setting.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_023Row
            ' Rows.Find throws a MissingPrimaryKeyException when the table has no primary key,
            ' which can happen after deserialization if the schema carried none. For example,
            ' FindByKey("A001", "C000001", "001") returns the row with that triple, while the same
            ' first two values with "002" return Nothing unless such a row also exists.
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_023Row)
        End Function

    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class _IVA_023Row
        Inherits DataRowBase

        ''' <summary>
        ''' Typed owner table, cached once when the row is built. It is used to reach the column
        ''' objects in every property.
        ''' </summary>
        Private dtIVA_023 As _IVA_023DataTable

        ''' <summary>
        ''' The cast holds because rows of this type are built only by
        ''' _IVA_023DataTable.NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' The base constructor runs first, so that Me.Table is available for the cast on the
            ' next line.
            MyBase.New(rb)
            dtIVA_023 = CType(Me.Table, _IVA_023DataTable)
        End Sub

        ''' <summary>
        ''' Every property reads and writes through the DataRowBase helpers, passing the
        ''' column's name along with the value.
        ''' </summary>
        Public Property FLAG() As String
            Get
                ' Me(column) reads the row's current value. On a row marked Deleted, this indexer
                ' throws before GetFieldString is ever reached.
                Return GetFieldString(Me(dtIVA_023.FLAGColumn), dtIVA_023.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' Besides Value and the column name, SetField also receives the cell's present
                ' value, read through Me(column).
                SetField(Me(dtIVA_023.FLAGColumn), Value, dtIVA_023.FLAGColumn.ColumnName)
            End Set
        End Property


        Public Property DatVar() As String
            Get
                ' DatVar is read with the same string helper as every other String column in this
                ' row.
                Return GetFieldString(Me(dtIVA_023.DatVarColumn), dtIVA_023.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' A string longer than six characters reaching this column is refused with an
                ' ArgumentException.
                SetField(Me(dtIVA_023.DatVarColumn), Value, dtIVA_023.DatVarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_023.OraVarColumn), dtIVA_023.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.OraVarColumn), Value, dtIVA_023.OraVarColumn.ColumnName)
            End Set
        End Property


        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIVA_023.FlagEditColumn), dtIVA_023.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.FlagEditColumn), Value, dtIVA_023.FlagEditColumn.ColumnName)
            End Set
        End Property



        ''' <summary>
        ''' First key part, at most four characters. Changing it on a row already in the table
        ''' re-checks the key, and a clash throws a ConstraintException.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dtIVA_023.ChiavePadreColumn), dtIVA_023.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' For a row in an edit started with BeginEdit, the key re-check waits until
                ' EndEdit. A clash therefore shows up when the edit ends, not at this assignment.
                SetField(Me(dtIVA_023.ChiavePadreColumn), Value, dtIVA_023.ChiavePadreColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Second key part, at most seven characters. The same key check applies as for
        ''' ChiavePadre.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Me(dtIVA_023.ChiaveCustomColumn), dtIVA_023.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' The key check compares the whole triple. Changing ChiaveCustom alone causes a
                ' clash only when another row already has the same ChiavePadre and Sys_NumArc
                ' together with the new value.
                SetField(Me(dtIVA_023.ChiaveCustomColumn), Value, dtIVA_023.ChiaveCustomColumn.ColumnName)
            End Set
        End Property


        Public Property ForzaDati() As String
            Get
                Return GetFieldString(Me(dtIVA_023.ForzaDatiColumn), dtIVA_023.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.ForzaDatiColumn), Value, dtIVA_023.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        Public Property Gen_Crediti() As Decimal
            Get
                ' This getter reads the Decimal cell at ordinal 7. The column allows DBNull, so
                ' for a row where no value was ever set, GetFieldDec receives DBNull.Value.
                Return GetFieldDec(Me(dtIVA_023.Gen_CreditiColumn), dtIVA_023.Gen_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                ' Value is a Decimal, which matches the column's DataType. Assigning 0 stores
                ' zero, which is distinct from the DBNull that a new row starts with.
                SetField(Me(dtIVA_023.Gen_CreditiColumn), Value, dtIVA_023.Gen_CreditiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload on the same column. The flag is passed to GetFieldDec, and writes
        ''' go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property Gen_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Callers select this overload by passing the flag, as in row.Gen_Crediti(True).
                ' Without an argument, the read-write property above is used.
                Return GetFieldDec(Me(dtIVA_023.Gen_CreditiColumn), dtIVA_023.Gen_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Gen_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Gen_DebitiColumn), dtIVA_023.Gen_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Gen_DebitiColumn), Value, dtIVA_023.Gen_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Gen_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Gen_DebitiColumn), dtIVA_023.Gen_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property Gen_Sub() As String
            Get
                ' Gen_Sub is a one-character string at ordinal 9: "X" fits and "XY" is refused.
                Return GetFieldString(Me(dtIVA_023.Gen_SubColumn), dtIVA_023.Gen_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Gen_SubColumn), Value, dtIVA_023.Gen_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Feb_Crediti() As Decimal
            Get
                ' This uses the same read path as Gen_Crediti, applied to ordinal 10.
                Return GetFieldDec(Me(dtIVA_023.Feb_CreditiColumn), dtIVA_023.Feb_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Feb_CreditiColumn), Value, dtIVA_023.Feb_CreditiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads through the same column object as Feb_Crediti; only the extra flag
        ''' passed to GetFieldDec differs.
        ''' </summary>
        Public ReadOnly Property Feb_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Feb_CreditiColumn), dtIVA_023.Feb_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Feb_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Feb_DebitiColumn), dtIVA_023.Feb_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Feb_DebitiColumn), Value, dtIVA_023.Feb_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Feb_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Feb_DebitiColumn), dtIVA_023.Feb_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Feb_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Feb_SubColumn), dtIVA_023.Feb_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Feb_SubColumn), Value, dtIVA_023.Feb_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Mar_Crediti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mar_CreditiColumn), dtIVA_023.Mar_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Mar_CreditiColumn), Value, dtIVA_023.Mar_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Mar_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mar_CreditiColumn), dtIVA_023.Mar_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Mar_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mar_DebitiColumn), dtIVA_023.Mar_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Mar_DebitiColumn), Value, dtIVA_023.Mar_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Mar_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mar_DebitiColumn), dtIVA_023.Mar_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Mar_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Mar_SubColumn), dtIVA_023.Mar_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Mar_SubColumn), Value, dtIVA_023.Mar_SubColumn.ColumnName)
            End Set
        End Property


        Public Property I_Crediti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.I_CreditiColumn), dtIVA_023.I_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.I_CreditiColumn), Value, dtIVA_023.I_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.I_CreditiColumn), dtIVA_023.I_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.I_DebitiColumn), dtIVA_023.I_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.I_DebitiColumn), Value, dtIVA_023.I_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.I_DebitiColumn), dtIVA_023.I_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.I_SubColumn), dtIVA_023.I_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.I_SubColumn), Value, dtIVA_023.I_SubColumn.ColumnName)
            End Set
        End Property


        Public Property I_Liq() As String
            Get
                Return GetFieldString(Me(dtIVA_023.I_LiqColumn), dtIVA_023.I_LiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.I_LiqColumn), Value, dtIVA_023.I_LiqColumn.ColumnName)
            End Set
        End Property


        Public Property Apr_Crediti() As Decimal
            Get
                ' Apr_Crediti reads ordinal 20, which opens the second run of monthly-named
                ' groups.
                Return GetFieldDec(Me(dtIVA_023.Apr_CreditiColumn), dtIVA_023.Apr_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Apr_CreditiColumn), Value, dtIVA_023.Apr_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Apr_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Apr_CreditiColumn), dtIVA_023.Apr_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Apr_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Apr_DebitiColumn), dtIVA_023.Apr_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Apr_DebitiColumn), Value, dtIVA_023.Apr_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Apr_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Apr_DebitiColumn), dtIVA_023.Apr_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Apr_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Apr_SubColumn), dtIVA_023.Apr_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Apr_SubColumn), Value, dtIVA_023.Apr_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Mag_Crediti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mag_CreditiColumn), dtIVA_023.Mag_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Mag_CreditiColumn), Value, dtIVA_023.Mag_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Mag_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mag_CreditiColumn), dtIVA_023.Mag_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Mag_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mag_DebitiColumn), dtIVA_023.Mag_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Mag_DebitiColumn), Value, dtIVA_023.Mag_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Mag_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Mag_DebitiColumn), dtIVA_023.Mag_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Mag_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Mag_SubColumn), dtIVA_023.Mag_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Mag_SubColumn), Value, dtIVA_023.Mag_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Giu_Crediti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Giu_CreditiColumn), dtIVA_023.Giu_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Giu_CreditiColumn), Value, dtIVA_023.Giu_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Giu_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Giu_CreditiColumn), dtIVA_023.Giu_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Giu_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Giu_DebitiColumn), dtIVA_023.Giu_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Giu_DebitiColumn), Value, dtIVA_023.Giu_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Giu_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Giu_DebitiColumn), dtIVA_023.Giu_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Giu_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Giu_SubColumn), dtIVA_023.Giu_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Giu_SubColumn), Value, dtIVA_023.Giu_SubColumn.ColumnName)
            End Set
        End Property


        Public Property II_Crediti() As Decimal
            Get
                ' II_Crediti reads ordinal 29, the first column of the II group.
                Return GetFieldDec(Me(dtIVA_023.II_CreditiColumn), dtIVA_023.II_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.II_CreditiColumn), Value, dtIVA_023.II_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property II_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.II_CreditiColumn), dtIVA_023.II_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property II_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.II_DebitiColumn), dtIVA_023.II_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.II_DebitiColumn), Value, dtIVA_023.II_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property II_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.II_DebitiColumn), dtIVA_023.II_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property II_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.II_SubColumn), dtIVA_023.II_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.II_SubColumn), Value, dtIVA_023.II_SubColumn.ColumnName)
            End Set
        End Property


        Public Property II_Liq() As String
            Get
                ' II_Liq, at ordinal 32, holds one character at most, like I_Liq.
                Return GetFieldString(Me(dtIVA_023.II_LiqColumn), dtIVA_023.II_LiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.II_LiqColumn), Value, dtIVA_023.II_LiqColumn.ColumnName)
            End Set
        End Property


        Public Property Lug_Crediti() As Decimal
            Get
                ' Lug_Crediti reads ordinal 33, the first column after the II group.
                Return GetFieldDec(Me(dtIVA_023.Lug_CreditiColumn), dtIVA_023.Lug_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Lug_CreditiColumn), Value, dtIVA_023.Lug_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Lug_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Lug_CreditiColumn), dtIVA_023.Lug_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Lug_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Lug_DebitiColumn), dtIVA_023.Lug_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Lug_DebitiColumn), Value, dtIVA_023.Lug_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Lug_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Lug_DebitiColumn), dtIVA_023.Lug_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Lug_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Lug_SubColumn), dtIVA_023.Lug_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Lug_SubColumn), Value, dtIVA_023.Lug_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Ago_Crediti() As Decimal
            Get
                ' Ago_Crediti reads ordinal 36.
                Return GetFieldDec(Me(dtIVA_023.Ago_CreditiColumn), dtIVA_023.Ago_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Ago_CreditiColumn), Value, dtIVA_023.Ago_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ago_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Ago_CreditiColumn), dtIVA_023.Ago_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ago_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Ago_DebitiColumn), dtIVA_023.Ago_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Ago_DebitiColumn), Value, dtIVA_023.Ago_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ago_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Ago_DebitiColumn), dtIVA_023.Ago_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ago_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Ago_SubColumn), dtIVA_023.Ago_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Ago_SubColumn), Value, dtIVA_023.Ago_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Set_Crediti() As Decimal
            Get
                ' Set_Crediti reads ordinal 39. The identifier begins with Set, but as one whole
                ' token it does not clash with the Set accessor keyword.
                Return GetFieldDec(Me(dtIVA_023.Set_CreditiColumn), dtIVA_023.Set_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Set_CreditiColumn), Value, dtIVA_023.Set_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Set_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Set_CreditiColumn), dtIVA_023.Set_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Set_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Set_DebitiColumn), dtIVA_023.Set_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Set_DebitiColumn), Value, dtIVA_023.Set_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Set_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Set_DebitiColumn), dtIVA_023.Set_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Set_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Set_SubColumn), dtIVA_023.Set_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Set_SubColumn), Value, dtIVA_023.Set_SubColumn.ColumnName)
            End Set
        End Property


        Public Property III_Crediti() As Decimal
            Get
                ' III_Crediti reads ordinal 42, the first column of the III group.
                Return GetFieldDec(Me(dtIVA_023.III_CreditiColumn), dtIVA_023.III_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.III_CreditiColumn), Value, dtIVA_023.III_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property III_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.III_CreditiColumn), dtIVA_023.III_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property III_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.III_DebitiColumn), dtIVA_023.III_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.III_DebitiColumn), Value, dtIVA_023.III_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property III_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.III_DebitiColumn), dtIVA_023.III_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property III_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.III_SubColumn), dtIVA_023.III_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.III_SubColumn), Value, dtIVA_023.III_SubColumn.ColumnName)
            End Set
        End Property


        Public Property III_Liq() As String
            Get
                ' III_Liq, at ordinal 45, is the one-character closing column of the III group.
                Return GetFieldString(Me(dtIVA_023.III_LiqColumn), dtIVA_023.III_LiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.III_LiqColumn), Value, dtIVA_023.III_LiqColumn.ColumnName)
            End Set
        End Property


        Public Property Ott_Crediti() As Decimal
            Get
                ' Ott_Crediti reads ordinal 46, the first column after the III group.
                Return GetFieldDec(Me(dtIVA_023.Ott_CreditiColumn), dtIVA_023.Ott_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Ott_CreditiColumn), Value, dtIVA_023.Ott_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ott_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Ott_CreditiColumn), dtIVA_023.Ott_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ott_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Ott_DebitiColumn), dtIVA_023.Ott_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Ott_DebitiColumn), Value, dtIVA_023.Ott_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Ott_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Ott_DebitiColumn), dtIVA_023.Ott_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Ott_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Ott_SubColumn), dtIVA_023.Ott_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Ott_SubColumn), Value, dtIVA_023.Ott_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Nov_Crediti() As Decimal
            Get
                ' Nov_Crediti reads ordinal 49.
                Return GetFieldDec(Me(dtIVA_023.Nov_CreditiColumn), dtIVA_023.Nov_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Nov_CreditiColumn), Value, dtIVA_023.Nov_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Nov_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Nov_CreditiColumn), dtIVA_023.Nov_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Nov_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Nov_DebitiColumn), dtIVA_023.Nov_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Nov_DebitiColumn), Value, dtIVA_023.Nov_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Nov_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Nov_DebitiColumn), dtIVA_023.Nov_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Nov_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Nov_SubColumn), dtIVA_023.Nov_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Nov_SubColumn), Value, dtIVA_023.Nov_SubColumn.ColumnName)
            End Set
        End Property


        Public Property Dic_Crediti() As Decimal
            Get
                ' Dic_Crediti reads ordinal 52, the last Crediti column before the IV group.
                Return GetFieldDec(Me(dtIVA_023.Dic_CreditiColumn), dtIVA_023.Dic_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Dic_CreditiColumn), Value, dtIVA_023.Dic_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Dic_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Dic_CreditiColumn), dtIVA_023.Dic_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Dic_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Dic_DebitiColumn), dtIVA_023.Dic_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.Dic_DebitiColumn), Value, dtIVA_023.Dic_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property Dic_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.Dic_DebitiColumn), dtIVA_023.Dic_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property Dic_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.Dic_SubColumn), dtIVA_023.Dic_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.Dic_SubColumn), Value, dtIVA_023.Dic_SubColumn.ColumnName)
            End Set
        End Property


        Public Property IV_Crediti() As Decimal
            Get
                ' IV_Crediti reads ordinal 55, the first column of the IV group.
                Return GetFieldDec(Me(dtIVA_023.IV_CreditiColumn), dtIVA_023.IV_CreditiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.IV_CreditiColumn), Value, dtIVA_023.IV_CreditiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IV_Crediti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.IV_CreditiColumn), dtIVA_023.IV_CreditiColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IV_Debiti() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.IV_DebitiColumn), dtIVA_023.IV_DebitiColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.IV_DebitiColumn), Value, dtIVA_023.IV_DebitiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IV_Debiti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.IV_DebitiColumn), dtIVA_023.IV_DebitiColumn.ColumnName, bolNegative)
            End Get
        End Property


        Public Property IV_Sub() As String
            Get
                Return GetFieldString(Me(dtIVA_023.IV_SubColumn), dtIVA_023.IV_SubColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.IV_SubColumn), Value, dtIVA_023.IV_SubColumn.ColumnName)
            End Set
        End Property


        Public Property IV_Liq() As String
            Get
                ' IV_Liq, at ordinal 58, is the last grouped column and holds one character at
                ' most.
                Return GetFieldString(Me(dtIVA_023.IV_LiqColumn), dtIVA_023.IV_LiqColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                SetField(Me(dtIVA_023.IV_LiqColumn), Value, dtIVA_023.IV_LiqColumn.ColumnName)
            End Set
        End Property

        Public Property AccDov() As Decimal
            Get
                ' AccDov reads ordinal 59 and has the same read-write and flagged overloads as the
                ' group Decimals.
                Return GetFieldDec(Me(dtIVA_023.AccDovColumn), dtIVA_023.AccDovColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.AccDovColumn), Value, dtIVA_023.AccDovColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AccDov(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.AccDovColumn), dtIVA_023.AccDovColumn.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' Short maps onto the Int16 column; there is no overload with the bolNegative flag for
        ''' this column.
        ''' </summary>
        Public Property CalcIvaPer() As Short
            Get
                ' GetFieldShort returns a Short for the Int16 column at ordinal 60.
                Return GetFieldShort(Me(dtIVA_023.CalcIvaPerColumn), dtIVA_023.CalcIvaPerColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)

                ' Every Short value lies within the Int16 range of the column, so this setter
                ' cannot pass an out-of-range number.
                SetField(Me(dtIVA_023.CalcIvaPerColumn), Value, dtIVA_023.CalcIvaPerColumn.ColumnName)
            End Set
        End Property

        Public Property IvaPerDovuta() As Decimal
            Get
                ' IvaPerDovuta reads the Decimal at ordinal 61.
                Return GetFieldDec(Me(dtIVA_023.IvaPerDovutaColumn), dtIVA_023.IvaPerDovutaColumn.ColumnName)
            End Get
            Set(ByVal Value As Decimal)

                SetField(Me(dtIVA_023.IvaPerDovutaColumn), Value, dtIVA_023.IvaPerDovutaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property IvaPerDovuta(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_023.IvaPerDovutaColumn), dtIVA_023.IvaPerDovutaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Third key part. Setting it on a row already in the table re-checks the key triple.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc holds at most three characters: "001" fits and "0001" is refused.
                Return GetFieldString(Me(dtIVA_023.Sys_NumArcColumn), dtIVA_023.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)

                ' For example, changing Sys_NumArc from "001" to "002" is refused on a row whose
                ' ChiavePadre and ChiaveCustom match another row that already holds "002".
                SetField(Me(dtIVA_023.Sys_NumArcColumn), Value, dtIVA_023.Sys_NumArcColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The column numbers itself on new rows. Assigning a value here overrides the
        ''' generated number for this row only.
        ''' </summary>
        Public Property Sys_Identity() As Int32
            Get
                ' GetFieldInt reads the Int32 auto-increment column at ordinal 63.
                Return GetFieldInt(Me(dtIVA_023.Sys_IdentityColumn), dtIVA_023.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)

                SetField(Me(dtIVA_023.Sys_IdentityColumn), Value, dtIVA_023.Sys_IdentityColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Required: must hold a value before the row is added to the table.
        ''' </summary>
        Public Property Sys_NumDic() As Int32
            Get
                ' On a detached row that has not been given a value, this cell holds DBNull, and
                ' that is what GetFieldInt receives.
                Return GetFieldInt(Me(dtIVA_023.Sys_NumDicColumn), dtIVA_023.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Int32)

                ' Any Int32 value, 0 included, meets the not-null rule of this column; only DBNull
                ' breaks it.
                SetField(Me(dtIVA_023.Sys_NumDicColumn), Value, dtIVA_023.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
