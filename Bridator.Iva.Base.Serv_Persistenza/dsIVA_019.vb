' Defines a typed ADO.NET DataSet with one table named IVA_019, whose nested table class keeps one
' cached DataColumn field per column and carries fixed database metadata. A new instance builds
' its table through InitClass. A deserialized instance rebuilds the table from an XML schema
' string, merges that schema in, then calls InitVars to bind the cached references. Clone repeats
' the InitVars step for the copy. Order matters: the typed table must be in Tables before schema
' or data reach it, and InitVars must run only after the columns exist, or the cached column
' fields stay Nothing.
Option Strict Off
Option Explicit On

<Serializable(), _
 System.Diagnostics.DebuggerStepThrough()> _
Public Partial Class dsIVA_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    ''' <summary>
    ''' Cached typed reference to the IVA_019 table, exposed through the _IVA_019 property.
    ''' InitClass or InitVars sets it, and it stays Nothing if a deserialized schema carried no
    ''' IVA_019 table.
    ''' </summary>
    Private dtIVA_019 As _IVA_019DataTable

    ''' <summary>
    ''' Default construction path: the base constructor runs first, then InitClass creates and
    ''' registers the typed table, so a fresh instance has its IVA_019 table in place before any
    ''' caller touches it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Call InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. It has no explicit MyBase.New, so the base parameterless
    ''' constructor runs implicitly. When a schema is present it rebuilds schema and data from the
    ''' SerializationInfo instead of calling InitClass.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' GetValue throws a SerializationException if the info holds no "XmlSchema" entry at all;
        ' the Nothing check below only covers an entry that was stored as Nothing.
        Dim xsdschema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)

        ' With a schema string the table is rebuilt from it; without one the instance falls back
        ' to the same setup as a new instance.
        If Not xsdschema Is Nothing Then


            ' Scratch DataSet used only to parse the schema; its settings and table definitions
            ' are copied into this instance and it is then dropped.
            Dim ds As New DataSet

            ' Wrapping the text in a StringReader and an XmlTextReader lets ReadXmlSchema parse
            ' the schema held in memory rather than a file.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(xsdschema)))

            ' The typed table is added before Merge so that Merge finds an existing table named
            ' IVA_019 and fills it, instead of adding a plain DataTable under that name. The table
            ' constructor copies only the name, so at this point the table has no columns. If the
            ' schema lacks IVA_019, nothing is added and the _IVA_019 property will later return
            ' Nothing.
            If Not ds.Tables("IVA_019") Is Nothing Then Tables.Add(New _IVA_019DataTable(ds.Tables("IVA_019")))

            ' Name and constraint setting are taken from the serialized schema, not the values
            ' InitClass would use, so a round trip keeps whatever the sending instance had.
            Me.DataSetName = ds.DataSetName
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add makes Merge create each column and constraint of the parsed
            ' schema inside the existing typed table, and any other table in the schema is added
            ' as a plain DataTable. Passing False for preserveChanges lets incoming values win on
            ' conflict, though the scratch set here carries schema only.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)

            ' Runs only after Merge, because InitVars looks columns up by name and would leave
            ' every cached column field Nothing if called before the columns exist.
            Call InitVars()

        Else
            ' No schema string was stored, so the instance is built exactly as the default
            ' constructor builds it.
            Call InitClass()
        End If

        ' Row data is read last, through the base class's GetSerializationData, once the tables
        ' and columns that will receive it are already in place.
        Call MyBase.GetSerializationData(info, context)

    End Sub

    ''' <summary>
    ''' Re-binds the cached table reference and, through the table's own InitVars, its column
    ''' fields. It is called after deserialization and by Clone, both paths where tables exist but
    ''' the cached fields do not yet point at them.
    ''' </summary>
    Friend Sub InitVars()


        ' Lookup by name: a missing table yields Nothing, which CType passes through. A table
        ' named IVA_019 that is not of the typed class would make CType throw
        ' InvalidCastException.
        dtIVA_019 = CType(Tables("IVA_019"), _IVA_019DataTable)
        ' The guard keeps a schema without this table from failing here; the dataset then simply
        ' has no typed table.
        If Not dtIVA_019 Is Nothing Then dtIVA_019.InitVars()

    End Sub

    ''' <summary>
    ''' Sets up a brand-new instance with a fixed name, constraints switched on, and one typed table
    ''' built through its parameterless constructor.
    ''' </summary>
    Private Sub InitClass()

        DataSetName = "dsIVA_019"
        ' With EnforceConstraints True, rows that break a unique or foreign-key constraint raise a
        ' ConstraintException when added or changed, rather than being accepted.
        EnforceConstraints = True

        ' The parameterless table constructor also runs the table's InitClass and sets the
        ' database metadata, so the table is complete before it is added.
        dtIVA_019 = New _IVA_019DataTable
        Tables.Add(dtIVA_019)

    End Sub

    ''' <summary>
    ''' Returning False keeps the designer serializer from persisting the Tables collection, since
    ''' InitClass recreates the table in code.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Same reasoning for Relations: this class adds no relations, so there is nothing to persist.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
    ''' does. For example, GetType(_IVA_019DataTable) returns the IVA_019 table.
    ''' GetType(DataTableBase) returns Nothing even though the table derives from it, because no
    ''' base-type matching is done.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As Bridator.Framework.Base.Serv_DefBase.DataTableBase

        Dim tabella As Data.DataTable

        ' Walks Tables in collection order, so if two tables shared a type the earlier one would
        ' be returned.
        For Each tabella In Tables

            ' Equals here resolves to the shared Object.Equals, which returns False rather than
            ' throwing when objtype is Nothing, so a Nothing argument makes the method return
            ' Nothing.
            If Equals(tabella.GetType, objtype) Then
                ' Option Strict Off lets this DataTable be returned as DataTableBase. The
                ' conversion happens at run time and throws InvalidCastException only if the
                ' matched type does not derive from DataTableBase.
                Return tabella
            End If

        Next

        ' Reached when no table matches, including when Tables is empty.
        Return Nothing

    End Function

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Partial Class _IVA_019DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Nested typed table. Each dc field caches one DataColumn so the table's members can reach
        ''' a column without a name lookup. The fields are filled only by InitVars and stay Nothing
        ''' for any column the table does not contain.
        ''' </summary>
        Private dcFLAG As System.Data.DataColumn
        Private dcDatVar As System.Data.DataColumn
        Private dcOraVar As System.Data.DataColumn
        Private dcFlagEdit As System.Data.DataColumn
        Private dcChiavePadre As System.Data.DataColumn
        Private dcChiaveCustom As System.Data.DataColumn
        Private dcForzaDati As System.Data.DataColumn
        Private dcCalcL As System.Data.DataColumn
        Private dcL1 As System.Data.DataColumn
        Private dcL2 As System.Data.DataColumn
        Private dcL3 As System.Data.DataColumn
        Private dcL4 As System.Data.DataColumn
        Private dcL8 As System.Data.DataColumn
        Private dcL8_DiCuiCred As System.Data.DataColumn
        Private dcL8_DaIvaAnnoPrec As System.Data.DataColumn
        Private dcL8_DiCuiEcc As System.Data.DataColumn
        Private dcL9daVH As System.Data.DataColumn
        Private dcL9Altro As System.Data.DataColumn
        Private dcL9 As System.Data.DataColumn
        Private dcCalcL10 As System.Data.DataColumn
        Private dcL10 As System.Data.DataColumn
        Private dcCalcL11 As System.Data.DataColumn
        Private dcL11c1 As System.Data.DataColumn
        Private dcL11c2 As System.Data.DataColumn
        Private dcL20 As System.Data.DataColumn
        Private dcL21 As System.Data.DataColumn
        Private dcL22 As System.Data.DataColumn
        Private dcL23 As System.Data.DataColumn
        Private dcL24 As System.Data.DataColumn
        Private dcL25 As System.Data.DataColumn
        Private dcL26 As System.Data.DataColumn
        Private dcL27 As System.Data.DataColumn
        Private dcL28 As System.Data.DataColumn
        Private dcL29 As System.Data.DataColumn
        Private dcFlagL30Dovuta As System.Data.DataColumn
        Private dcL30Dovuta As System.Data.DataColumn
        Private dcL30Versata As System.Data.DataColumn
        Private dcL30RicComunica As System.Data.DataColumn
        Private dcL30 As System.Data.DataColumn
        Private dcL31 As System.Data.DataColumn
        Private dcTotDeb As System.Data.DataColumn
        Private dcTotCre As System.Data.DataColumn
        Private dcTotIvaCre As System.Data.DataColumn
        Private dcL32 As System.Data.DataColumn
        Private dcL33 As System.Data.DataColumn
        Private dcL34 As System.Data.DataColumn
        Private dcL35 As System.Data.DataColumn
        Private dcL36 As System.Data.DataColumn
        Private dcCalcL36 As System.Data.DataColumn
        Private dcL37 As System.Data.DataColumn
        Private dcL38 As System.Data.DataColumn
        Private dcL39 As System.Data.DataColumn
        Private dcL40 As System.Data.DataColumn
        Private dcL41c1 As System.Data.DataColumn
        Private dcL41c2 As System.Data.DataColumn
        Private dcX1Iva As System.Data.DataColumn
        Private dcX2DiCui As System.Data.DataColumn
        Private dcX2 As System.Data.DataColumn
        Private dcCalcX3 As System.Data.DataColumn
        Private dcX3ImpVers As System.Data.DataColumn
        Private dcX3EccVers As System.Data.DataColumn
        Private dcX4 As System.Data.DataColumn
        Private dcX4DiCui As System.Data.DataColumn
        Private dcX4Causale As System.Data.DataColumn
        Private dcX4ContrAmm As System.Data.DataColumn
        Private dcX4ImpostaOpDicui As System.Data.DataColumn
        Private dcX4ImpArt17ter_daCont As System.Data.DataColumn
        Private dcX4EsoneroGara As System.Data.DataColumn
        Private dcX4AttSoc As System.Data.DataColumn
        Private dcX4Interpello As System.Data.DataColumn
        Private dcX4Firma As System.Data.DataColumn
        Private dcX4a As System.Data.DataColumn
        Private dcX4b As System.Data.DataColumn
        Private dcX4c As System.Data.DataColumn
        Private dcX5 As System.Data.DataColumn
        Private dcCreF24 As System.Data.DataColumn
        Private dcNoCreIva As System.Data.DataColumn
        Private dcFlagCreVY As System.Data.DataColumn
        Private dcCreVY As System.Data.DataColumn
        Private dcX6CodFis As System.Data.DataColumn
        Private dcX6 As System.Data.DataColumn
        Private dcX7 As System.Data.DataColumn
        Private dcX8 As System.Data.DataColumn
        Private dcIndAffEcoAnnoPrec As System.Data.DataColumn
        Private dcVersamento As System.Data.DataColumn
        Private dcModVersamento As System.Data.DataColumn
        Private dcDataVerDatInt As System.Data.DataColumn
        Private dcDataPresDichInt As System.Data.DataColumn
        Private dcDataVerDat As System.Data.DataColumn
        Private dcDatPresenta As System.Data.DataColumn
        Private dcF31_Studi_Int As System.Data.DataColumn
        Private dcF32_Studi_Int As System.Data.DataColumn
        Private dcF33_Studi_Int As System.Data.DataColumn
        Private dcF35A_Studi_Int As System.Data.DataColumn
        Private dcF35B_Studi_Int As System.Data.DataColumn
        Private dcE24c1_Int As System.Data.DataColumn
        Private dcE26_Int As System.Data.DataColumn
        Private dcE30_Int As System.Data.DataColumn
        Private dcE31_Int As System.Data.DataColumn
        Private dcE34_Int As System.Data.DataColumn
        Private dcE35_Int As System.Data.DataColumn
        Private dcE38_Int As System.Data.DataColumn
        Private dcE38_1_Int As System.Data.DataColumn
        Private dcE40_Int As System.Data.DataColumn
        Private dcF25_Int As System.Data.DataColumn
        Private dcF27c1_Int As System.Data.DataColumn
        Private dcF55_Int As System.Data.DataColumn
        Private dcF_TotImp_Int As System.Data.DataColumn
        Private dcL1_Int As System.Data.DataColumn
        Private dcL2_Int As System.Data.DataColumn
        Private dcL3_Int As System.Data.DataColumn
        Private dcL4_Int As System.Data.DataColumn
        Private dcL3DebDaInt As System.Data.DataColumn
        Private dcL4CreDaInt As System.Data.DataColumn
        Private dcG1_10_Int As System.Data.DataColumn
        Private dcDicOrig As System.Data.DataColumn
        Private dcX1Iva_Orig As System.Data.DataColumn
        Private dcX2_Orig As System.Data.DataColumn
        Private dcCalc_SezInt As System.Data.DataColumn
        Private dcX1Iva_Int As System.Data.DataColumn
        Private dcDatPresenta_Int As System.Data.DataColumn
        Private dcDataVer As System.Data.DataColumn
        Private dcNumVer As System.Data.DataColumn
        Private dcRiporto1 As System.Data.DataColumn
        Private dcTotAcq As System.Data.DataColumn
        Private dcTotAcqImp As System.Data.DataColumn
        Private dcFlagAcqBeniAmm As System.Data.DataColumn
        Private dcAcqBeniAmm As System.Data.DataColumn
        Private dcAcqBeniAmmImp As System.Data.DataColumn
        Private dcTotAcqNetti As System.Data.DataColumn
        Private dcTotAcqNettiImp As System.Data.DataColumn
        Private dcTotOpAttive As System.Data.DataColumn
        Private dcTotOpAttiveImp As System.Data.DataColumn
        Private dcCesBeniAmm As System.Data.DataColumn
        Private dcCesBeniAmmImp As System.Data.DataColumn
        Private dcOpEffNormaArt17 As System.Data.DataColumn
        Private dcTotOpAttNette As System.Data.DataColumn
        Private dcTotOpAttNetteImp As System.Data.DataColumn
        Private dcAliMediaAcq As System.Data.DataColumn
        Private dcAliMediaOpEff As System.Data.DataColumn
        Private dcAliMediaMagg As System.Data.DataColumn
        Private dcRiporto2 As System.Data.DataColumn
        Private dcAmmOpNoImpon As System.Data.DataColumn
        Private dcAmmOpEff As System.Data.DataColumn
        Private dcPercentuale As System.Data.DataColumn
        Private dcImpBeniAmmAnnua As System.Data.DataColumn
        Private dcImpBeniAmmPrec As System.Data.DataColumn
        Private dcImpBeniStudi As System.Data.DataColumn
        Private dcOpNoSoggEstero As System.Data.DataColumn
        Private dcRiporto3 As System.Data.DataColumn
        Private dcIvaOpNoImp As System.Data.DataColumn
        Private dcIvaOpNoImpPrec As System.Data.DataColumn
        Private dcR3 As System.Data.DataColumn
        Private dcR4 As System.Data.DataColumn
        Private dcEccDetrAnnua As System.Data.DataColumn
        Private dcR5_c1 As System.Data.DataColumn
        Private dcR5_c2 As System.Data.DataColumn
        Private dcR5_c3 As System.Data.DataColumn
        Private dcNoCreIvaContF24 As System.Data.DataColumn
        Private dcCalcL12 As System.Data.DataColumn
        Private dcL12c1 As System.Data.DataColumn
        Private dcL12c2 As System.Data.DataColumn
        Private dcL8_DaSocIvaGruppo As System.Data.DataColumn
        Private dcL30IvaPerCartPag As System.Data.DataColumn
        Private dcVariazioneVers As System.Data.DataColumn
        Private dcDatCessazione As System.Data.DataColumn
        Private dcContrPeriodiDiv As System.Data.DataColumn
        Private dcIvaGruppo As System.Data.DataColumn
        Private dcCreditoDicembre As System.Data.DataColumn
        Private dcDebitoOttobre As System.Data.DataColumn
        Private dcDebitoNovembre As System.Data.DataColumn
        Private dcDebitoDicembre As System.Data.DataColumn
        Private dcTotaleMensili As System.Data.DataColumn
        Private dcIvaDebito As System.Data.DataColumn
        Private dcAccontoIvaDovuto As System.Data.DataColumn
        Private dcLiqPeriodiche As System.Data.DataColumn
        Private dcImpAcconto_Flag As System.Data.DataColumn
        Private dcImpAcconto As System.Data.DataColumn
        Private dcSpecialiCreditiRes As System.Data.DataColumn
        Private dcTotaleAcconto As System.Data.DataColumn
        Private dcSpecialiCreditiUti As System.Data.DataColumn
        Private dcTotaleAccontoDaVers As System.Data.DataColumn
        Private dcX4ImpostaDiCui_Flag As System.Data.DataColumn
        Private dcMediaIndiciISA As System.Data.DataColumn
        Private dcFlagCesBeniAmm As System.Data.DataColumn
        Private dcDatAccoglimentoDich As System.Data.DataColumn
        Private dcDataVerDatInt_Flag As System.Data.DataColumn
        Private dcDataVerDat_Flag As System.Data.DataColumn
        Private dcF24_Studi_Int As System.Data.DataColumn
        Private dcF25_Studi_c1_Int As System.Data.DataColumn
        Private dcF25_Studi_c2_Int As System.Data.DataColumn
        Private dcF25_Studi_c3_Int As System.Data.DataColumn
        Private dcF26_Studi_Int As System.Data.DataColumn
        Private dcF27_Studi_Int As System.Data.DataColumn
        Private dcSys_NumArc As System.Data.DataColumn
        Private dcSys_Identity As System.Data.DataColumn
        Private dcSys_NumDic As System.Data.DataColumn

        ''' <summary>
        ''' Constructor used by the dataset's InitClass. It names the table IVA_019, runs InitClass,
        ''' then stamps the database metadata.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_019")

            ' InitClass runs before the metadata assignments, so those values are written onto an
            ' already initialised table.
            Call InitClass()

            ' The same five metadata values are assigned in the other constructor. Both copies
            ' must be kept identical, or tables rebuilt by deserialization would carry different
            ' settings from new ones.
            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"

        End Sub

        ''' <summary>
        ''' Constructor used during deserialization. It takes only the source table's name, copying
        ''' no columns, rows or constraints, and skips InitClass, because the dataset's Merge
        ''' supplies the columns afterwards.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            ' The table argument must not be Nothing: reading TableName would throw
            ' NullReferenceException before the base constructor runs.
            MyBase.New(table.TableName)


            NomeDatabase = "BNSTUDIO-2025"
            YearForDbUnico = "2025"
            Schema = ""
            OrdineAggiornamento = 0
            ProgramNs = "Iva"

        End Sub


        ''' <summary>
        ''' Binds every cached column field by name. It must run after the columns exist, which is
        ''' why the dataset calls it only after Merge or Clone.
        ''' </summary>
        Friend Sub InitVars()


            ' Columns(name) returns Nothing for an absent column instead of throwing, so a schema
            ' missing any of these names leaves that field Nothing with no error raised here.
            dcFLAG = Columns("FLAG")
            dcDatVar = Columns("DatVar")
            dcOraVar = Columns("OraVar")
            dcFlagEdit = Columns("FlagEdit")
            dcChiavePadre = Columns("ChiavePadre")
            dcChiaveCustom = Columns("ChiaveCustom")
            dcForzaDati = Columns("ForzaDati")
            dcCalcL = Columns("CalcL")
            dcL1 = Columns("L1")
            dcL2 = Columns("L2")
            dcL3 = Columns("L3")
            dcL4 = Columns("L4")
            dcL8 = Columns("L8")
            dcL8_DiCuiCred = Columns("L8_DiCuiCred")
            dcL8_DaIvaAnnoPrec = Columns("L8_DaIvaAnnoPrec")
            dcL8_DiCuiEcc = Columns("L8_DiCuiEcc")
            dcL9daVH = Columns("L9daVH")
            dcL9Altro = Columns("L9Altro")
            dcL9 = Columns("L9")
            dcCalcL10 = Columns("CalcL10")
            dcL10 = Columns("L10")
            dcCalcL11 = Columns("CalcL11")
            dcL11c1 = Columns("L11c1")
            dcL11c2 = Columns("L11c2")
            dcL20 = Columns("L20")
            dcL21 = Columns("L21")
            dcL22 = Columns("L22")
            dcL23 = Columns("L23")
            dcL24 = Columns("L24")
            dcL25 = Columns("L25")
            dcL26 = Columns("L26")
            dcL27 = Columns("L27")
            dcL28 = Columns("L28")
            dcL29 = Columns("L29")
            dcFlagL30Dovuta = Columns("FlagL30Dovuta")
            dcL30Dovuta = Columns("L30Dovuta")
            dcL30Versata = Columns("L30Versata")
            dcL30RicComunica = Columns("L30RicComunica")
            dcL30 = Columns("L30")
            dcL31 = Columns("L31")
            dcTotDeb = Columns("TotDeb")
            dcTotCre = Columns("TotCre")
            dcTotIvaCre = Columns("TotIvaCre")
            dcL32 = Columns("L32")
            dcL33 = Columns("L33")
            dcL34 = Columns("L34")
            dcL35 = Columns("L35")
            dcL36 = Columns("L36")
            dcCalcL36 = Columns("CalcL36")
            dcL37 = Columns("L37")
            dcL38 = Columns("L38")
            dcL39 = Columns("L39")
            dcL40 = Columns("L40")
            dcL41c1 = Columns("L41c1")
            dcL41c2 = Columns("L41c2")
            dcX1Iva = Columns("X1Iva")
            dcX2DiCui = Columns("X2DiCui")
            dcX2 = Columns("X2")
            dcCalcX3 = Columns("CalcX3")
            dcX3ImpVers = Columns("X3ImpVers")
            dcX3EccVers = Columns("X3EccVers")
            dcX4 = Columns("X4")
            dcX4DiCui = Columns("X4DiCui")
            dcX4Causale = Columns("X4Causale")
            dcX4ContrAmm = Columns("X4ContrAmm")
            dcX4ImpostaOpDicui = Columns("X4ImpostaOpDicui")
            dcX4ImpArt17ter_daCont = Columns("X4ImpArt17ter_daCont")
            dcX4EsoneroGara = Columns("X4EsoneroGara")
            dcX4AttSoc = Columns("X4AttSoc")
            dcX4Interpello = Columns("X4Interpello")
            dcX4Firma = Columns("X4Firma")
            dcX4a = Columns("X4a")
            dcX4b = Columns("X4b")
            dcX4c = Columns("X4c")
            dcX5 = Columns("X5")
            dcCreF24 = Columns("CreF24")
            dcNoCreIva = Columns("NoCreIva")
            dcFlagCreVY = Columns("FlagCreVY")
            dcCreVY = Columns("CreVY")
            dcX6CodFis = Columns("X6CodFis")
            dcX6 = Columns("X6")
            dcX7 = Columns("X7")
            dcX8 = Columns("X8")
            dcIndAffEcoAnnoPrec = Columns("IndAffEcoAnnoPrec")
            dcVersamento = Columns("Versamento")
            dcModVersamento = Columns("ModVersamento")
            dcDataVerDatInt = Columns("DataVerDatInt")
            dcDataPresDichInt = Columns("DataPresDichInt")
            dcDataVerDat = Columns("DataVerDat")
            dcDatPresenta = Columns("DatPresenta")
            dcF31_Studi_Int = Columns("F31_Studi_Int")
            dcF32_Studi_Int = Columns("F32_Studi_Int")
            dcF33_Studi_Int = Columns("F33_Studi_Int")
            dcF35A_Studi_Int = Columns("F35A_Studi_Int")
            dcF35B_Studi_Int = Columns("F35B_Studi_Int")
            dcE24c1_Int = Columns("E24c1_Int")
            dcE26_Int = Columns("E26_Int")
            dcE30_Int = Columns("E30_Int")
            dcE31_Int = Columns("E31_Int")
            dcE34_Int = Columns("E34_Int")
            dcE35_Int = Columns("E35_Int")
            dcE38_Int = Columns("E38_Int")
            dcE38_1_Int = Columns("E38_1_Int")
            dcE40_Int = Columns("E40_Int")
            dcF25_Int = Columns("F25_Int")
            dcF27c1_Int = Columns("F27c1_Int")
            dcF55_Int = Columns("F55_Int")
            dcF_TotImp_Int = Columns("F_TotImp_Int")
            dcL1_Int = Columns("L1_Int")
            dcL2_Int = Columns("L2_Int")
            dcL3_Int = Columns("L3_Int")
            dcL4_Int = Columns("L4_Int")
            dcL3DebDaInt = Columns("L3DebDaInt")
            dcL4CreDaInt = Columns("L4CreDaInt")
            dcG1_10_Int = Columns("G1_10_Int")
            dcDicOrig = Columns("DicOrig")
            dcX1Iva_Orig = Columns("X1Iva_Orig")
            dcX2_Orig = Columns("X2_Orig")
            dcCalc_SezInt = Columns("Calc_SezInt")
            dcX1Iva_Int = Columns("X1Iva_Int")
            dcDatPresenta_Int = Columns("DatPresenta_Int")
            dcDataVer = Columns("DataVer")
            dcNumVer = Columns("NumVer")
            dcRiporto1 = Columns("Riporto1")
            dcTotAcq = Columns("TotAcq")
            dcTotAcqImp = Columns("TotAcqImp")
            dcFlagAcqBeniAmm = Columns("FlagAcqBeniAmm")
            dcAcqBeniAmm = Columns("AcqBeniAmm")
            dcAcqBeniAmmImp = Columns("AcqBeniAmmImp")
            dcTotAcqNetti = Columns("TotAcqNetti")
            dcTotAcqNettiImp = Columns("TotAcqNettiImp")
            dcTotOpAttive = Columns("TotOpAttive")
            dcTotOpAttiveImp = Columns("TotOpAttiveImp")
            dcCesBeniAmm = Columns("CesBeniAmm")
            dcCesBeniAmmImp = Columns("CesBeniAmmImp")
            dcOpEffNormaArt17 = Columns("OpEffNormaArt17")
            dcTotOpAttNette = Columns("TotOpAttNette")
            dcTotOpAttNetteImp = Columns("TotOpAttNetteImp")
            dcAliMediaAcq = Columns("AliMediaAcq")
            dcAliMediaOpEff = Columns("AliMediaOpEff")
            dcAliMediaMagg = Columns("AliMediaMagg")
            dcRiporto2 = Columns("Riporto2")
            dcAmmOpNoImpon = Columns("AmmOpNoImpon")
            dcAmmOpEff = Columns("AmmOpEff")
            dcPercentuale = Columns("Percentuale")
            dcImpBeniAmmAnnua = Columns("ImpBeniAmmAnnua")
            dcImpBeniAmmPrec = Columns("ImpBeniAmmPrec")
            dcImpBeniStudi = Columns("ImpBeniStudi")
            dcOpNoSoggEstero = Columns("OpNoSoggEstero")
            dcRiporto3 = Columns("Riporto3")
            dcIvaOpNoImp = Columns("IvaOpNoImp")
            dcIvaOpNoImpPrec = Columns("IvaOpNoImpPrec")
            dcR3 = Columns("R3")
            dcR4 = Columns("R4")
            dcEccDetrAnnua = Columns("EccDetrAnnua")
            dcR5_c1 = Columns("R5_c1")
            dcR5_c2 = Columns("R5_c2")
            dcR5_c3 = Columns("R5_c3")
            dcNoCreIvaContF24 = Columns("NoCreIvaContF24")
            dcCalcL12 = Columns("CalcL12")
            dcL12c1 = Columns("L12c1")
            dcL12c2 = Columns("L12c2")
            dcL8_DaSocIvaGruppo = Columns("L8_DaSocIvaGruppo")
            dcL30IvaPerCartPag = Columns("L30IvaPerCartPag")
            dcVariazioneVers = Columns("VariazioneVers")
            dcDatCessazione = Columns("DatCessazione")
            dcContrPeriodiDiv = Columns("ContrPeriodiDiv")
            dcIvaGruppo = Columns("IvaGruppo")
            dcCreditoDicembre = Columns("CreditoDicembre")
            dcDebitoOttobre = Columns("DebitoOttobre")
            dcDebitoNovembre = Columns("DebitoNovembre")
            dcDebitoDicembre = Columns("DebitoDicembre")
            dcTotaleMensili = Columns("TotaleMensili")
            dcIvaDebito = Columns("IvaDebito")
            dcAccontoIvaDovuto = Columns("AccontoIvaDovuto")
            dcLiqPeriodiche = Columns("LiqPeriodiche")
            dcImpAcconto_Flag = Columns("ImpAcconto_Flag")
            dcImpAcconto = Columns("ImpAcconto")
            dcSpecialiCreditiRes = Columns("SpecialiCreditiRes")
            dcTotaleAcconto = Columns("TotaleAcconto")
            dcSpecialiCreditiUti = Columns("SpecialiCreditiUti")
            dcTotaleAccontoDaVers = Columns("TotaleAccontoDaVers")
            dcX4ImpostaDiCui_Flag = Columns("X4ImpostaDiCui_Flag")
            dcMediaIndiciISA = Columns("MediaIndiciISA")
            dcFlagCesBeniAmm = Columns("FlagCesBeniAmm")
            dcDatAccoglimentoDich = Columns("DatAccoglimentoDich")
            dcDataVerDatInt_Flag = Columns("DataVerDatInt_Flag")
            dcDataVerDat_Flag = Columns("DataVerDat_Flag")
            dcF24_Studi_Int = Columns("F24_Studi_Int")
            dcF25_Studi_c1_Int = Columns("F25_Studi_c1_Int")
            dcF25_Studi_c2_Int = Columns("F25_Studi_c2_Int")
            dcF25_Studi_c3_Int = Columns("F25_Studi_c3_Int")
            dcF26_Studi_Int = Columns("F26_Studi_Int")
            dcF27_Studi_Int = Columns("F27_Studi_Int")
            ' Adding a column to this table takes both a field above and a matching line in this
            ' list; a field without its line here stays Nothing.
            dcSys_NumArc = Columns("Sys_NumArc")
            dcSys_Identity = Columns("Sys_Identity")
            dcSys_NumDic = Columns("Sys_NumDic")

        End Sub

    End Class

    ''' <summary>
    ''' Typed accessor that returns the cached field, so it reflects the table only after InitClass
    ''' or InitVars has run. It is Nothing when a deserialized schema lacked IVA_019.
    ''' </summary>
    Public ReadOnly Property _IVA_019() As _IVA_019DataTable
        Get
            Return dtIVA_019
        End Get
    End Property


    ''' <summary>
    ''' Overridden because the base Clone knows nothing of the cached typed fields, which would
    ''' otherwise stay unset on the copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        ' The CType relies on the base Clone producing an instance of this same class; the copy
        ' holds the schema but no rows.
        Dim cln As dsIVA_019 = CType(MyBase.Clone, dsIVA_019)
        'colleziona i riferimenti alle tabelle
        cln.InitVars()
        ' The clone is returned only after InitVars, so callers never receive one whose _IVA_019
        ' property has not been refreshed.
        Return cln
    End Function


End Class
