' Defines a typed ADO.NET DataSet that holds one table, IVA_024, along with its strongly typed
' table and row classes, built on the framework's DataSetBase, DataTableBase and DataRowBase. The
' outer class creates and owns the single table. The table class builds every column, the
' three-column primary key and its database metadata in its constructor, and caches each
' DataColumn in a field. The row class reads and writes values through those cached columns using
' the base helpers GetField* and SetField. Some paths produce a table without running its
' InitClass, namely deserialization and Clone, so they must call InitVars afterwards to rebind the
' cached columns by name. Three Int16 setters check values against fixed lists and show a message
' box instead of storing a rejected value.
Imports System
Imports System.Data
Imports System.Collections
Imports Bridator.Framework.Base.Serv_DefBase

''' <summary>
''' Serializable together with the protected serialization constructor below, so an instance can be
''' rebuilt from a SerializationInfo that carries an XML schema. DebuggerStepThrough makes the
''' debugger step over all of its members.
''' </summary>
<Serializable(), _
System.Diagnostics.DebuggerStepThrough()> _
Public Class dsIVA_024
  Inherits DataSetBase

#Region "Class Member Declarations"
  ''' <summary>
  ''' Typed reference to the single table, kept in step with the Tables collection by InitClass and
  ''' InitVars. The _IVA_024 property returns this field rather than looking the table up, so the
  ''' field is Nothing whenever InitVars ran on a data set with no table of that name.
  ''' </summary>
  Private dtIVA_024 As _IVA_024DataTable
#End Region 'Class Member Declarations

#Region "Costruttore/Distruttore"

  ''' <summary>
  '''   Costruttore predefinito
  ''' </summary>
  Public Sub New()
    ' The base constructor must run first because InitClass adds the typed table to the Tables
    ' collection the base provides.
    MyBase.New
    ' Builds the default structure: the data set name, constraint enforcement and one typed table
    ' whose constructor has already created all columns and the primary key.
    InitClass
  End Sub

  ''' <summary>
  '''    Utilizzato per la deserializzazione
  ''' </summary>
  ''' <param name="info">Info.</param>
  ''' <param name="context">Context</param>
  Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
    ' Reads the schema stored under the key "XmlSchema". SerializationInfo.GetValue throws a
    ' SerializationException when the key is absent, so the Nothing test below only covers an
    ' entry that was stored as Nothing.
    Dim strSchema As String = info.GetValue("XmlSchema", GetType(System.String))
    ' With a schema, the structure is rebuilt from it and then extended by the merge. Without one,
    ' InitClass creates the default empty structure. Either way, GetSerializationData at the end
    ' loads the serialized data into whatever structure was built here.
    If (Not (strSchema) Is Nothing) Then
      Dim ds As New DataSet
      ' The schema string is parsed into a throwaway DataSet only to learn the table layout and
      ' the data set settings; no rows are read at this step.
      ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
      ' Only a table named IVA_024 gets a typed wrapper. It is built with the constructor that
      ' copies just the table name, so right after this line the typed table has no columns at
      ' all.
      If (Not (ds.Tables("IVA_024")) Is Nothing) Then
        MyBase.Tables.Add(New _IVA_024DataTable(ds.Tables("IVA_024")))
      End If
      ' Name and constraint setting come from the schema rather than from the defaults InitClass
      ' would set, so a deserialized instance keeps the settings of the one that was serialized.
      Me.DataSetName = ds.DataSetName
      Me.EnforceConstraints = ds.EnforceConstraints

      ' Merge with MissingSchemaAction.Add matches tables by name and adds the columns described
      ' in the schema to the column-less typed table created above. preserveChanges is False.
      Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
      ' InitVars must follow the merge. Before it, the typed table has no columns, so the cached
      ' column fields would be Nothing and every row property would fail when it indexes the row
      ' with them.
      Me.InitVars
    Else
      ' No schema was stored, so the default structure from the parameterless constructor is
      ' created instead.
      Me.InitClass
    End If
    ' Reads the serialized data into the structure built above; that structure has to exist before
    ' this call for the data to land in typed tables.
    MyBase.GetSerializationData(info, context)
  End Sub

#End Region

  '''<summary>
  ''' Inizializza le variabili relative alle tabelle e ai campi
  '''</summary>
  Friend Sub InitVars()
    ' Tables("IVA_024") returns Nothing when there is no table of that name. The CType then leaves
    ' dtIVA_024 as Nothing and the column binding below is skipped.
    dtIVA_024 = CType(Tables("IVA_024"),_IVA_024DataTable)
    If Not dtIVA_024 Is Nothing Then
      ' Rebinds the table's cached column fields by column name, which the row properties depend
      ' on.
      dtIVA_024.InitVars
    End If
  End Sub

  ''' <summary>
  ''' Crea i DataColumn delle tabelle 
  ''' </summary>
  Private Sub InitClass()
    ' The default name is used only on the InitClass path; the deserialization path copies the
    ' name from the stored schema instead.
    Me.DataSetName = "dsIVA_024"
    ' With constraints enforced, the unique key on ChiavePadre, ChiaveCustom and Sys_NumArc is
    ' checked on every row add and on every change to one of those columns of an attached row.
    Me.EnforceConstraints = True

    ' The table constructor has already built all columns and the key, so once the table is added
    ' it is ready for rows. The field and the collection then refer to the same instance.
    dtIVA_024 = New _IVA_024DataTable()
    Tables.Add(dtIVA_024)

  End Sub

  ''' <summary>
  ''' Returning False tells designers and code serializers not to persist the Tables collection as a
  ''' property value, since the constructors rebuild it.
  ''' </summary>
  Protected Overrides Function ShouldSerializeTables() As Boolean
    Return False
  End Function

  ''' <summary>
  ''' Same for Relations, of which this data set defines none.
  ''' </summary>
  Protected Overrides Function ShouldSerializeRelations() As Boolean
    Return False
  End Function

  ''' <summary>
  '''  Restituisce il DataTable in base al suo type
  ''' </summary>
  ''' <param name="objtype">Type della tabella</param>
  ''' <returns>Tabella</returns>
  Public Overloads Function GetTabellaByType(objtype As Type) As DataTableBase
    Dim ObjDt As DataTable

    ' Scans the tables in collection order and returns the first one whose runtime type equals
    ' objtype exactly; a table whose type only derives from objtype does not match. For example,
    ' GetType(_IVA_024DataTable) returns the IVA_024 table, while GetType(DataTableBase) returns
    ' Nothing.
    For Each ObjDt In Tables
      If ObjDt.[GetType]().Equals(objtype) Then
        ' DirectCast throws InvalidCastException if the matching table does not derive from
        ' DataTableBase, which can happen when objtype is GetType(DataTable) and a plain table has
        ' been added to the collection.
        Return DirectCast(ObjDt, DataTableBase)
      End If
    Next

    ' Reached when no table matches, including when the collection is empty.
    Return Nothing
  End Function

#Region "Table Properties"
  ''' <summary>
  ''' Returns the cached field and does not look the table up, so after a table is removed or
  ''' replaced in Tables the property keeps returning the old object until InitVars runs.
  ''' </summary>
  Public ReadOnly Property _IVA_024() As _IVA_024DataTable
    Get
      Return dtIVA_024
    End Get
  End Property

