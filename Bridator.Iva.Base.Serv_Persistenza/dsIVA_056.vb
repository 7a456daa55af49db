' Holds a single typed DataTable named IVA_056 inside a serializable DataSetBase and caches
' references to it and to each of its columns. A new instance builds the table through InitClass.
' A deserialized instance instead rebuilds the schema from the serialized "XmlSchema" string,
' merges it in, and then calls InitVars so the cached fields point at the merged objects. InitVars
' on the DataSet cascades to the table's InitVars, which binds every column field by name. It must
' therefore run after the columns exist, and again whenever the set's tables are recreated, as
' Clone does. GetTabellaByType looks up tables by exact runtime type.
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Diagnostics.DebuggerStepThrough()>  _
Partial Public Class dsIVA_056
    Inherits DataSetBase
    
    ''' <summary>
    ''' Cached typed reference to the IVA_056 table. InitClass or InitVars sets it, and the _IVA_056
    ''' property returns it; it stays Nothing if a deserialized schema had no IVA_056 table.
    ''' </summary>
    Private dtIVA_056 As _IVA_056DataTable
    
    ''' <summary>
    ''' The default path: the base constructor runs first, then InitClass creates and registers the
    ''' typed table, so the set is ready to use with no further call.
    ''' </summary>
    Public Sub New()
        MyBase.New
        InitClass
    End Sub
    
    ''' <summary>
    ''' The deserialization path. It has to choose between rebuilding from the serialized schema and
    ''' falling back to InitClass, and it must never do both, or a second IVA_056 table would be
    ''' added.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New
        ' The schema travels as an XML string under the "XmlSchema" key; a null value sends
        ' control to the InitClass branch below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet
            ' The schema is parsed into a throwaway DataSet first, so its table names and settings
            ' can be inspected before anything is added to this instance.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' DataTableCollection returns Nothing for an unknown name, so a schema without IVA_056
            ' leaves this set with no typed table here and with dtIVA_056 Nothing after InitVars.
            If (Not (ds.Tables("IVA_056")) Is Nothing) Then
                ' The table constructor used here copies only the table name, so at this point the
                ' typed table has no columns; the Merge below supplies them.
                Me.Tables.Add(New _IVA_056DataTable(ds.Tables("IVA_056")))
            End If
            Me.DataSetName = ds.DataSetName
            ' Constraint enforcement is taken from the serialized schema rather than forced to
            ' true as InitClass does.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false, and MissingSchemaAction.Add copies into this set any
            ' columns and tables it lacks. This fills the empty typed table from step 26 and also
            ' brings over any other tables in the schema as plain DataTables.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge, because binding the column fields earlier would find no
            ' columns and leave every field Nothing.
            Me.InitVars
        Else
            Me.InitClass
        End If
        ' DataSet's own routine then reads the serialized row data into the tables that were just
        ' prepared.
        Me.GetSerializationData(info, context)
    End Sub
    
    ''' <summary>
    ''' Re-binds the cached table field by name, then lets the table bind its own column fields.
    ''' Deserialization and Clone both call this after they change the tables.
    ''' </summary>
    Friend Sub InitVars()
        ' CType of Nothing yields Nothing, so a missing table is tolerated. A table named IVA_056
        ' that is not the typed class makes this cast throw InvalidCastException.
        Me.dtIVA_056 = CType(Me.Tables("IVA_056"),_IVA_056DataTable)
        If (Not (Me.dtIVA_056) Is Nothing) Then
            Me.dtIVA_056.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Builds the default shape: sets the set name, turns constraints on, and creates and registers
    ''' the one typed table. Both constructors call it at most once per instance.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "dsIVA_056"
        Me.EnforceConstraints = true
        ' The parameterless table constructor names the table "IVA_056", which is the name
        ' InitVars later uses to find it again.
        Me.dtIVA_056 = New _IVA_056DataTable
        Me.Tables.Add(Me.dtIVA_056)
    End Sub
    
    ''' <summary>
    ''' Returns false, so the Tables collection is not persisted as a separate property; the typed
    ''' constructors rebuild it themselves.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns false, for the same reason as ShouldSerializeTables; no relations are defined in
    ''' this class.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns the first table whose runtime type equals objtype exactly, or Nothing when none
    ''' matches. Subclasses do not count as a match. For example, GetType(_IVA_056DataTable) returns
    ''' the IVA_056 table, while GetType(DataTable) matches none of the typed tables.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim f As DataTable
        For Each f In Me.Tables
            ' Object.Equals on the two Type objects is an exact identity test, so the result
            ' follows the declared type of each table and not its name.
            If (Object.Equals(f.GetType, objtype)) Then
                ' The cast throws InvalidCastException only when objtype names a table type that
                ' does not derive from DataTableBase, such as a plain DataTable that Merge added.
                Return CType(f,DataTableBase)
            End If
        Next
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Returns the cached field, not a fresh lookup, so its value is only as current as the last
    ''' InitClass or InitVars call.
    ''' </summary>
    Public ReadOnly Property _IVA_056() As _IVA_056DataTable
        Get
            Return Me.dtIVA_056
        End Get
    End Property
    
    ''' <summary>
    ''' The cast assumes the base Clone builds an instance of this same class. InitVars is then
    ''' called so the copy's cached fields refer to the copy's own table and columns.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_056 = CType(MyBase.Clone,dsIVA_056)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class _IVA_056DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each dc field caches the DataColumn of the same name. Only InitVars assigns them, and a
        ''' field stays Nothing until then, or whenever the table lacks that column.
        ''' </summary>
        Private dcFLAG As DataColumn
        
        Private dcDatVar As DataColumn
        
        Private dcOraVar As DataColumn
        
        Private dcFlagEdit As DataColumn
        
        Private dcChiavePadre As DataColumn
        
        Private dcKeyRagSoc As DataColumn
        
        Private dcCodCaf74 As DataColumn
        
        Private dcPrgForn74 As DataColumn
        
        Private dcScaForn74 As DataColumn
        
        Private dcDatConsegna74 As DataColumn
        
        Private dcCodAnag_C As DataColumn
        
        Private dcImpTel74 As DataColumn
        
        Private dcProtTel74 As DataColumn
        
        Private dcProgrTel74 As DataColumn
        
        Private dcDicErr As DataColumn
        
        Private dcPronSta As DataColumn
        
        Private dcMailInviataArt74 As DataColumn
        
        Private dcAnno As DataColumn
        
        Private dcUffIva As DataColumn
        
        Private dcCorrettiva As DataColumn
        
        Private dcCodFis As DataColumn
        
        Private dcCodCar As DataColumn
        
        Private dcDatNomina As DataColumn
        
        Private dcCognome As DataColumn
        
        Private dcNome As DataColumn
        
        Private dcSesso As DataColumn
        
        Private dcDatNas As DataColumn
        
        Private dcCodComNas As DataColumn
        
        Private dcComNas As DataColumn
        
        Private dcProNas As DataColumn
        
        Private dcCodAna As DataColumn
        
        Private dcDatVarCar As DataColumn
        
        Private dcOraVarCar As DataColumn
        
        Private dcDatVarAna As DataColumn
        
        Private dcOraVarAna As DataColumn
        
        Private dcCodComFis As DataColumn
        
        Private dcComFis As DataColumn
        
        Private dcProFis As DataColumn
        
        Private dcCapFis As DataColumn
        
        Private dcIndFis As DataColumn
        
        Private dcEMail As DataColumn
        
        Private dcTelefono As DataColumn
        
        Private dcTribunale As DataColumn
        
        Private dcNumTribunale As DataColumn
        
        Private dcDatSentenza As DataColumn
        
        Private dcCalcolo As DataColumn
        
        ''' <summary>
        ''' The AF fields, including the c-suffixed ones, follow the same rule: they are bound
        ''' one-to-one to the columns that share their names.
        ''' </summary>
        Private dcAF1 As DataColumn
        
        Private dcAF2 As DataColumn
        
        Private dcAF3 As DataColumn
        
        Private dcAF4 As DataColumn
        
        Private dcAF5 As DataColumn
        
        Private dcAF6 As DataColumn
        
        Private dcAF7 As DataColumn
        
        Private dcAF8c1 As DataColumn
        
        Private dcAF8c2 As DataColumn
        
        Private dcAF8c3 As DataColumn
        
        Private dcAF8c4 As DataColumn
        
        Private dcAF8c5 As DataColumn
        
        Private dcAF8c6 As DataColumn
        
        Private dcAF8c7 As DataColumn
        
        Private dcAF8c8 As DataColumn
        
        Private dcAF8c9 As DataColumn
        
        Private dcAF8c10 As DataColumn
        
        Private dcAF8c11 As DataColumn
        
        Private dcAF8c12 As DataColumn
        
        Private dcAF8c13 As DataColumn
        
        Private dcAF10c1 As DataColumn
        
        Private dcAF10c2 As DataColumn
        
        Private dcAF11 As DataColumn
        
        Private dcAF12 As DataColumn
        
        Private dcAF13c1 As DataColumn
        
        Private dcAF13c2 As DataColumn
        
        Private dcAF14c1 As DataColumn
        
        Private dcAF14c2 As DataColumn
        
        Private dcAF20 As DataColumn
        
        Private dcAF21 As DataColumn
        
        Private dcAF22 As DataColumn
        
        Private dcAF23 As DataColumn
        
        Private dcAF24 As DataColumn
        
        Private dcAF25 As DataColumn
        
        Private dcAF26c1 As DataColumn
        
        Private dcAF26c2 As DataColumn
        
        Private dcAF27 As DataColumn
        
        Private dcAF28 As DataColumn
        
        Private dcAF29 As DataColumn
        
        Private dcAF30 As DataColumn
        
        Private dcAF31 As DataColumn
        
        Private dcAF32 As DataColumn
        
        Private dcAF33 As DataColumn
        
        Private dcAF34 As DataColumn
        
        Private dcMessaggi As DataColumn
        
        Private dcMailInviataImpTel As DataColumn
        
        ''' <summary>
        ''' Fields whose names end in _C are bound in the same way as the rest; the suffix is part
        ''' of the column name that InitVars looks up.
        ''' </summary>
        Private dcTipo_C As DataColumn
        
        Private dcCodFis_C As DataColumn
        
        Private dcSubIns_C As DataColumn
        
        Private dcParIva_C As DataColumn
        
        Private dcDatVarOmn_C As DataColumn
        
        Private dcOraVarOmn_C As DataColumn
        
        Private dcDenom_C As DataColumn
        
        Private dcNome_C As DataColumn
        
        Private dcTelefono_C As DataColumn
        
        Private dcFax_C As DataColumn
        
        Private dcEMail_C As DataColumn
        
        Private dcDatNas_C As DataColumn
        
        Private dcSesso_C As DataColumn
        
        Private dcCodComNas_C As DataColumn
        
        Private dcComNas_C As DataColumn
        
        Private dcProNas_C As DataColumn
        
        Private dcNatGiu_C As DataColumn
        
        Private dcVar_Data As DataColumn
        
        Private dcVar_Ora As DataColumn
        
        Private dcVar_SiglaOp As DataColumn
        
        Private dcDatCtrl As DataColumn
        
        Private dcOraCtrl As DataColumn
        
        Private dcSiglaOpCtrl As DataColumn
        
        Private dcData_Sta As DataColumn
        
        Private dcOra_Sta As DataColumn
        
        Private dcSiglaOp_Sta As DataColumn
        
        Private dcDatVarForn As DataColumn
        
        Private dcOraVarForn As DataColumn
        
        Private dcSiglaOp_Sca As DataColumn
        
        Private dcCognome_C As DataColumn
        
        Private dcUfficioComp As DataColumn
        
        Private dcAF32Dovuta As DataColumn
        
        Private dcAF32Versata As DataColumn
        
        Private dcStatoMessaggi74 As DataColumn
        
        Private dcStatoOTPImpTelIva74 As DataColumn
        
        Private dcStatoArch74 As DataColumn
        
        Private dcStatoArchImpegno74 As DataColumn
        
        Private dcDatVarArch74 As DataColumn
        
        Private dcOraVarArch74 As DataColumn
        
        Private dcSiglaOpArch74 As DataColumn
        
        Private dcPubblica74 As DataColumn
        
        Private dcNotifica74 As DataColumn
        
        ''' <summary>
        ''' The Sys_ fields are bound last by InitVars but follow the same lookup rule as every
        ''' other column field.
        ''' </summary>
        Private dcSys_NumArc As DataColumn
        
        Private dcSys_Identity As DataColumn
        
        Private dcSys_NumDic As DataColumn
        
        ''' <summary>
        ''' Used by InitClass. The name passed to the base constructor must stay "IVA_056", because
        ''' the dataset's InitVars and the deserializing constructor both find the table by that
        ''' name.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_056")
            ' The table's InitClass runs before the base properties below are set.
            Me.InitClass
            ' The fixed values below are assigned identically in both constructors, so changing
            ' one means changing the other to keep them in step.
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        ''' <summary>
        ''' Used when rebuilding from a serialized schema. Only the source table's name is taken;
        ''' its columns and rows are not copied here but arrive later through the dataset's Merge.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = "BNSTUDIO-2025"
            Me.YearForDbUnico = "2025"
            Me.Schema = ""
            Me.OrdineAggiornamento = 0
            Me.ProgramNs = "Iva"
        End Sub
        
        ''' <summary>
        ''' Looks up each cached column by name in the table's own column collection. Because the
        ''' collection returns Nothing for an unknown name, a schema missing a column leaves only
        ''' that field Nothing, and no error is raised here. Adding a column to the table requires a
        ''' new field and a matching line here.
        ''' </summary>
        Friend Sub InitVars()
            ' DataColumnCollection falls back to a case-insensitive match when no exact match
            ' exists, so the names below only need to match the schema up to letter case.
            Me.dcFLAG = MyBase.Columns("FLAG")
            Me.dcDatVar = MyBase.Columns("DatVar")
            Me.dcOraVar = MyBase.Columns("OraVar")
            Me.dcFlagEdit = MyBase.Columns("FlagEdit")
            Me.dcChiavePadre = MyBase.Columns("ChiavePadre")
            Me.dcKeyRagSoc = MyBase.Columns("KeyRagSoc")
            Me.dcCodCaf74 = MyBase.Columns("CodCaf74")
            Me.dcPrgForn74 = MyBase.Columns("PrgForn74")
            Me.dcScaForn74 = MyBase.Columns("ScaForn74")
            Me.dcDatConsegna74 = MyBase.Columns("DatConsegna74")
            Me.dcCodAnag_C = MyBase.Columns("CodAnag_C")
            Me.dcImpTel74 = MyBase.Columns("ImpTel74")
            Me.dcProtTel74 = MyBase.Columns("ProtTel74")
            Me.dcProgrTel74 = MyBase.Columns("ProgrTel74")
            Me.dcDicErr = MyBase.Columns("DicErr")
            Me.dcPronSta = MyBase.Columns("PronSta")
            Me.dcMailInviataArt74 = MyBase.Columns("MailInviataArt74")
            Me.dcAnno = MyBase.Columns("Anno")
            Me.dcUffIva = MyBase.Columns("UffIva")
            Me.dcCorrettiva = MyBase.Columns("Correttiva")
            Me.dcCodFis = MyBase.Columns("CodFis")
            Me.dcCodCar = MyBase.Columns("CodCar")
            Me.dcDatNomina = MyBase.Columns("DatNomina")
            Me.dcCognome = MyBase.Columns("Cognome")
            Me.dcNome = MyBase.Columns("Nome")
            Me.dcSesso = MyBase.Columns("Sesso")
            Me.dcDatNas = MyBase.Columns("DatNas")
            Me.dcCodComNas = MyBase.Columns("CodComNas")
            Me.dcComNas = MyBase.Columns("ComNas")
            Me.dcProNas = MyBase.Columns("ProNas")
            Me.dcCodAna = MyBase.Columns("CodAna")
            Me.dcDatVarCar = MyBase.Columns("DatVarCar")
            Me.dcOraVarCar = MyBase.Columns("OraVarCar")
            Me.dcDatVarAna = MyBase.Columns("DatVarAna")
            Me.dcOraVarAna = MyBase.Columns("OraVarAna")
            Me.dcCodComFis = MyBase.Columns("CodComFis")
            Me.dcComFis = MyBase.Columns("ComFis")
            Me.dcProFis = MyBase.Columns("ProFis")
            Me.dcCapFis = MyBase.Columns("CapFis")
            Me.dcIndFis = MyBase.Columns("IndFis")
            Me.dcEMail = MyBase.Columns("EMail")
            Me.dcTelefono = MyBase.Columns("Telefono")
            Me.dcTribunale = MyBase.Columns("Tribunale")
            Me.dcNumTribunale = MyBase.Columns("NumTribunale")
            Me.dcDatSentenza = MyBase.Columns("DatSentenza")
            Me.dcCalcolo = MyBase.Columns("Calcolo")
            Me.dcAF1 = MyBase.Columns("AF1")
            Me.dcAF2 = MyBase.Columns("AF2")
            Me.dcAF3 = MyBase.Columns("AF3")
            Me.dcAF4 = MyBase.Columns("AF4")
            Me.dcAF5 = MyBase.Columns("AF5")
            Me.dcAF6 = MyBase.Columns("AF6")
            Me.dcAF7 = MyBase.Columns("AF7")
            Me.dcAF8c1 = MyBase.Columns("AF8c1")
            Me.dcAF8c2 = MyBase.Columns("AF8c2")
            Me.dcAF8c3 = MyBase.Columns("AF8c3")
            Me.dcAF8c4 = MyBase.Columns("AF8c4")
            Me.dcAF8c5 = MyBase.Columns("AF8c5")
            Me.dcAF8c6 = MyBase.Columns("AF8c6")
            Me.dcAF8c7 = MyBase.Columns("AF8c7")
            Me.dcAF8c8 = MyBase.Columns("AF8c8")
            Me.dcAF8c9 = MyBase.Columns("AF8c9")
            Me.dcAF8c10 = MyBase.Columns("AF8c10")
            Me.dcAF8c11 = MyBase.Columns("AF8c11")
            Me.dcAF8c12 = MyBase.Columns("AF8c12")
            Me.dcAF8c13 = MyBase.Columns("AF8c13")
            Me.dcAF10c1 = MyBase.Columns("AF10c1")
            Me.dcAF10c2 = MyBase.Columns("AF10c2")
            Me.dcAF11 = MyBase.Columns("AF11")
            Me.dcAF12 = MyBase.Columns("AF12")
            Me.dcAF13c1 = MyBase.Columns("AF13c1")
            Me.dcAF13c2 = MyBase.Columns("AF13c2")
            Me.dcAF14c1 = MyBase.Columns("AF14c1")
            Me.dcAF14c2 = MyBase.Columns("AF14c2")
            Me.dcAF20 = MyBase.Columns("AF20")
            Me.dcAF21 = MyBase.Columns("AF21")
            Me.dcAF22 = MyBase.Columns("AF22")
            Me.dcAF23 = MyBase.Columns("AF23")
            Me.dcAF24 = MyBase.Columns("AF24")
            Me.dcAF25 = MyBase.Columns("AF25")
            Me.dcAF26c1 = MyBase.Columns("AF26c1")
            Me.dcAF26c2 = MyBase.Columns("AF26c2")
            Me.dcAF27 = MyBase.Columns("AF27")
            Me.dcAF28 = MyBase.Columns("AF28")
            Me.dcAF29 = MyBase.Columns("AF29")
            Me.dcAF30 = MyBase.Columns("AF30")
            Me.dcAF31 = MyBase.Columns("AF31")
            Me.dcAF32 = MyBase.Columns("AF32")
            Me.dcAF33 = MyBase.Columns("AF33")
            Me.dcAF34 = MyBase.Columns("AF34")
            Me.dcMessaggi = MyBase.Columns("Messaggi")
            Me.dcMailInviataImpTel = MyBase.Columns("MailInviataImpTel")
            Me.dcTipo_C = MyBase.Columns("Tipo_C")
            Me.dcCodFis_C = MyBase.Columns("CodFis_C")
            Me.dcSubIns_C = MyBase.Columns("SubIns_C")
            Me.dcParIva_C = MyBase.Columns("ParIva_C")
            Me.dcDatVarOmn_C = MyBase.Columns("DatVarOmn_C")
            Me.dcOraVarOmn_C = MyBase.Columns("OraVarOmn_C")
            Me.dcDenom_C = MyBase.Columns("Denom_C")
            Me.dcNome_C = MyBase.Columns("Nome_C")
            Me.dcTelefono_C = MyBase.Columns("Telefono_C")
            Me.dcFax_C = MyBase.Columns("Fax_C")
            Me.dcEMail_C = MyBase.Columns("EMail_C")
            Me.dcDatNas_C = MyBase.Columns("DatNas_C")
            Me.dcSesso_C = MyBase.Columns("Sesso_C")
            Me.dcCodComNas_C = MyBase.Columns("CodComNas_C")
            Me.dcComNas_C = MyBase.Columns("ComNas_C")
            Me.dcProNas_C = MyBase.Columns("ProNas_C")
            Me.dcNatGiu_C = MyBase.Columns("NatGiu_C")
            Me.dcVar_Data = MyBase.Columns("Var_Data")
            Me.dcVar_Ora = MyBase.Columns("Var_Ora")
            Me.dcVar_SiglaOp = MyBase.Columns("Var_SiglaOp")
            Me.dcDatCtrl = MyBase.Columns("DatCtrl")
            Me.dcOraCtrl = MyBase.Columns("OraCtrl")
            Me.dcSiglaOpCtrl = MyBase.Columns("SiglaOpCtrl")
            Me.dcData_Sta = MyBase.Columns("Data_Sta")
            Me.dcOra_Sta = MyBase.Columns("Ora_Sta")
            Me.dcSiglaOp_Sta = MyBase.Columns("SiglaOp_Sta")
            Me.dcDatVarForn = MyBase.Columns("DatVarForn")
            Me.dcOraVarForn = MyBase.Columns("OraVarForn")
            Me.dcSiglaOp_Sca = MyBase.Columns("SiglaOp_Sca")
            Me.dcCognome_C = MyBase.Columns("Cognome_C")
            Me.dcUfficioComp = MyBase.Columns("UfficioComp")
            Me.dcAF32Dovuta = MyBase.Columns("AF32Dovuta")
            Me.dcAF32Versata = MyBase.Columns("AF32Versata")
            Me.dcStatoMessaggi74 = MyBase.Columns("StatoMessaggi74")
            Me.dcStatoOTPImpTelIva74 = MyBase.Columns("StatoOTPImpTelIva74")
            Me.dcStatoArch74 = MyBase.Columns("StatoArch74")
            Me.dcStatoArchImpegno74 = MyBase.Columns("StatoArchImpegno74")
            Me.dcDatVarArch74 = MyBase.Columns("DatVarArch74")
            Me.dcOraVarArch74 = MyBase.Columns("OraVarArch74")
            Me.dcSiglaOpArch74 = MyBase.Columns("SiglaOpArch74")
            Me.dcPubblica74 = MyBase.Columns("Pubblica74")
            Me.dcNotifica74 = MyBase.Columns("Notifica74")
            ' The last three lookups bind the Sys_ columns; like all the others, they depend on
            ' the table already having its columns, which both dataset construction paths ensure
            ' before InitVars runs.
            Me.dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            Me.dcSys_Identity = MyBase.Columns("Sys_Identity")
            Me.dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub
        
    End Class
    
End Class
