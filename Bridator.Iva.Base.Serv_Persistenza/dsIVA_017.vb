' Defines a typed DataSet that holds one table, IVA_017, whose nested table class keeps a
' DataColumn field for each column it expects. The structure is built in one of two ways: the
' parameterless constructor calls InitClass to create and add the table, and the deserializing
' constructor rebuilds it from the "XmlSchema" entry by merging a schema-only DataSet into an
' empty table before the rows are loaded. Any path that can put new table or column objects in
' place, namely deserialization and Clone, must then run InitVars so that the cached dtIVA_017 and
' the column fields point at the objects actually held in Tables and Columns.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data
Imports System.Runtime.Serialization

<Serializable()> _
<System.Diagnostics.DebuggerStepThrough()> _
Partial Public Class dsIVA_017
    Inherits DataSetBase

    ''' <summary>
    ''' Cached reference to the IVA_017 table that the _IVA_017 property hands out. InitClass or
    ''' InitVars sets it, and it stays Nothing if a deserialized schema has no IVA_017 table.
    ''' </summary>
    Private dtIVA_017 As _IVA_017DataTable


    ''' <summary>
    ''' Builds an empty dataset with its table already in place, ready for rows.
    ''' </summary>
    Public Sub New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization path: structure first, rows last. info.GetValue throws a
    ''' SerializationException when the "XmlSchema" entry is absent, so the InitClass branch runs
    ''' only when the entry exists but holds Nothing.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)

        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))

        If Not strSchema Is Nothing Then
            Dim dstSource As New DataSet()

            ' The schema is read into a throwaway DataSet that only supplies table and column
            ' definitions. It carries no rows.
            dstSource.ReadXmlSchema(New Xml.XmlTextReader(New System.IO.StringReader(strSchema)))

            ' The _IVA_017DataTable constructor that takes a table copies only its TableName, so
            ' this adds a table with no columns. The Merge below then adds the columns because it
            ' matches tables by name.
            If Not dstSource.Tables("IVA_017") Is Nothing Then Tables.Add(New _IVA_017DataTable(dstSource.Tables("IVA_017")))

            ' Name and constraint setting are copied before the merge so the rebuilt dataset keeps
            ' the same settings as the one that was serialized.
            Me.DataSetName = dstSource.DataSetName
            Me.EnforceConstraints = dstSource.EnforceConstraints

            ' MissingSchemaAction.Add makes the merge create every column missing from the empty
            ' IVA_017 table, and any other tables in the schema. Without it the table would stay
            ' columnless and InitVars would bind nothing.
            Merge(dstSource, False, System.Data.MissingSchemaAction.Add)

            ' The tables were created outside InitClass, so the cached fields must be bound now,
            ' after the merge has produced the columns.
            InitVars()

        Else
            InitClass()
        End If

        ' Loads the serialized rows into the structure built above. It runs in both branches and
        ' needs the columns to exist already.
        GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Rebinds dtIVA_017 by name to whatever table the collection currently holds, then lets that
    ''' table rebind its column fields. The deserializing constructor and Clone both call it after
    ''' replacing objects.
    ''' </summary>
    Friend Sub InitVars()

        ' If a table named IVA_017 exists but is not an _IVA_017DataTable, this CType throws
        ' InvalidCastException. If no such table exists, the field becomes Nothing and the next
        ' line skips the column binding.
        dtIVA_017 = CType(Tables("IVA_017"), _IVA_017DataTable)


        If Not dtIVA_017 Is Nothing Then dtIVA_017.InitVars()

    End Sub

    ''' <summary>
    ''' Used only when no schema is supplied. It sets the default name and turns constraint checking
    ''' on before the table is created and registered in Tables.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "dsIVA_017"
        EnforceConstraints = True

        dtIVA_017 = New _IVA_017DataTable()
        Tables.Add(dtIVA_017)


    End Sub

    ''' <summary>
    ''' Returning False tells the serialization infrastructure not to persist Tables as a property.
    ''' The structure travels instead as the "XmlSchema" entry that the deserializing constructor
    ''' reads.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Same as for Tables. Relations are not persisted as a property and come back only through the
    ''' schema.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function


    ''' <summary>
    ''' Finds a table by its exact runtime type, not by name. Shared Equals on the two Type objects
    ''' matches only identical types, so a type derived from the requested one does not match. For
    ''' example, passing GetType(_IVA_017DataTable) returns the IVA_017 table, and a type with no
    ''' matching table returns Nothing. If the matching table does not derive from DataTableBase,
    ''' the CType throws InvalidCastException.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As System.Type) As DataTableBase

        Dim dt As DataTable

        For Each dt In Tables
            If Equals(dt.GetType, objtype) Then Return CType(dt, DataTableBase)
        Next

        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the cached field rather than looking up Tables, so it is only current after
    ''' InitClass or InitVars has run.
    ''' </summary>
    Public ReadOnly Property _IVA_017() As _IVA_017DataTable
        Get
            Return dtIVA_017
        End Get
    End Property


    ''' <summary>
    ''' The base Clone builds a new dsIVA_017 and copies the schema with no rows. InitVars then
    ''' looks the table up by name in the clone's own collection, so dtIVA_017 and the column fields
    ''' point at the clone's objects rather than at whatever its constructor created.
    ''' </summary>
    Public Overrides Function Clone() As DataSet

        Dim cln As dsIVA_017 = CType(MyBase.Clone, dsIVA_017)
        cln.InitVars()
        Return cln
    End Function

    
    <DebuggerStepThrough()> _
    Partial Public Class _IVA_017DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ' Hold a reference to every column of this table.
        Private dcFLAG As System.Data.DataColumn
        ''' <summary>
        ''' All of these fields are Nothing until InitVars runs. Each one is bound by the exact
        ''' column name that matches its field name.
        ''' </summary>
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcForzaDati As System.Data.DataColumn
        Private dcCalcF As System.Data.DataColumn
        Private dcF1Imp As System.Data.DataColumn
        Private dcF1Iva As System.Data.DataColumn
        Private dcF2Imp As System.Data.DataColumn
        Private dcF2Iva As System.Data.DataColumn
        Private dcF3Imp As System.Data.DataColumn
        Private dcF3Iva As System.Data.DataColumn
        Private dcF4Imp As System.Data.DataColumn
        Private dcF4Iva As System.Data.DataColumn
        Private dcF5Imp As System.Data.DataColumn
        Private dcF5Iva As System.Data.DataColumn
        Private dcF6Imp As System.Data.DataColumn
        Private dcF6Iva As System.Data.DataColumn
        Private dcF7Imp As System.Data.DataColumn
        Private dcF7Iva As System.Data.DataColumn
        Private dcF8Imp As System.Data.DataColumn
        Private dcF8Iva As System.Data.DataColumn
        Private dcF9Imp As System.Data.DataColumn
        Private dcF9Iva As System.Data.DataColumn
        Private dcF10Imp As System.Data.DataColumn
        Private dcF10Iva As System.Data.DataColumn
        Private dcF11Imp As System.Data.DataColumn
        Private dcF11Iva As System.Data.DataColumn
        Private dcF12Imp As System.Data.DataColumn
        Private dcF12Iva As System.Data.DataColumn
        Private dcF13Imp As System.Data.DataColumn
        Private dcF13Iva As System.Data.DataColumn
        Private dcF17 As System.Data.DataColumn
        Private dcF18Ins As System.Data.DataColumn
        Private dcF18BeniUsati As System.Data.DataColumn
        Private dcF18c1 As System.Data.DataColumn
        Private dcF18c2 As System.Data.DataColumn
        Private dcF19c1Man As System.Data.DataColumn
        Private dcF19c1BeniUsati As System.Data.DataColumn
        Private dcF19c2Man As System.Data.DataColumn
        Private dcF19c2BeniUsati As System.Data.DataColumn
        Private dcF19c1 As System.Data.DataColumn
        Private dcF19c2 As System.Data.DataColumn
        Private dcF20 As System.Data.DataColumn
        Private dcF21 As System.Data.DataColumn
        Private dcF22 As System.Data.DataColumn
        Private dcF23AltrAcq As System.Data.DataColumn
        Private dcF23Art32 As System.Data.DataColumn
        Private dcF23 As System.Data.DataColumn
        Private dcF24 As System.Data.DataColumn
        Private dcF25c1 As System.Data.DataColumn
        Private dcF25c2 As System.Data.DataColumn
        Private dcF26 As System.Data.DataColumn
        Private dcF26rip As System.Data.DataColumn
        Private dcF27 As System.Data.DataColumn
        Private dcF28AcqC1 As System.Data.DataColumn
        Private dcF28AcqC2 As System.Data.DataColumn
        Private dcF28ImpC1 As System.Data.DataColumn
        Private dcF28ImpC2 As System.Data.DataColumn
        Private dcF28AcqRsmC1 As System.Data.DataColumn
        Private dcF28AcqRsmC2 As System.Data.DataColumn
        Private dcF29Diff As System.Data.DataColumn
        Private dcF29c1 As System.Data.DataColumn
        Private dcF29c2 As System.Data.DataColumn
        Private dcF29c3 As System.Data.DataColumn
        Private dcF29c4Man As System.Data.DataColumn
        Private dcF29c4 As System.Data.DataColumn
        Private dcCalcSez3_4 As System.Data.DataColumn
        Private dcBarSez1 As System.Data.DataColumn
        Private dcBarSez2 As System.Data.DataColumn
        Private dcBarSez3 As System.Data.DataColumn
        Private dcCalSez4 As System.Data.DataColumn
        Private dcBarSez4 As System.Data.DataColumn
        Private dcCalSez5 As System.Data.DataColumn
        Private dcBarSez5 As System.Data.DataColumn
        Private dcCalSez6 As System.Data.DataColumn
        Private dcBarSez6 As System.Data.DataColumn
        Private dcCalSez7 As System.Data.DataColumn
        Private dcBarSez7 As System.Data.DataColumn
        Private dcCalSez8 As System.Data.DataColumn
        Private dcBarSez8 As System.Data.DataColumn
        Private dcCalSez9 As System.Data.DataColumn
        Private dcBarSez9 As System.Data.DataColumn
        Private dcCalSez10 As System.Data.DataColumn
        Private dcBarSez10 As System.Data.DataColumn
        Private dcF31c1 As System.Data.DataColumn
        Private dcF31c2 As System.Data.DataColumn
        Private dcF32 As System.Data.DataColumn
        Private dcF33 As System.Data.DataColumn
        Private dcF34OpEsentiVE As System.Data.DataColumn
        Private dcF34OpEsentiEsc As System.Data.DataColumn
        Private dcF34c1 As System.Data.DataColumn
        Private dcF34c2 As System.Data.DataColumn
        Private dcF34c3 As System.Data.DataColumn
        Private dcF34c4 As System.Data.DataColumn
        Private dcF34c5 As System.Data.DataColumn
        Private dcF34c6 As System.Data.DataColumn
        Private dcF34c7 As System.Data.DataColumn
        Private dcF34c8 As System.Data.DataColumn
        Private dcF34Calc9 As System.Data.DataColumn
        Private dcF34c9Man As System.Data.DataColumn
        Private dcF34c9 As System.Data.DataColumn
        Private dcF35 As System.Data.DataColumn
        Private dcF36 As System.Data.DataColumn
        Private dcF37 As System.Data.DataColumn
        Private dcRipDaVE As System.Data.DataColumn
        Private dcF38c1 As System.Data.DataColumn
        Private dcF38c2 As System.Data.DataColumn
        Private dcF39c1 As System.Data.DataColumn
        Private dcF39c2 As System.Data.DataColumn
        Private dcF40c1 As System.Data.DataColumn
        Private dcF40c2 As System.Data.DataColumn
        Private dcF41c1 As System.Data.DataColumn
        Private dcF41c2 As System.Data.DataColumn
        Private dcF42c1 As System.Data.DataColumn
        Private dcF42c2 As System.Data.DataColumn
        Private dcF43c1 As System.Data.DataColumn
        Private dcF43c2 As System.Data.DataColumn
        Private dcF44c1 As System.Data.DataColumn
        Private dcF44c2 As System.Data.DataColumn
        Private dcF45c1 As System.Data.DataColumn
        Private dcF45c2 As System.Data.DataColumn
        Private dcF46c1 As System.Data.DataColumn
        Private dcF46c2 As System.Data.DataColumn
        Private dcF47c1 As System.Data.DataColumn
        Private dcF47c2 As System.Data.DataColumn
        Private dcF48c1 As System.Data.DataColumn
        Private dcF48c2 As System.Data.DataColumn
        Private dcF49c1 As System.Data.DataColumn
        Private dcF49c2 As System.Data.DataColumn
        Private dcF51Iva As System.Data.DataColumn
        Private dcF51 As System.Data.DataColumn
        Private dcF52c1 As System.Data.DataColumn
        Private dcF52c2 As System.Data.DataColumn
        Private dcF53 As System.Data.DataColumn
        Private dcF54 As System.Data.DataColumn
        Private dcF55 As System.Data.DataColumn
        Private dcF60OpOcc As System.Data.DataColumn
        Private dcF60 As System.Data.DataColumn
        Private dcF61 As System.Data.DataColumn
        Private dcF62c1 As System.Data.DataColumn
        Private dcF62c2 As System.Data.DataColumn
        Private dcF70 As System.Data.DataColumn
        Private dcF71 As System.Data.DataColumn
        ''' <summary>
        ''' The Sys_ columns are bound the same way as the data columns. If the schema lacks any of
        ''' them, its field simply stays Nothing.
        ''' </summary>
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ' Constructors.
        Friend Sub New()

            ' Fixes the table name to "IVA_017", which is the name the dataset uses for lookups,
            ' merges and InitVars, then builds the columns through InitClass.
            MyBase.New("IVA_017")
            InitClass()

            ' These base-class settings are assigned the same literal values in both constructors.
            ' A change made in one must be repeated in the other, or tables built by
            ' deserialization will differ from those built directly.
            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Used during deserialization. It takes only the source table's name and neither calls
        ''' InitClass nor copies columns or rows, so the new table has no columns until the
        ''' dataset's Merge adds them.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)

            NomeDatabase = "TELROTRO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"
        End Sub


        ''' <summary>
        ''' Columns(name) returns Nothing for a name that is not present instead of throwing. So
        ''' after a merge from an older or smaller schema, any column that is missing just leaves
        ''' its field Nothing, and code that uses such a field must allow for that.
        ''' </summary>
        Friend Sub InitVars()

            dcFLAG = Me.Columns("FLAG")
            dcDatVar = Me.Columns("DatVar")
            dcOraVar = Me.Columns("OraVar")
            dcFlagEdit = Me.Columns("FlagEdit")
            dcChiavePadre = Me.Columns("ChiavePadre")
            dcChiaveCustom = Me.Columns("ChiaveCustom")
            dcForzaDati = Me.Columns("ForzaDati")
            dcCalcF = Me.Columns("CalcF")
            dcF1Imp = Me.Columns("F1Imp")
            dcF1Iva = Me.Columns("F1Iva")
            dcF2Imp = Me.Columns("F2Imp")
            dcF2Iva = Me.Columns("F2Iva")
            dcF3Imp = Me.Columns("F3Imp")
            dcF3Iva = Me.Columns("F3Iva")
            dcF4Imp = Me.Columns("F4Imp")
            dcF4Iva = Me.Columns("F4Iva")
            dcF5Imp = Me.Columns("F5Imp")
            dcF5Iva = Me.Columns("F5Iva")
            dcF6Imp = Me.Columns("F6Imp")
            dcF6Iva = Me.Columns("F6Iva")
            dcF7Imp = Me.Columns("F7Imp")
            dcF7Iva = Me.Columns("F7Iva")
            dcF8Imp = Me.Columns("F8Imp")
            dcF8Iva = Me.Columns("F8Iva")
            dcF9Imp = Me.Columns("F9Imp")
            dcF9Iva = Me.Columns("F9Iva")
            dcF10Imp = Me.Columns("F10Imp")
            dcF10Iva = Me.Columns("F10Iva")
            dcF11Imp = Me.Columns("F11Imp")
            dcF11Iva = Me.Columns("F11Iva")
            dcF12Imp = Me.Columns("F12Imp")
            dcF12Iva = Me.Columns("F12Iva")
            dcF13Imp = Me.Columns("F13Imp")
            dcF13Iva = Me.Columns("F13Iva")
            dcF17 = Me.Columns("F17")
            dcF18Ins = Me.Columns("F18Ins")
            dcF18BeniUsati = Me.Columns("F18BeniUsati")
            dcF18c1 = Me.Columns("F18c1")
            dcF18c2 = Me.Columns("F18c2")
            dcF19c1Man = Me.Columns("F19c1Man")
            dcF19c1BeniUsati = Me.Columns("F19c1BeniUsati")
            dcF19c2Man = Me.Columns("F19c2Man")
            dcF19c2BeniUsati = Me.Columns("F19c2BeniUsati")
            dcF19c1 = Me.Columns("F19c1")
            dcF19c2 = Me.Columns("F19c2")
            dcF20 = Me.Columns("F20")
            dcF21 = Me.Columns("F21")
            dcF22 = Me.Columns("F22")
            dcF23AltrAcq = Me.Columns("F23AltrAcq")
            dcF23Art32 = Me.Columns("F23Art32")
            dcF23 = Me.Columns("F23")
            dcF24 = Me.Columns("F24")
            dcF25c1 = Me.Columns("F25c1")
            dcF25c2 = Me.Columns("F25c2")
            dcF26 = Me.Columns("F26")
            dcF26rip = Me.Columns("F26rip")
            dcF27 = Me.Columns("F27")
            dcF28AcqC1 = Me.Columns("F28AcqC1")
            dcF28AcqC2 = Me.Columns("F28AcqC2")
            dcF28ImpC1 = Me.Columns("F28ImpC1")
            dcF28ImpC2 = Me.Columns("F28ImpC2")
            dcF28AcqRsmC1 = Me.Columns("F28AcqRsmC1")
            dcF28AcqRsmC2 = Me.Columns("F28AcqRsmC2")
            dcF29Diff = Me.Columns("F29Diff")
            dcF29c1 = Me.Columns("F29c1")
            dcF29c2 = Me.Columns("F29c2")
            dcF29c3 = Me.Columns("F29c3")
            dcF29c4Man = Me.Columns("F29c4Man")
            dcF29c4 = Me.Columns("F29c4")
            dcCalcSez3_4 = Me.Columns("CalcSez3_4")
            dcBarSez1 = Me.Columns("BarSez1")
            dcBarSez2 = Me.Columns("BarSez2")
            dcBarSez3 = Me.Columns("BarSez3")
            dcCalSez4 = Me.Columns("CalSez4")
            dcBarSez4 = Me.Columns("BarSez4")
            dcCalSez5 = Me.Columns("CalSez5")
            dcBarSez5 = Me.Columns("BarSez5")
            dcCalSez6 = Me.Columns("CalSez6")
            dcBarSez6 = Me.Columns("BarSez6")
            dcCalSez7 = Me.Columns("CalSez7")
            dcBarSez7 = Me.Columns("BarSez7")
            dcCalSez8 = Me.Columns("CalSez8")
            dcBarSez8 = Me.Columns("BarSez8")
            dcCalSez9 = Me.Columns("CalSez9")
            dcBarSez9 = Me.Columns("BarSez9")
            dcCalSez10 = Me.Columns("CalSez10")
            dcBarSez10 = Me.Columns("BarSez10")
            dcF31c1 = Me.Columns("F31c1")
            dcF31c2 = Me.Columns("F31c2")
            dcF32 = Me.Columns("F32")
            dcF33 = Me.Columns("F33")
            dcF34OpEsentiVE = Me.Columns("F34OpEsentiVE")
            dcF34OpEsentiEsc = Me.Columns("F34OpEsentiEsc")
            dcF34c1 = Me.Columns("F34c1")
            dcF34c2 = Me.Columns("F34c2")
            dcF34c3 = Me.Columns("F34c3")
            dcF34c4 = Me.Columns("F34c4")
            dcF34c5 = Me.Columns("F34c5")
            dcF34c6 = Me.Columns("F34c6")
            dcF34c7 = Me.Columns("F34c7")
            dcF34c8 = Me.Columns("F34c8")
            dcF34Calc9 = Me.Columns("F34Calc9")
            dcF34c9Man = Me.Columns("F34c9Man")
            dcF34c9 = Me.Columns("F34c9")
            dcF35 = Me.Columns("F35")
            dcF36 = Me.Columns("F36")
            dcF37 = Me.Columns("F37")
            dcRipDaVE = Me.Columns("RipDaVE")
            dcF38c1 = Me.Columns("F38c1")
            dcF38c2 = Me.Columns("F38c2")
            dcF39c1 = Me.Columns("F39c1")
            dcF39c2 = Me.Columns("F39c2")
            dcF40c1 = Me.Columns("F40c1")
            dcF40c2 = Me.Columns("F40c2")
            dcF41c1 = Me.Columns("F41c1")
            dcF41c2 = Me.Columns("F41c2")
            dcF42c1 = Me.Columns("F42c1")
            dcF42c2 = Me.Columns("F42c2")
            dcF43c1 = Me.Columns("F43c1")
            dcF43c2 = Me.Columns("F43c2")
            dcF44c1 = Me.Columns("F44c1")
            dcF44c2 = Me.Columns("F44c2")
            dcF45c1 = Me.Columns("F45c1")
            dcF45c2 = Me.Columns("F45c2")
            dcF46c1 = Me.Columns("F46c1")
            dcF46c2 = Me.Columns("F46c2")
            dcF47c1 = Me.Columns("F47c1")
            dcF47c2 = Me.Columns("F47c2")
            dcF48c1 = Me.Columns("F48c1")
            dcF48c2 = Me.Columns("F48c2")
            dcF49c1 = Me.Columns("F49c1")
            dcF49c2 = Me.Columns("F49c2")
            dcF51Iva = Me.Columns("F51Iva")
            dcF51 = Me.Columns("F51")
            dcF52c1 = Me.Columns("F52c1")
            dcF52c2 = Me.Columns("F52c2")
            dcF53 = Me.Columns("F53")
            dcF54 = Me.Columns("F54")
            dcF55 = Me.Columns("F55")
            dcF60OpOcc = Me.Columns("F60OpOcc")
            dcF60 = Me.Columns("F60")
            dcF61 = Me.Columns("F61")
            dcF62c1 = Me.Columns("F62c1")
            dcF62c2 = Me.Columns("F62c2")
            dcF70 = Me.Columns("F70")
            dcF71 = Me.Columns("F71")
            dcSys_NumArc = Me.Columns("Sys_NumArc")
            dcSys_Identity = Me.Columns("Sys_Identity")
            dcSys_NumDic = Me.Columns("Sys_NumDic")

        End Sub

    End Class

End Class