#End Region 'Table Properties

#Region "Clone"

  Public Overrides Function Clone() As DataSet
    ' The base Clone produces a new instance of the runtime type that has the same structure but
    ' no rows, which is why the cast to dsIVA_024 holds.
    Dim cln As dsIVA_024 = CType(MyBase.Clone, dsIVA_024)
    ' Rebinds dtIVA_024 and the table's column fields to the tables the copy actually holds, so
    ' typed access on the clone reaches the clone's own table and columns.
    cln.InitVars()
    Return cln
  End Function

#End Region 'Clone

#Region "Table Class Definition"

  ''' <summary>
  ''' Typed table for IVA_024. Implementing IEnumerable lets For Each run directly over the table's
  ''' rows.
  ''' </summary>
  <Diagnostics.DebuggerStepThrough()> Public Class _IVA_024DataTable
    Inherits DataTableBase
    Implements IEnumerable

#Region "Column Variables"
    ''' <summary>
    ''' Each column field is set by InitClass on construction or by InitVars after deserialization
    ''' or cloning. The accessor properties below return these fields, and every row property
    ''' indexes the row through them.
    ''' </summary>
    Private dcFLAG As DataColumn
    Private dcDatVar As DataColumn
    Private dcOraVar As DataColumn
    Private dcFlagEdit As DataColumn
    Private dcChiavePadre As DataColumn
    Private dcChiaveCustom As DataColumn
    Private dcForzaDati As DataColumn
    Private dcCalcolo As DataColumn
    Private dcScelta As DataColumn
    Private dcGen_Crediti As DataColumn
    Private dcGen_Debiti As DataColumn
    Private dcFeb_Crediti As DataColumn
    Private dcFeb_Debiti As DataColumn
    Private dcMar_Crediti As DataColumn
    Private dcMar_Debiti As DataColumn
    Private dcI_Crediti As DataColumn
    Private dcI_Debiti As DataColumn
    Private dcApr_Crediti As DataColumn
    Private dcApr_Debiti As DataColumn
    Private dcMag_Crediti As DataColumn
    Private dcMag_Debiti As DataColumn
    Private dcGiu_Crediti As DataColumn
    Private dcGiu_Debiti As DataColumn
    Private dcII_Crediti As DataColumn
    Private dcII_Debiti As DataColumn
    Private dcLug_Crediti As DataColumn
    Private dcLug_Debiti As DataColumn
    Private dcAgo_Crediti As DataColumn
    Private dcAgo_Debiti As DataColumn
    Private dcSet_Crediti As DataColumn
    Private dcSet_Debiti As DataColumn
    Private dcIII_Crediti As DataColumn
    Private dcIII_Debiti As DataColumn
    Private dcOtt_Crediti As DataColumn
    Private dcOtt_Debiti As DataColumn
    Private dcNov_Crediti As DataColumn
    Private dcNov_Debiti As DataColumn
    Private dcDic_Crediti As DataColumn
    Private dcDic_Debiti As DataColumn
    Private dcIV_Crediti As DataColumn
    Private dcIV_Debiti As DataColumn
    Private dcMetodo As DataColumn
    Private dcAccDov As DataColumn
    Private dcCalcIvaPer As DataColumn
    Private dcIvaPerDovuta As DataColumn
    ''' <summary>
    ''' The _F24 fields repeat the Debiti, AccDov, CalcIvaPer and IvaPerDovuta columns under that
    ''' suffix; there are no _F24 Crediti columns.
    ''' </summary>
    Private dcGen_Debiti_F24 As DataColumn
    Private dcFeb_Debiti_F24 As DataColumn
    Private dcMar_Debiti_F24 As DataColumn
    Private dcI_Debiti_F24 As DataColumn
    Private dcApr_Debiti_F24 As DataColumn
    Private dcMag_Debiti_F24 As DataColumn
    Private dcGiu_Debiti_F24 As DataColumn
    Private dcII_Debiti_F24 As DataColumn
    Private dcLug_Debiti_F24 As DataColumn
    Private dcAgo_Debiti_F24 As DataColumn
    Private dcSet_Debiti_F24 As DataColumn
    Private dcIII_Debiti_F24 As DataColumn
    Private dcOtt_Debiti_F24 As DataColumn
    Private dcNov_Debiti_F24 As DataColumn
    Private dcDic_Debiti_F24 As DataColumn
    Private dcIV_Debiti_F24 As DataColumn
    Private dcAccDov_F24 As DataColumn
    Private dcCalcIvaPer_F24 As DataColumn
    Private dcIvaPerDovuta_F24 As DataColumn
    ''' <summary>
    ''' The three Sys_ columns carry the table's constraints: Sys_NumArc is the third key column,
    ''' Sys_Identity is auto-incremented, and Sys_NumDic is required.
    ''' </summary>
    Private dcSys_NumArc As DataColumn
    Private dcSys_Identity As DataColumn
    Private dcSys_NumDic As DataColumn
#End Region 'Column Variables

#Region "Costruttore"

    ''' <summary>
    ''' Friend, so only code in this assembly can create the table, such as the data set's
    ''' InitClass.
    ''' </summary>
    Friend Sub New()
      ' The name "IVA_024" must match the name that the data set's InitVars and its
      ' deserialization constructor look up, or the typed table will not be found.
      MyBase.New("IVA_024")
      ' Columns and the key are built before the metadata assignments; none of those assignments
      ' depend on the columns.
      Me.InitClass()
      'Definizione del database di appartenenza e del percorso (usati per l'aggiornamento della struttura 
      'del database
      'Il nome del database e il percorso potrebbero anche essere definiti a livello di data adapter
      Me.NomeDatabase = "TELROTRO-2025"
      ' These base-class metadata values are repeated word for word in the constructor below, so
      ' any change here has to be made in both.
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "Iva"
    End Sub

    ''' <summary>
    ''' Utilizzata per il remoting
    ''' </summary>
    Friend Sub New(ByVal table As DataTable)
      ' Only the name is taken from the passed table. Columns and rows are not copied here; in the
      ' data set's deserialization path they arrive through Merge, followed by InitVars.
      MyBase.New(table.TableName)
      'Definizione del database di appartenenza e del percorso (usati per l'aggiornamento della struttura 
      'del database
      'Il nome del database e il percorso potrebbero anche essere definiti a livello di data adapter
      Me.NomeDatabase = "TELROTRO-2025"
      ' Same metadata as the parameterless constructor: database name, year, empty schema, update
      ' order 0 and program namespace.
      Me.YearForDbUnico = "2025"
      Me.Schema = ""
      Me.OrdineAggiornamento = 0
      Me.ProgramNs = "Iva"

    End Sub

#End Region

    '''<summary>
    ''' Inizializza le variabili relative ai singoli campi
    '''</summary>
    Friend Sub InitVars()
      ' Looks up each column by name. DataColumnCollection returns Nothing for a name it does not
      ' hold, so a schema that lacks a column leaves that one field Nothing, and only the
      ' properties that use it fail.
      dcFLAG = MyBase.Columns("FLAG")
      dcDatVar = MyBase.Columns("DatVar")
      dcOraVar = MyBase.Columns("OraVar")
      dcFlagEdit = MyBase.Columns("FlagEdit")
      dcChiavePadre = MyBase.Columns("ChiavePadre")
      dcChiaveCustom = MyBase.Columns("ChiaveCustom")
      dcForzaDati = MyBase.Columns("ForzaDati")
      dcCalcolo = MyBase.Columns("Calcolo")
      dcScelta = MyBase.Columns("Scelta")
      ' From here the month-style Crediti/Debiti columns follow, bound in the same order in which
      ' InitClass creates them.
      dcGen_Crediti = MyBase.Columns("Gen_Crediti")
      dcGen_Debiti = MyBase.Columns("Gen_Debiti")
      dcFeb_Crediti = MyBase.Columns("Feb_Crediti")
      dcFeb_Debiti = MyBase.Columns("Feb_Debiti")
      dcMar_Crediti = MyBase.Columns("Mar_Crediti")
      dcMar_Debiti = MyBase.Columns("Mar_Debiti")
      dcI_Crediti = MyBase.Columns("I_Crediti")
      dcI_Debiti = MyBase.Columns("I_Debiti")
      dcApr_Crediti = MyBase.Columns("Apr_Crediti")
      dcApr_Debiti = MyBase.Columns("Apr_Debiti")
      dcMag_Crediti = MyBase.Columns("Mag_Crediti")
      dcMag_Debiti = MyBase.Columns("Mag_Debiti")
      dcGiu_Crediti = MyBase.Columns("Giu_Crediti")
      dcGiu_Debiti = MyBase.Columns("Giu_Debiti")
      dcII_Crediti = MyBase.Columns("II_Crediti")
      dcII_Debiti = MyBase.Columns("II_Debiti")
      dcLug_Crediti = MyBase.Columns("Lug_Crediti")
      dcLug_Debiti = MyBase.Columns("Lug_Debiti")
      dcAgo_Crediti = MyBase.Columns("Ago_Crediti")
      dcAgo_Debiti = MyBase.Columns("Ago_Debiti")
      dcSet_Crediti = MyBase.Columns("Set_Crediti")
      dcSet_Debiti = MyBase.Columns("Set_Debiti")
      dcIII_Crediti = MyBase.Columns("III_Crediti")
      dcIII_Debiti = MyBase.Columns("III_Debiti")
      dcOtt_Crediti = MyBase.Columns("Ott_Crediti")
      dcOtt_Debiti = MyBase.Columns("Ott_Debiti")
      dcNov_Crediti = MyBase.Columns("Nov_Crediti")
      dcNov_Debiti = MyBase.Columns("Nov_Debiti")
      dcDic_Crediti = MyBase.Columns("Dic_Crediti")
      dcDic_Debiti = MyBase.Columns("Dic_Debiti")
      dcIV_Crediti = MyBase.Columns("IV_Crediti")
      dcIV_Debiti = MyBase.Columns("IV_Debiti")
      dcMetodo = MyBase.Columns("Metodo")
      dcAccDov = MyBase.Columns("AccDov")
      dcCalcIvaPer = MyBase.Columns("CalcIvaPer")
      dcIvaPerDovuta = MyBase.Columns("IvaPerDovuta")
      ' The _F24 columns are bound by the same by-name lookup; each name must match the one used
      ' in InitClass.
      dcGen_Debiti_F24 = MyBase.Columns("Gen_Debiti_F24")
      dcFeb_Debiti_F24 = MyBase.Columns("Feb_Debiti_F24")
      dcMar_Debiti_F24 = MyBase.Columns("Mar_Debiti_F24")
      dcI_Debiti_F24 = MyBase.Columns("I_Debiti_F24")
      dcApr_Debiti_F24 = MyBase.Columns("Apr_Debiti_F24")
      dcMag_Debiti_F24 = MyBase.Columns("Mag_Debiti_F24")
      dcGiu_Debiti_F24 = MyBase.Columns("Giu_Debiti_F24")
      dcII_Debiti_F24 = MyBase.Columns("II_Debiti_F24")
      dcLug_Debiti_F24 = MyBase.Columns("Lug_Debiti_F24")
      dcAgo_Debiti_F24 = MyBase.Columns("Ago_Debiti_F24")
      dcSet_Debiti_F24 = MyBase.Columns("Set_Debiti_F24")
      dcIII_Debiti_F24 = MyBase.Columns("III_Debiti_F24")
      dcOtt_Debiti_F24 = MyBase.Columns("Ott_Debiti_F24")
      dcNov_Debiti_F24 = MyBase.Columns("Nov_Debiti_F24")
      dcDic_Debiti_F24 = MyBase.Columns("Dic_Debiti_F24")
      dcIV_Debiti_F24 = MyBase.Columns("IV_Debiti_F24")
      dcAccDov_F24 = MyBase.Columns("AccDov_F24")
      dcCalcIvaPer_F24 = MyBase.Columns("CalcIvaPer_F24")
      dcIvaPerDovuta_F24 = MyBase.Columns("IvaPerDovuta_F24")
      ' The key and system columns; Sys_NumArc must be bound for FindByKey's callers to read it
      ' through the row.
      dcSys_NumArc = MyBase.Columns("Sys_NumArc")
      dcSys_Identity = MyBase.Columns("Sys_Identity")
      dcSys_NumDic = MyBase.Columns("Sys_NumDic")
    End Sub

    ''' <summary>
    ''' Crea i DataColumn relativi alla tabella 
    ''' </summary>
    Private Sub InitClass()
      ' String column with no expression and element XML mapping. MaxLength 1 makes the DataColumn
      ' reject longer values with an ArgumentException, so "A" is stored and "AB" throws.
      dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFLAG.MaxLength = 1
      MyBase.Columns.Add(dcFLAG)

      ' DatVar holds at most 6 characters; the OraVar column below holds at most 4.
      dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcDatVar.MaxLength = 6
      MyBase.Columns.Add(dcDatVar)

      dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcOraVar.MaxLength = 4
      MyBase.Columns.Add(dcOraVar)

      ' FlagEdit, like FLAG and ForzaDati, is limited to a single character.
      dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcFlagEdit.MaxLength = 1
      MyBase.Columns.Add(dcFlagEdit)

      dcChiavePadre = New DataColumn("ChiavePadre", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcChiavePadre.MaxLength = 4
      ' The "PK" entry is only a marker in ExtendedProperties for code that reads them; it creates
      ' no key itself. The actual key is the constraint added at the end of this method.
      dcChiavePadre.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiavePadre)

      dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element)
      ' ChiaveCustom holds at most 7 characters and also carries the "PK" marker. Sys_NumArc is a
      ' key column too but gets no marker.
      dcChiaveCustom.MaxLength = 7
      dcChiaveCustom.ExtendedProperties.Add("PK", True)
      MyBase.Columns.Add(dcChiaveCustom)

      dcForzaDati = New DataColumn("ForzaDati", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcForzaDati.MaxLength = 1
      MyBase.Columns.Add(dcForzaDati)

      ' Calcolo and Scelta are Int16 columns whose row setters accept only 0 or 1.
      dcCalcolo = New DataColumn("Calcolo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcolo)

      dcScelta = New DataColumn("Scelta", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcScelta)

      ' The first of the Decimal amount columns. None of them sets a default value, so a new row
      ' holds DBNull in each of them until something is assigned, and reading is left to the base
      ' GetFieldDec.
      dcGen_Crediti = New DataColumn("Gen_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGen_Crediti)

      dcGen_Debiti = New DataColumn("Gen_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGen_Debiti)

      dcFeb_Crediti = New DataColumn("Feb_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFeb_Crediti)

      dcFeb_Debiti = New DataColumn("Feb_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFeb_Debiti)

      dcMar_Crediti = New DataColumn("Mar_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMar_Crediti)

      dcMar_Debiti = New DataColumn("Mar_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMar_Debiti)

      ' After every three month-named pairs comes a roman-numeral pair (I_, II_, III_, IV_) with
      ' the same Crediti/Debiti layout and Decimal type.
      dcI_Crediti = New DataColumn("I_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcI_Crediti)

      dcI_Debiti = New DataColumn("I_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcI_Debiti)

      dcApr_Crediti = New DataColumn("Apr_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcApr_Crediti)

      dcApr_Debiti = New DataColumn("Apr_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcApr_Debiti)

      dcMag_Crediti = New DataColumn("Mag_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMag_Crediti)

      dcMag_Debiti = New DataColumn("Mag_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMag_Debiti)

      dcGiu_Crediti = New DataColumn("Giu_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGiu_Crediti)

      dcGiu_Debiti = New DataColumn("Giu_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGiu_Debiti)

      dcII_Crediti = New DataColumn("II_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcII_Crediti)

      dcII_Debiti = New DataColumn("II_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcII_Debiti)

      dcLug_Crediti = New DataColumn("Lug_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLug_Crediti)

      dcLug_Debiti = New DataColumn("Lug_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLug_Debiti)

      dcAgo_Crediti = New DataColumn("Ago_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAgo_Crediti)

      dcAgo_Debiti = New DataColumn("Ago_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAgo_Debiti)

      dcSet_Crediti = New DataColumn("Set_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSet_Crediti)

      dcSet_Debiti = New DataColumn("Set_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSet_Debiti)

      dcIII_Crediti = New DataColumn("III_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIII_Crediti)

      dcIII_Debiti = New DataColumn("III_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIII_Debiti)

      dcOtt_Crediti = New DataColumn("Ott_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcOtt_Crediti)

      dcOtt_Debiti = New DataColumn("Ott_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcOtt_Debiti)

      dcNov_Crediti = New DataColumn("Nov_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNov_Crediti)

      dcNov_Debiti = New DataColumn("Nov_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNov_Debiti)

      dcDic_Crediti = New DataColumn("Dic_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDic_Crediti)

      dcDic_Debiti = New DataColumn("Dic_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDic_Debiti)

      dcIV_Crediti = New DataColumn("IV_Crediti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIV_Crediti)

      dcIV_Debiti = New DataColumn("IV_Debiti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIV_Debiti)

      ' Metodo is an Int16 column whose row setter accepts only 0 to 4.
      dcMetodo = New DataColumn("Metodo", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMetodo)

      ' AccDov and IvaPerDovuta are Decimal, while CalcIvaPer between them is Int16; both Decimals
      ' get the same two read overloads as the monthly columns.
      dcAccDov = New DataColumn("AccDov", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAccDov)

      ' CalcIvaPer is Int16 like Metodo, but its row setter performs no check on the value.
      dcCalcIvaPer = New DataColumn("CalcIvaPer", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcIvaPer)

      dcIvaPerDovuta = New DataColumn("IvaPerDovuta", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIvaPerDovuta)

      ' Start of the _F24 block: twelve month-named and four roman-numeral Debiti columns, then
      ' AccDov_F24, CalcIvaPer_F24 and IvaPerDovuta_F24, with the same types as their unsuffixed
      ' counterparts.
      dcGen_Debiti_F24 = New DataColumn("Gen_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGen_Debiti_F24)

      dcFeb_Debiti_F24 = New DataColumn("Feb_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcFeb_Debiti_F24)

      dcMar_Debiti_F24 = New DataColumn("Mar_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMar_Debiti_F24)

      dcI_Debiti_F24 = New DataColumn("I_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcI_Debiti_F24)

      dcApr_Debiti_F24 = New DataColumn("Apr_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcApr_Debiti_F24)

      dcMag_Debiti_F24 = New DataColumn("Mag_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcMag_Debiti_F24)

      dcGiu_Debiti_F24 = New DataColumn("Giu_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcGiu_Debiti_F24)

      dcII_Debiti_F24 = New DataColumn("II_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcII_Debiti_F24)

      dcLug_Debiti_F24 = New DataColumn("Lug_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcLug_Debiti_F24)

      dcAgo_Debiti_F24 = New DataColumn("Ago_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAgo_Debiti_F24)

      dcSet_Debiti_F24 = New DataColumn("Set_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcSet_Debiti_F24)

      dcIII_Debiti_F24 = New DataColumn("III_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIII_Debiti_F24)

      dcOtt_Debiti_F24 = New DataColumn("Ott_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcOtt_Debiti_F24)

      dcNov_Debiti_F24 = New DataColumn("Nov_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcNov_Debiti_F24)

      dcDic_Debiti_F24 = New DataColumn("Dic_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcDic_Debiti_F24)

      dcIV_Debiti_F24 = New DataColumn("IV_Debiti_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIV_Debiti_F24)

      dcAccDov_F24 = New DataColumn("AccDov_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcAccDov_F24)

      ' CalcIvaPer_F24 is the only Int16 in the _F24 block; the others are Decimal.
      dcCalcIvaPer_F24 = New DataColumn("CalcIvaPer_F24", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcCalcIvaPer_F24)

      dcIvaPerDovuta_F24 = New DataColumn("IvaPerDovuta_F24", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
      MyBase.Columns.Add(dcIvaPerDovuta_F24)

      ' Sys_NumArc holds at most 3 characters and forms the third column of the primary key.
      dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element)
      dcSys_NumArc.MaxLength = 3
      MyBase.Columns.Add(dcSys_NumArc)

      ' AllowDBNull False combined with AutoIncrement seed 1 and step 1: the first row created
      ' gets 1, the next 2, and so on. The value is assigned when NewRow builds the row, so rows
      ' created but never added leave gaps in the sequence.
      dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_Identity.AllowDBNull = False
      dcSys_Identity.AutoIncrement = True
      dcSys_Identity.AutoIncrementSeed = 1
      dcSys_Identity.AutoIncrementStep = 1
      MyBase.Columns.Add(dcSys_Identity)

      ' Required, with no default value and no auto-increment, so the caller must set Sys_NumDic
      ' before Add_IVA_024Row. Otherwise Rows.Add throws a NoNullAllowedException.
      dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
      dcSys_NumDic.AllowDBNull = False
      MyBase.Columns.Add(dcSys_NumDic)


      ' Dim dcs(2) declares an upper bound of 2, which gives the array exactly three slots for the
      ' three key columns.
      Dim dcs(2) As DataColumn
      dcs(0) = dcChiavePadre
      dcs(1) = dcChiaveCustom
      dcs(2) = dcSys_NumArc
      ' Passing isPrimaryKey True makes these three columns the table's primary key and forbids
      ' null in them. With constraints enforced, adding a row whose ChiavePadre, ChiaveCustom and
      ' Sys_NumArc triple already exists throws a ConstraintException. The column order here is
      ' the order FindByKey passes values to Rows.Find.
      Dim uk1 As UniqueConstraint = New UniqueConstraint("UqcIVA_024", dcs, True)
      Constraints.Add(uk1)
    End Sub

#Region "Column Accessors"
    ''' <summary>
    ''' Each accessor returns a cached column field. It is Nothing until InitClass or InitVars has
    ''' bound it, and the row properties read the column through these accessors.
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
    ''' The first key column; together with ChiaveCustomColumn and Sys_NumArcColumn it makes up the
    ''' primary key.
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

    Public ReadOnly Property CalcoloColumn() As DataColumn
      Get
        Return dcCalcolo
      End Get
    End Property

    Public ReadOnly Property SceltaColumn() As DataColumn
      Get
        Return dcScelta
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

    Public ReadOnly Property MetodoColumn() As DataColumn
      Get
        Return dcMetodo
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

    ''' <summary>
    ''' The _F24 accessors return the fields from the _F24 block, following the same pattern as the
    ''' accessors above.
    ''' </summary>
    Public ReadOnly Property Gen_Debiti_F24Column() As DataColumn
      Get
        Return dcGen_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Feb_Debiti_F24Column() As DataColumn
      Get
        Return dcFeb_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Mar_Debiti_F24Column() As DataColumn
      Get
        Return dcMar_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property I_Debiti_F24Column() As DataColumn
      Get
        Return dcI_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Apr_Debiti_F24Column() As DataColumn
      Get
        Return dcApr_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Mag_Debiti_F24Column() As DataColumn
      Get
        Return dcMag_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Giu_Debiti_F24Column() As DataColumn
      Get
        Return dcGiu_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property II_Debiti_F24Column() As DataColumn
      Get
        Return dcII_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Lug_Debiti_F24Column() As DataColumn
      Get
        Return dcLug_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Ago_Debiti_F24Column() As DataColumn
      Get
        Return dcAgo_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Set_Debiti_F24Column() As DataColumn
      Get
        Return dcSet_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property III_Debiti_F24Column() As DataColumn
      Get
        Return dcIII_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Ott_Debiti_F24Column() As DataColumn
      Get
        Return dcOtt_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Nov_Debiti_F24Column() As DataColumn
      Get
        Return dcNov_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property Dic_Debiti_F24Column() As DataColumn
      Get
        Return dcDic_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property IV_Debiti_F24Column() As DataColumn
      Get
        Return dcIV_Debiti_F24
      End Get
    End Property

    Public ReadOnly Property AccDov_F24Column() As DataColumn
      Get
        Return dcAccDov_F24
      End Get
    End Property

    Public ReadOnly Property CalcIvaPer_F24Column() As DataColumn
      Get
        Return dcCalcIvaPer_F24
      End Get
    End Property

    Public ReadOnly Property IvaPerDovuta_F24Column() As DataColumn
      Get
        Return dcIvaPerDovuta_F24
      End Get
    End Property

    ''' <summary>
    ''' Third key column. Sys_IdentityColumn and Sys_NumDicColumn below are the two non-nullable
    ''' columns outside the key.
    ''' </summary>
    Public ReadOnly Property Sys_NumArcColumn() As DataColumn
      Get
        Return dcSys_NumArc
      End Get
    End Property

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

#End Region 'Column Accessors

#Region "Indexer"

    ''' <summary>
    ''' Rows.Count includes rows in the Deleted state until AcceptChanges removes them, so this
    ''' count can be higher than the number of live rows.
    ''' </summary>
    Public ReadOnly Property Count() As Integer
      Get
        Return Rows.Count
      End Get
    End Property

    ''' <summary>
    ''' Default property, so table(i) gives the typed row at index i. An index outside 0 to Count-1
    ''' throws from Rows. The cast holds because every row is created by NewRowFromBuilder.
    ''' </summary>
    Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_024Row
      Get
        Return CType(Rows(index), _IVA_024Row)
      End Get
    End Property

#End Region 'Indexer

#Region "Clone"

    Public Overrides Function Clone() As DataTable
      ' The base Clone creates an instance of the runtime type with the same structure and no
      ' rows, so the cast holds.
      Dim cln As _IVA_024DataTable = CType(MyBase.Clone, _IVA_024DataTable)
      ' Rebinds the column fields to the columns the copy actually holds, so row properties on the
      ' clone index with the clone's own columns.
      cln.InitVars()
      Return cln
    End Function
#End Region 'Clone

    Public Function New_IVA_024Row() As _IVA_024Row
      ' Creates a detached typed row with Sys_Identity already assigned and the other columns at
      ' their defaults. It does not enter the table until Add_IVA_024Row is called.
      Return CType(NewRow, _IVA_024Row)
    End Function

    Public Sub Remove_IVA_024Row(ByVal row As _IVA_024Row)
      ' Rows.Remove takes the row out of the collection entirely, unlike Delete, which leaves it
      ' marked as Deleted.
      Rows.Remove(row)
    End Sub

    Public Sub Add_IVA_024Row(ByVal row As _IVA_024Row)
      ' Rows.Add checks the primary key and the non-nullable columns. A duplicate key triple or an
      ' unset Sys_NumDic makes it throw, and the row stays detached.
      Rows.Add(row)
    End Sub

    Public Function GetEnumerator() As System.Collections.IEnumerator Implements IEnumerable.GetEnumerator
      ' Enumerates Rows, whose items are _IVA_024Row instances, including rows in the Deleted
      ' state. Adding or removing rows during the loop breaks the enumeration.
      Return Rows.GetEnumerator
    End Function

    Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
      ' DataTable calls this for every new row, including NewRow and loading, which is why every
      ' row in this table is an _IVA_024Row and the casts in Item and the row constructor hold.
      Return New _IVA_024Row(builder)
    End Function

    Protected Overrides Function GetRowType() As System.Type
      ' Tells DataTable which type to use when it creates arrays of rows, so those arrays can hold
      ' the typed rows.
      Return GetType(_IVA_024Row)
    End Function

    Public Function FindByKey(ChiavePadre As String, ChiaveCustom As String, _
         Sys_NumArc As String) As _IVA_024Row
      ' The values are passed in the key's column order: ChiavePadre, ChiaveCustom, then
      ' Sys_NumArc. The call returns Nothing when no row matches, and Rows.Find throws
      ' MissingPrimaryKeyException if the table has no primary key.
      Return CType(Rows.Find(New Object() {ChiavePadre,  _
                  ChiaveCustom, Sys_NumArc}), _IVA_024Row)
    End Function
  End Class

#End Region

#Region "Row Class Definition"

  ''' <summary>
  ''' Typed row. Each property reads or writes one column through the table's cached column fields
  ''' and the base helpers.
  ''' </summary>
  <Diagnostics.DebuggerStepThrough()> Public Class _IVA_024Row
    Inherits DataRowBase

    ''' <summary>
    ''' The owning table, cast once so each property can reach its column accessor without repeating
    ''' the cast.
    ''' </summary>
    Private dtIVA_024 As _IVA_024DataTable

    Friend Sub New(ByVal rb As DataRowBuilder)
      MyBase.New(rb)
      ' Me.Table is already set by the row builder. The cast holds because rows are only built by
      ' _IVA_024DataTable.NewRowFromBuilder.
      dtIVA_024 = CType(Me.Table, _IVA_024DataTable)
    End Sub

#Region "Column Get/Set Methods"

    Public Property FLAG() As String
      Get
        ' Passes the current value Me(column), together with the column name, to the base
        ' GetFieldString. If the column field was never bound it is Nothing, and indexing the row
        ' with Nothing throws.
        Return GetFieldString(Me(dtIVA_024.FLAGColumn), dtIVA_024.FLAGColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Hands the current value, the new value and the column name to the base SetField, which
        ' decides how the value is stored. The 1-character MaxLength still applies to what is
        ' stored.
        SetField(Me(dtIVA_024.FLAGColumn), value, dtIVA_024.FLAGColumn.ColumnName)
      End Set
    End Property

    Public Property DatVar() As String
      Get
        Return GetFieldString(Me(dtIVA_024.DatVarColumn), dtIVA_024.DatVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtIVA_024.DatVarColumn), value, dtIVA_024.DatVarColumn.ColumnName)
      End Set
    End Property

    Public Property OraVar() As String
      Get
        Return GetFieldString(Me(dtIVA_024.OraVarColumn), dtIVA_024.OraVarColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtIVA_024.OraVarColumn), value, dtIVA_024.OraVarColumn.ColumnName)
      End Set
    End Property

    Public Property FlagEdit() As String
      Get
        Return GetFieldString(Me(dtIVA_024.FlagEditColumn), dtIVA_024.FlagEditColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtIVA_024.FlagEditColumn), value, dtIVA_024.FlagEditColumn.ColumnName)
      End Set
    End Property

    ''' <summary>
    ''' ChiavePadre is a key column with MaxLength 4. Changing it on an attached row re-checks the
    ''' three-column key, and a duplicate throws a ConstraintException.
    ''' </summary>
    Public Property ChiavePadre() As String
      Get
        Return GetFieldString(Me(dtIVA_024.ChiavePadreColumn), dtIVA_024.ChiavePadreColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtIVA_024.ChiavePadreColumn), value, dtIVA_024.ChiavePadreColumn.ColumnName)
      End Set
    End Property

    Public Property ChiaveCustom() As String
      Get
        Return GetFieldString(Me(dtIVA_024.ChiaveCustomColumn), dtIVA_024.ChiaveCustomColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Second key column, limited to 7 characters; it is subject to the same uniqueness check
        ' as ChiavePadre.
        SetField(Me(dtIVA_024.ChiaveCustomColumn), value, dtIVA_024.ChiaveCustomColumn.ColumnName)
      End Set
    End Property

    Public Property ForzaDati() As String
      Get
        Return GetFieldString(Me(dtIVA_024.ForzaDatiColumn), dtIVA_024.ForzaDatiColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        SetField(Me(dtIVA_024.ForzaDatiColumn), value, dtIVA_024.ForzaDatiColumn.ColumnName)
      End Set
    End Property

    Public Property Calcolo() As Int16
      Get
        Return GetFieldShort(Me(dtIVA_024.CalcoloColumn), dtIVA_024.CalcoloColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Membership is tested as a substring of "0|1". The value 0 gives "0" and 1 gives "1",
        ' both found and stored. The value 2 gives "2" and -1 gives "-1", neither found, so a
        ' message box appears, the stored value stays unchanged, and no exception reaches the
        ' caller.
        If Not "0|1".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_024", value.ToString))
        Else
          SetField(Me(dtIVA_024.CalcoloColumn), value, dtIVA_024.CalcoloColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Scelta() As Int16
      Get
        Return GetFieldShort(Me(dtIVA_024.SceltaColumn), dtIVA_024.SceltaColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Same substring test as Calcolo: only 0 and 1 are stored, and any other value shows the
        ' message box and leaves the field as it was.
        If Not "0|1".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Scelta della tabella IVA_024", value.ToString))
        Else
          SetField(Me(dtIVA_024.SceltaColumn), value, dtIVA_024.SceltaColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property Gen_Crediti() As Decimal
      Get
        ' The parameterless form always passes False as the last argument to GetFieldDec; the
        ' read-only overload below lets the caller choose that flag.
        Return GetFieldDec(Me(dtIVA_024.Gen_CreditiColumn), dtIVA_024.Gen_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Gen_CreditiColumn), value, dtIVA_024.Gen_CreditiColumn.ColumnName)
      End Set
    End Property
    ''' <summary>
    ''' Read-only overload of the same column. It passes bolNegative straight to GetFieldDec, and
    ''' what the flag changes is decided there.
    ''' </summary>
    Public ReadOnly Property Gen_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Gen_CreditiColumn), dtIVA_024.Gen_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Gen_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Gen_DebitiColumn), dtIVA_024.Gen_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Gen_DebitiColumn), value, dtIVA_024.Gen_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Gen_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Gen_DebitiColumn), dtIVA_024.Gen_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Feb_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Feb_CreditiColumn), dtIVA_024.Feb_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Feb_CreditiColumn), value, dtIVA_024.Feb_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Feb_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Feb_CreditiColumn), dtIVA_024.Feb_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Feb_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Feb_DebitiColumn), dtIVA_024.Feb_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Feb_DebitiColumn), value, dtIVA_024.Feb_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Feb_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Feb_DebitiColumn), dtIVA_024.Feb_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Mar_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mar_CreditiColumn), dtIVA_024.Mar_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Mar_CreditiColumn), value, dtIVA_024.Mar_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Mar_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mar_CreditiColumn), dtIVA_024.Mar_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Mar_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mar_DebitiColumn), dtIVA_024.Mar_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Mar_DebitiColumn), value, dtIVA_024.Mar_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Mar_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mar_DebitiColumn), dtIVA_024.Mar_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' Roman-numeral columns use the same pair of read forms and the same setter as the month
    ''' columns.
    ''' </summary>
    Public Property I_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.I_CreditiColumn), dtIVA_024.I_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.I_CreditiColumn), value, dtIVA_024.I_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.I_CreditiColumn), dtIVA_024.I_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.I_DebitiColumn), dtIVA_024.I_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.I_DebitiColumn), value, dtIVA_024.I_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.I_DebitiColumn), dtIVA_024.I_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Apr_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Apr_CreditiColumn), dtIVA_024.Apr_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Apr_CreditiColumn), value, dtIVA_024.Apr_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Apr_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Apr_CreditiColumn), dtIVA_024.Apr_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Apr_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Apr_DebitiColumn), dtIVA_024.Apr_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Apr_DebitiColumn), value, dtIVA_024.Apr_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Apr_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Apr_DebitiColumn), dtIVA_024.Apr_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Mag_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mag_CreditiColumn), dtIVA_024.Mag_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Mag_CreditiColumn), value, dtIVA_024.Mag_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Mag_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mag_CreditiColumn), dtIVA_024.Mag_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Mag_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mag_DebitiColumn), dtIVA_024.Mag_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Mag_DebitiColumn), value, dtIVA_024.Mag_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Mag_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mag_DebitiColumn), dtIVA_024.Mag_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Giu_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Giu_CreditiColumn), dtIVA_024.Giu_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Giu_CreditiColumn), value, dtIVA_024.Giu_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Giu_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Giu_CreditiColumn), dtIVA_024.Giu_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Giu_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Giu_DebitiColumn), dtIVA_024.Giu_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Giu_DebitiColumn), value, dtIVA_024.Giu_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Giu_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Giu_DebitiColumn), dtIVA_024.Giu_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property II_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.II_CreditiColumn), dtIVA_024.II_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.II_CreditiColumn), value, dtIVA_024.II_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property II_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.II_CreditiColumn), dtIVA_024.II_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property II_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.II_DebitiColumn), dtIVA_024.II_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.II_DebitiColumn), value, dtIVA_024.II_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property II_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.II_DebitiColumn), dtIVA_024.II_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Lug_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Lug_CreditiColumn), dtIVA_024.Lug_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Lug_CreditiColumn), value, dtIVA_024.Lug_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Lug_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Lug_CreditiColumn), dtIVA_024.Lug_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Lug_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Lug_DebitiColumn), dtIVA_024.Lug_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Lug_DebitiColumn), value, dtIVA_024.Lug_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Lug_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Lug_DebitiColumn), dtIVA_024.Lug_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ago_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ago_CreditiColumn), dtIVA_024.Ago_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Ago_CreditiColumn), value, dtIVA_024.Ago_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ago_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ago_CreditiColumn), dtIVA_024.Ago_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ago_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ago_DebitiColumn), dtIVA_024.Ago_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Ago_DebitiColumn), value, dtIVA_024.Ago_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ago_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ago_DebitiColumn), dtIVA_024.Ago_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Set_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Set_CreditiColumn), dtIVA_024.Set_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Set_CreditiColumn), value, dtIVA_024.Set_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Set_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Set_CreditiColumn), dtIVA_024.Set_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Set_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Set_DebitiColumn), dtIVA_024.Set_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Set_DebitiColumn), value, dtIVA_024.Set_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Set_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Set_DebitiColumn), dtIVA_024.Set_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property III_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.III_CreditiColumn), dtIVA_024.III_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.III_CreditiColumn), value, dtIVA_024.III_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property III_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.III_CreditiColumn), dtIVA_024.III_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property III_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.III_DebitiColumn), dtIVA_024.III_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.III_DebitiColumn), value, dtIVA_024.III_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property III_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.III_DebitiColumn), dtIVA_024.III_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ott_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ott_CreditiColumn), dtIVA_024.Ott_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Ott_CreditiColumn), value, dtIVA_024.Ott_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ott_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ott_CreditiColumn), dtIVA_024.Ott_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ott_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ott_DebitiColumn), dtIVA_024.Ott_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Ott_DebitiColumn), value, dtIVA_024.Ott_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ott_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ott_DebitiColumn), dtIVA_024.Ott_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Nov_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Nov_CreditiColumn), dtIVA_024.Nov_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Nov_CreditiColumn), value, dtIVA_024.Nov_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Nov_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Nov_CreditiColumn), dtIVA_024.Nov_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Nov_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Nov_DebitiColumn), dtIVA_024.Nov_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Nov_DebitiColumn), value, dtIVA_024.Nov_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Nov_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Nov_DebitiColumn), dtIVA_024.Nov_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Dic_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Dic_CreditiColumn), dtIVA_024.Dic_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Dic_CreditiColumn), value, dtIVA_024.Dic_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Dic_Crediti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Dic_CreditiColumn), dtIVA_024.Dic_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Dic_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Dic_DebitiColumn), dtIVA_024.Dic_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Dic_DebitiColumn), value, dtIVA_024.Dic_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Dic_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Dic_DebitiColumn), dtIVA_024.Dic_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IV_Crediti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IV_CreditiColumn), dtIVA_024.IV_CreditiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.IV_CreditiColumn), value, dtIVA_024.IV_CreditiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IV_Crediti(bolNegative As Boolean) As Decimal
      Get
        ' The overload with bolNegative follows the same pattern for IV_Crediti; only the column
        ' differs.
        Return GetFieldDec(Me(dtIVA_024.IV_CreditiColumn), dtIVA_024.IV_CreditiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IV_Debiti() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IV_DebitiColumn), dtIVA_024.IV_DebitiColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.IV_DebitiColumn), value, dtIVA_024.IV_DebitiColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IV_Debiti(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IV_DebitiColumn), dtIVA_024.IV_DebitiColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Metodo() As Int16
      Get
        Return GetFieldShort(Me(dtIVA_024.MetodoColumn), dtIVA_024.MetodoColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Substring test on "0|1|2|3|4". The values 0 to 4 are accepted, 3 for example. The value
        ' 10 gives "10", which does not occur in the list, so it is rejected with the message box
        ' and the field keeps its value.
        If Not "0|1|2|3|4".Contains(value.ToString) Then
          MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Metodo della tabella IVA_024", value.ToString))
        Else
          SetField(Me(dtIVA_024.MetodoColumn), value, dtIVA_024.MetodoColumn.ColumnName)
        End If
      End Set
    End Property

    Public Property AccDov() As Decimal
      Get
        ' AccDov reads through GetFieldDec like the monthly amounts and also has a bolNegative
        ' overload.
        Return GetFieldDec(Me(dtIVA_024.AccDovColumn), dtIVA_024.AccDovColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.AccDovColumn), value, dtIVA_024.AccDovColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AccDov(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.AccDovColumn), dtIVA_024.AccDovColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CalcIvaPer() As Int16
      Get
        Return GetFieldShort(Me(dtIVA_024.CalcIvaPerColumn), dtIVA_024.CalcIvaPerColumn.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' CalcIvaPer is stored without any check, unlike Calcolo, Scelta and Metodo, so any Int16
        ' value reaches SetField.
        SetField(Me(dtIVA_024.CalcIvaPerColumn), value, dtIVA_024.CalcIvaPerColumn.ColumnName)
      End Set
    End Property

    Public Property IvaPerDovuta() As Decimal
      Get
        ' IvaPerDovuta follows the Decimal pattern: the parameterless read passes False, and the
        ' overload below passes the caller's flag.
        Return GetFieldDec(Me(dtIVA_024.IvaPerDovutaColumn), dtIVA_024.IvaPerDovutaColumn.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.IvaPerDovutaColumn), value, dtIVA_024.IvaPerDovutaColumn.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IvaPerDovuta(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IvaPerDovutaColumn), dtIVA_024.IvaPerDovutaColumn.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' The _F24 Decimal properties repeat the pattern of the unsuffixed Debiti properties, each
    ''' bound to its own _F24 column.
    ''' </summary>
    Public Property Gen_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Gen_Debiti_F24Column), dtIVA_024.Gen_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Gen_Debiti_F24Column), value, dtIVA_024.Gen_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Gen_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Gen_Debiti_F24Column), dtIVA_024.Gen_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Feb_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Feb_Debiti_F24Column), dtIVA_024.Feb_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Feb_Debiti_F24Column), value, dtIVA_024.Feb_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Feb_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Feb_Debiti_F24Column), dtIVA_024.Feb_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Mar_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mar_Debiti_F24Column), dtIVA_024.Mar_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Mar_Debiti_F24Column), value, dtIVA_024.Mar_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Mar_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mar_Debiti_F24Column), dtIVA_024.Mar_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property I_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.I_Debiti_F24Column), dtIVA_024.I_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.I_Debiti_F24Column), value, dtIVA_024.I_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property I_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.I_Debiti_F24Column), dtIVA_024.I_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Apr_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Apr_Debiti_F24Column), dtIVA_024.Apr_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Apr_Debiti_F24Column), value, dtIVA_024.Apr_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Apr_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Apr_Debiti_F24Column), dtIVA_024.Apr_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Mag_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mag_Debiti_F24Column), dtIVA_024.Mag_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Mag_Debiti_F24Column), value, dtIVA_024.Mag_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Mag_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Mag_Debiti_F24Column), dtIVA_024.Mag_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Giu_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Giu_Debiti_F24Column), dtIVA_024.Giu_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Giu_Debiti_F24Column), value, dtIVA_024.Giu_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Giu_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Giu_Debiti_F24Column), dtIVA_024.Giu_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property II_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.II_Debiti_F24Column), dtIVA_024.II_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.II_Debiti_F24Column), value, dtIVA_024.II_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property II_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.II_Debiti_F24Column), dtIVA_024.II_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Lug_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Lug_Debiti_F24Column), dtIVA_024.Lug_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Lug_Debiti_F24Column), value, dtIVA_024.Lug_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Lug_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Lug_Debiti_F24Column), dtIVA_024.Lug_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ago_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ago_Debiti_F24Column), dtIVA_024.Ago_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Ago_Debiti_F24Column), value, dtIVA_024.Ago_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ago_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ago_Debiti_F24Column), dtIVA_024.Ago_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Set_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Set_Debiti_F24Column), dtIVA_024.Set_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Set_Debiti_F24Column), value, dtIVA_024.Set_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Set_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Set_Debiti_F24Column), dtIVA_024.Set_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property III_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.III_Debiti_F24Column), dtIVA_024.III_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.III_Debiti_F24Column), value, dtIVA_024.III_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property III_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.III_Debiti_F24Column), dtIVA_024.III_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Ott_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ott_Debiti_F24Column), dtIVA_024.Ott_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Ott_Debiti_F24Column), value, dtIVA_024.Ott_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Ott_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Ott_Debiti_F24Column), dtIVA_024.Ott_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Nov_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Nov_Debiti_F24Column), dtIVA_024.Nov_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Nov_Debiti_F24Column), value, dtIVA_024.Nov_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Nov_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Nov_Debiti_F24Column), dtIVA_024.Nov_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Dic_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Dic_Debiti_F24Column), dtIVA_024.Dic_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.Dic_Debiti_F24Column), value, dtIVA_024.Dic_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property Dic_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.Dic_Debiti_F24Column), dtIVA_024.Dic_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property IV_Debiti_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IV_Debiti_F24Column), dtIVA_024.IV_Debiti_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.IV_Debiti_F24Column), value, dtIVA_024.IV_Debiti_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IV_Debiti_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IV_Debiti_F24Column), dtIVA_024.IV_Debiti_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    ''' <summary>
    ''' AccDov_F24 mirrors AccDov, with the same two read forms and the same setter.
    ''' </summary>
    Public Property AccDov_F24() As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.AccDov_F24Column), dtIVA_024.AccDov_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.AccDov_F24Column), value, dtIVA_024.AccDov_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property AccDov_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.AccDov_F24Column), dtIVA_024.AccDov_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property CalcIvaPer_F24() As Int16
      Get
        Return GetFieldShort(Me(dtIVA_024.CalcIvaPer_F24Column), dtIVA_024.CalcIvaPer_F24Column.ColumnName)
      End Get
      Set(ByVal value As Int16)
        ' Like CalcIvaPer, the _F24 variant stores any Int16 value without checking it.
        SetField(Me(dtIVA_024.CalcIvaPer_F24Column), value, dtIVA_024.CalcIvaPer_F24Column.ColumnName)
      End Set
    End Property

    Public Property IvaPerDovuta_F24() As Decimal
      Get
        ' IvaPerDovuta_F24 is the last Decimal column and follows the same pattern.
        Return GetFieldDec(Me(dtIVA_024.IvaPerDovuta_F24Column), dtIVA_024.IvaPerDovuta_F24Column.ColumnName, False)
      End Get
      Set(ByVal value As Decimal)
        SetField(Me(dtIVA_024.IvaPerDovuta_F24Column), value, dtIVA_024.IvaPerDovuta_F24Column.ColumnName)
      End Set
    End Property
    Public ReadOnly Property IvaPerDovuta_F24(bolNegative As Boolean) As Decimal
      Get
        Return GetFieldDec(Me(dtIVA_024.IvaPerDovuta_F24Column), dtIVA_024.IvaPerDovuta_F24Column.ColumnName, bolNegative)
      End Get
    End Property
    Public Property Sys_NumArc() As String
      Get
        Return GetFieldString(Me(dtIVA_024.Sys_NumArcColumn), dtIVA_024.Sys_NumArcColumn.ColumnName)
      End Get
      Set(ByVal value As String)
        ' Third key column, limited to 3 characters. Changing it on an attached row re-checks the
        ' three-column key.
        SetField(Me(dtIVA_024.Sys_NumArcColumn), value, dtIVA_024.Sys_NumArcColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_Identity() As Int32
      Get
        ' GetFieldInt reads the auto-incremented value that NewRow assigned to Sys_Identity.
        Return GetFieldInt(Me(dtIVA_024.Sys_IdentityColumn), dtIVA_024.Sys_IdentityColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        ' Overwrites the auto-incremented value. Sys_Identity is not part of the key, so no
        ' constraint in this table rejects a duplicate value here.
        SetField(Me(dtIVA_024.Sys_IdentityColumn), value, dtIVA_024.Sys_IdentityColumn.ColumnName)
      End Set
    End Property
    Public Property Sys_NumDic() As Int32
      Get
        Return GetFieldInt(Me(dtIVA_024.Sys_NumDicColumn), dtIVA_024.Sys_NumDicColumn.ColumnName)
      End Get
      Set(ByVal value As Int32)
        ' Must be set before the row is added, because the column does not allow null and has no
        ' default.
        SetField(Me(dtIVA_024.Sys_NumDicColumn), value, dtIVA_024.Sys_NumDicColumn.ColumnName)
      End Set
    End Property


#End Region 'Column Get/Set Methods

  End Class

#End Region 'Row Class Definition

End Class
