Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraIva
    Inherits DataSetBase

#Region " Class Member Declarations "
#End Region

#Region " Costruzione - Distruzione "
#End Region

#Region " TypeOf Table "

    Partial Public Class X805AEDataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Members "
#End Region

#Region " Costruzione - Distruzione "
#End Region

#Region " ClonaTable "
#End Region

#Region " TypeOf Row "
#End Region

#Region " TypeOf RowChangeEvent "
#End Region

#Region " Metodi e Funzioni "

#Region " InitClass "

        ''' <summary>
        ''' Builds every column of the table and adds it to the base Columns collection. The order
        ''' of the Columns.Add calls sets each column's ordinal, so inserting, removing or moving a
        ''' block shifts the index of every column after it. Every column gets the same five
        ''' extended property keys, even where a key seems unused, such as ExtLenDec on string and
        ''' Boolean columns. Code that reads this metadata column by column can therefore expect all
        ''' five keys, and a new column should add all five as well. Calling this method a second
        ''' time on the same table fails at the first Columns.Add, because a DataTable rejects a
        ''' column whose name it already holds with a DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()

            ' This is the only string column without a MaxLength, so the table enforces no length
            ' on it. Its ExtLenCampoOrg of 0 matches that. It is also the only column whose
            ' ExtTipoCampoOrg is 0.
            dcX805_DBIVA2023TCO = New System.Data.DataColumn("X805_DBIVA2023TCO", GetType(String), Nothing, System.Data.MappingType.Element)
            ' ExtendedProperties is a Hashtable-based PropertyCollection, so adding the same key
            ' twice to one column throws an ArgumentException. Each key is added exactly once per
            ' column here.
            dcX805_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            ' A reader that sizes a field or buffer from ExtLenCampoOrg gets 0 for this column, so
            ' it has to handle a zero width here rather than expect every column to report a
            ' positive one.
            dcX805_DBIVA2023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 on every column this method builds, whether String, Boolean or
            ' Decimal. The key on its own therefore tells no column apart from another, and it
            ' does not separate a numeric column from a text one.
            dcX805_DBIVA2023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            ' ExtTipoValidita is 0 on all 65 columns as well. Of the five keys, only
            ' ExtTipoCampoOrg, ExtLenCampoOrg and ExtDescrizioneOrg ever differ from one column to
            ' the next.
            dcX805_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The DataTable neither reads nor checks extended properties. This description is
            ' stored exactly as written, and only code that asks for the ExtDescrizioneOrg key
            ' ever sees it.
            dcX805_DBIVA2023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "DATI PROVENIENTI DA ANTIELUSIONE")
            ' Columns are added one by one in this fixed order: 8 leading columns, then 36 monthly
            ' and 16 quarterly columns, then 5 summary columns, 65 in all. If the table holds no
            ' columns before this method runs, this first one takes index 0 and X805_L23 takes
            ' index 64.
            MyBase.Columns.Add(dcX805_DBIVA2023TCO)

            ' MaxLength is enforced when a value is assigned. A two-character string is rejected
            ' with an ArgumentException rather than truncated. ExtLenCampoOrg repeats the same
            ' limit as metadata only, and changing one without the other lets the two disagree.
            dcX805_FLAG = New System.Data.DataColumn("X805_FLAG", GetType(String), Nothing, System.Data.MappingType.Element)
            ' MaxLength counts every character, spaces included: "A" fits, "A " does not, and an
            ' empty string is accepted. AllowDBNull keeps its default of True, so DBNull is
            ' accepted as well, and MaxLength never forces a value to be present.
            dcX805_FLAG.MaxLength = 1
            ' Literals such as 4 are Integer in Visual Basic, so every numeric key holds a boxed
            ' Integer. A DirectCast of that Object to Short or Long fails at run time, while CInt
            ' or CType converts it.
            dcX805_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            ' On the fixed-length String columns ExtLenCampoOrg equals MaxLength: 1 and 1 here, 2
            ' and 2 for X805_Chiave, 16 and 16 for X805_CodFis, and 1 and 1 for the other
            ' one-character columns.
            dcX805_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")
            ' The field and the Columns collection refer to the same DataColumn object. A property
            ' set later through this field, such as MaxLength, therefore changes the very column
            ' the table validates against.
            MyBase.Columns.Add(dcX805_FLAG)

            ' Two characters at most. A three-character value fails on assignment.
            dcX805_Chiave = New System.Data.DataColumn("X805_Chiave", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX805_Chiave.MaxLength = 2
            ' ExtTipoCampoOrg is 4 here and on every Boolean column. Among the String columns it
            ' is 4 on all but two: X805_DBIVA2023TCO carries 0, and X805_TipoDich carries 2, the
            ' value the Decimal columns carry.
            dcX805_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX805_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' This description is the English word KEY, while the four key-part descriptions that
            ' follow contain CHIAVE. A search of descriptions for either word finds only one of
            ' the two sets.
            dcX805_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            MyBase.Columns.Add(dcX805_Chiave)

            ' With MaxLength 16, a 17-character value is rejected on assignment. The description
            ' marks this column as part of a key, together with SubIns, TipoDich and Simulazione.
            ' This method sets no PrimaryKey or UniqueConstraint, however, so the table accepts
            ' two rows with the same combination of those four values.
            dcX805_CodFis = New System.Data.DataColumn("X805_CodFis", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX805_CodFis.MaxLength = 16
            dcX805_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX805_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The spaces inside this description are part of the stored string. An exact
            ' comparison against a trimmed or reformatted text such as "CODICE FISCALE ( CHIAVE )"
            ' does not match.
            dcX805_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE         ( CHIAVE )")
            ' Together with X805_SubIns, X805_TipoDich and X805_Simulazione, this column is one of
            ' four consecutive columns, at indexes 3 to 6 when counted from the first column this
            ' method adds, whose descriptions contain CHIAVE.
            MyBase.Columns.Add(dcX805_CodFis)

            ' Second key part by its description. It is one character wide and enforced by
            ' MaxLength.
            dcX805_SubIns = New System.Data.DataColumn("X805_SubIns", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX805_SubIns.MaxLength = 1
            dcX805_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The padding in this description lines its "( CHIAVE )" part up with the X805_CodFis
            ' and X805_TipoDich descriptions. An exact match has to keep that padding too.
            dcX805_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO  ( CHIAVE )")
            MyBase.Columns.Add(dcX805_SubIns)

            ' One-character string. MaxLength rejects anything longer when it is assigned.
            dcX805_TipoDich = New System.Data.DataColumn("X805_TipoDich", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX805_TipoDich.MaxLength = 1
            ' This is the only String column with ExtTipoCampoOrg 2, the value every Decimal
            ' column has. Code that groups columns by this key puts it with the amounts, yet the
            ' DataTable still stores it as a String and rejects a second character.
            dcX805_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE     ( CHIAVE )")
            ' Index 5 from the first column this method adds. Its one-character limit comes from
            ' MaxLength, not from the 2 in ExtTipoCampoOrg.
            MyBase.Columns.Add(dcX805_TipoDich)

            ' DefaultValue False means NewRow yields False here instead of DBNull, so a row where
            ' this flag was never set reads as not simulated. ExtLenCampoOrg 1 describes a
            ' one-character source field, but the column itself stores only True or False.
            dcX805_Simulazione = New System.Data.DataColumn("X805_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' DefaultValue fills the column only in a row created by NewRow. A DBNull assigned on
            ' purpose afterwards is still stored, because AllowDBNull stays True, so a reader of
            ' this flag should not rule DBNull out.
            dcX805_Simulazione.DefaultValue = False
            ' Every Boolean column carries ExtTipoCampoOrg 4 and ExtLenCampoOrg 1, the same pair
            ' as the one-character String columns. These keys therefore do not show that the
            ' stored type is Boolean; only the column's DataType does.
            dcX805_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The description speaks of marking with an X, but the column is Boolean. Assigning
            ' the String "X", or "1", fails conversion, and the row rejects it with an
            ' ArgumentException, while True, False, "True" and "False" are stored.
            dcX805_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            ' Index 6, the last of the four columns whose descriptions mention CHIAVE.
            ' X805_PronSta follows at 7.
            MyBase.Columns.Add(dcX805_Simulazione)

            ' Unlike the period flags, this one is a String and not a Boolean. Any single
            ' character is stored as given, and nothing in the column restricts it to a particular
            ' marker.
            dcX805_PronSta = New System.Data.DataColumn("X805_PronSta", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX805_PronSta.MaxLength = 1
            dcX805_PronSta.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_PronSta.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_PronSta.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_PronSta.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_PronSta.ExtendedProperties.Add("ExtDescrizioneOrg", "DICHIARAZIONE CHIUSA")
            ' Index 7, the last of the eight leading columns. The first period block starts at
            ' index 8.
            MyBase.Columns.Add(dcX805_PronSta)

            ' The period amount columns are Decimal with no DefaultValue, so a new row holds
            ' DBNull in each of them until it is assigned. Code that sums or compares them has to
            ' treat DBNull apart from zero. ExtLenCampoOrg 15 and ExtLenDec 2 are metadata only,
            ' because a Decimal column neither rounds nor limits precision: 1234.567 stays
            ' 1234.567 in the row.
            dcX805_Gen_Crediti = New System.Data.DataColumn("X805_Gen_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' Every Decimal column carries ExtTipoCampoOrg 2. ExtLenCampoOrg is 15 on the 32
            ' period amounts, 24 monthly and 8 quarterly, and on X805_AccDov, but 12 on X805_L21,
            ' X805_L31 and X805_L23.
            dcX805_Gen_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Gen_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Gen_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Gen_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' All 16 period Crediti columns, twelve monthly and four quarterly, share the
            ' description "Crediti". Only the column name tells which period a value belongs to.
            dcX805_Gen_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Gen_Crediti)

            ' Each Debiti column is independent of the Crediti column for the same period. The
            ' expression argument is Nothing, so no net balance is derived inside the table, and
            ' any difference must be computed by whoever reads the row.
            dcX805_Gen_Debiti = New System.Data.DataColumn("X805_Gen_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            ' No constraint on this column or on its Crediti partner rejects a negative amount:
            ' -150.00 is stored as given, and any rule on the sign is left to the code that fills
            ' the row.
            dcX805_Gen_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Gen_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Gen_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Gen_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Gen_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            ' Reading an unset amount with CDec(row("X805_Gen_Debiti")) throws
            ' InvalidCastException, because the value is DBNull. DataTable.Compute with Sum skips
            ' DBNull rows instead, and Count counts only rows whose value is not DBNull.
            MyBase.Columns.Add(dcX805_Gen_Debiti)

            ' The per-period Sub flag is Boolean with DefaultValue False, so unset periods read as
            ' not ticked rather than DBNull. Every period block below repeats this same pattern.
            dcX805_Gen_Sub = New System.Data.DataColumn("X805_Gen_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Gen_Sub.DefaultValue = False
            dcX805_Gen_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Gen_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Gen_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Gen_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' This description reads "Barrature", while every other Sub column's description reads
            ' "Barratura". An exact text match on the description finds this column under one
            ' spelling and the other eleven monthly and four quarterly Sub columns under the
            ' other.
            dcX805_Gen_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barrature SubFornitori (X)")
            ' Index 10, the end of the first month's three columns. The next month starts at 11.
            MyBase.Columns.Add(dcX805_Gen_Sub)

            ' Each month repeats the same three columns in the same order, Crediti, Debiti and
            ' Sub. A month's Crediti therefore sits three indexes after the previous month's: 8,
            ' 11 and 14 in the first group.
            dcX805_Feb_Crediti = New System.Data.DataColumn("X805_Feb_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Feb_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Feb_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Feb_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Feb_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Feb_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            ' Decimal columns are mapped as elements, so WriteXml writes one child element for
            ' each amount that is set and omits the element for any amount still DBNull. A row
            ' with only Crediti set has no Debiti element.
            MyBase.Columns.Add(dcX805_Feb_Crediti)

            ' Zero and DBNull are different states in this column. An assigned 0 is written out by
            ' WriteXml and counted by Compute's Count, while an unset value is neither written nor
            ' counted.
            dcX805_Feb_Debiti = New System.Data.DataColumn("X805_Feb_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Feb_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Feb_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Feb_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Feb_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Feb_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Feb_Debiti)

            ' An unset Sub flag holds False, not DBNull, so WriteXml writes it as false, whereas
            ' an unset amount in the same month is left out.
            dcX805_Feb_Sub = New System.Data.DataColumn("X805_Feb_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Feb_Sub.DefaultValue = False
            dcX805_Feb_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Feb_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Feb_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Feb_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Feb_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            ' Index 13, closing the second month of the first group.
            MyBase.Columns.Add(dcX805_Feb_Sub)

            ' Third month of the first group, at indexes 14 to 16.
            dcX805_Mar_Crediti = New System.Data.DataColumn("X805_Mar_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Mar_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Mar_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Mar_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Mar_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Mar_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Mar_Crediti)

            dcX805_Mar_Debiti = New System.Data.DataColumn("X805_Mar_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Mar_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Mar_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Mar_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Mar_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Mar_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Mar_Debiti)

            dcX805_Mar_Sub = New System.Data.DataColumn("X805_Mar_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Mar_Sub.DefaultValue = False
            dcX805_Mar_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Mar_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Mar_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Mar_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Mar_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_Mar_Sub)

            dcX805_I_Crediti = New System.Data.DataColumn("X805_I_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_I_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_I_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_I_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_I_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_I_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_I_Crediti)

            ' Quarter Debiti follows the same Decimal rules as the monthly amounts: DBNull until
            ' set, no rounding to two decimals, and no check against ExtLenCampoOrg 15.
            dcX805_I_Debiti = New System.Data.DataColumn("X805_I_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_I_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_I_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_I_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_I_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_I_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_I_Debiti)

            ' Quarter-level Sub flag, kept apart from the monthly Sub flags. Setting a month does
            ' not set the quarter.
            dcX805_I_Sub = New System.Data.DataColumn("X805_I_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_I_Sub.DefaultValue = False
            dcX805_I_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_I_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_I_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_I_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_I_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_I_Sub)

            ' Only the four quarter blocks have a Liq column; the monthly blocks do not. It
            ' defaults to False like the other Boolean flags.
            dcX805_I_Liq = New System.Data.DataColumn("X805_I_Liq", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_I_Liq.DefaultValue = False
            dcX805_I_Liq.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_I_Liq.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_I_Liq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_I_Liq.ExtendedProperties.Add("ExtTipoValidita", 0)
            ' The Liq description is the same on all four quarters. As with Crediti and Debiti,
            ' only the column name tells which quarter a flag belongs to.
            dcX805_I_Liq.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Liquidazione anticipata(X)")
            ' Index 20. Because each group spans 13 columns, the month groups start 13 indexes
            ' apart, at 8, 21, 34 and 47.
            MyBase.Columns.Add(dcX805_I_Liq)

            ' Second group of three months, ahead of quarter II.
            dcX805_Apr_Crediti = New System.Data.DataColumn("X805_Apr_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Apr_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Apr_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Apr_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Apr_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Apr_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            ' Index 21, 13 after X805_Gen_Crediti. Mag_Crediti and Giu_Crediti follow at 24 and
            ' 27.
            MyBase.Columns.Add(dcX805_Apr_Crediti)

            dcX805_Apr_Debiti = New System.Data.DataColumn("X805_Apr_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Apr_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Apr_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Apr_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Apr_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Apr_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Apr_Debiti)

            dcX805_Apr_Sub = New System.Data.DataColumn("X805_Apr_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Apr_Sub.DefaultValue = False
            dcX805_Apr_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Apr_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Apr_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Apr_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Apr_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            ' Index 23. Each monthly Sub flag is a separate column, so ticking one month leaves
            ' the other months of the group at their own values.
            MyBase.Columns.Add(dcX805_Apr_Sub)

            dcX805_Mag_Crediti = New System.Data.DataColumn("X805_Mag_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Mag_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Mag_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Mag_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Mag_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Mag_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Mag_Crediti)

            dcX805_Mag_Debiti = New System.Data.DataColumn("X805_Mag_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Mag_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Mag_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Mag_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Mag_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Mag_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Mag_Debiti)

            dcX805_Mag_Sub = New System.Data.DataColumn("X805_Mag_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Mag_Sub.DefaultValue = False
            dcX805_Mag_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Mag_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Mag_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Mag_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Mag_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_Mag_Sub)

            ' Last month of the second group. Quarter II follows.
            dcX805_Giu_Crediti = New System.Data.DataColumn("X805_Giu_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Giu_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Giu_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Giu_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Giu_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Giu_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Giu_Crediti)

            dcX805_Giu_Debiti = New System.Data.DataColumn("X805_Giu_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Giu_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Giu_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Giu_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Giu_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Giu_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Giu_Debiti)

            dcX805_Giu_Sub = New System.Data.DataColumn("X805_Giu_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Giu_Sub.DefaultValue = False
            dcX805_Giu_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Giu_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Giu_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Giu_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Giu_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            ' Index 29, the last monthly column before the quarter II block at indexes 30 to 33.
            MyBase.Columns.Add(dcX805_Giu_Sub)

            ' The quarter II amounts are stored apart from Apr, Mag and Giu, with no expression
            ' tying them to those months.
            dcX805_II_Crediti = New System.Data.DataColumn("X805_II_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_II_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_II_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_II_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_II_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_II_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            ' Index 30. The quarter Crediti columns fall at 17, 30, 43 and 56, again 13 apart.
            MyBase.Columns.Add(dcX805_II_Crediti)

            dcX805_II_Debiti = New System.Data.DataColumn("X805_II_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_II_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_II_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_II_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_II_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_II_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_II_Debiti)

            dcX805_II_Sub = New System.Data.DataColumn("X805_II_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_II_Sub.DefaultValue = False
            dcX805_II_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_II_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_II_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_II_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_II_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_II_Sub)

            ' Quarter II Liq flag, defaulting to False.
            dcX805_II_Liq = New System.Data.DataColumn("X805_II_Liq", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_II_Liq.DefaultValue = False
            dcX805_II_Liq.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_II_Liq.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_II_Liq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_II_Liq.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_II_Liq.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Liquidazione anticipata(X)")
            ' Index 33. The third group of months starts at 34.
            MyBase.Columns.Add(dcX805_II_Liq)

            ' Third group of three months, ahead of quarter III.
            dcX805_Lug_Crediti = New System.Data.DataColumn("X805_Lug_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Lug_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Lug_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Lug_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Lug_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Lug_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            ' Index 34. Lug, Ago and Set Crediti sit at 34, 37 and 40, so any ordinal access
            ' within this group steps by three.
            MyBase.Columns.Add(dcX805_Lug_Crediti)

            dcX805_Lug_Debiti = New System.Data.DataColumn("X805_Lug_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Lug_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Lug_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Lug_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Lug_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Lug_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Lug_Debiti)

            dcX805_Lug_Sub = New System.Data.DataColumn("X805_Lug_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Lug_Sub.DefaultValue = False
            dcX805_Lug_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Lug_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Lug_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Lug_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Lug_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_Lug_Sub)

            dcX805_Ago_Crediti = New System.Data.DataColumn("X805_Ago_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Ago_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Ago_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Ago_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Ago_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Ago_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Ago_Crediti)

            dcX805_Ago_Debiti = New System.Data.DataColumn("X805_Ago_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Ago_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Ago_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Ago_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Ago_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Ago_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Ago_Debiti)

            dcX805_Ago_Sub = New System.Data.DataColumn("X805_Ago_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Ago_Sub.DefaultValue = False
            dcX805_Ago_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Ago_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Ago_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Ago_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Ago_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_Ago_Sub)

            ' Last month of the third group. Quarter III follows.
            dcX805_Set_Crediti = New System.Data.DataColumn("X805_Set_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Set_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Set_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Set_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Set_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Set_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Set_Crediti)

            dcX805_Set_Debiti = New System.Data.DataColumn("X805_Set_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Set_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Set_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Set_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Set_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Set_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Set_Debiti)

            dcX805_Set_Sub = New System.Data.DataColumn("X805_Set_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Set_Sub.DefaultValue = False
            dcX805_Set_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Set_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Set_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Set_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Set_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            ' Index 42, closing the third group before quarter III at indexes 43 to 46.
            MyBase.Columns.Add(dcX805_Set_Sub)

            ' The quarter III amounts are stored apart from Lug, Ago and Set.
            dcX805_III_Crediti = New System.Data.DataColumn("X805_III_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_III_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_III_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_III_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_III_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_III_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_III_Crediti)

            dcX805_III_Debiti = New System.Data.DataColumn("X805_III_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_III_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_III_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_III_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_III_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_III_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_III_Debiti)

            dcX805_III_Sub = New System.Data.DataColumn("X805_III_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_III_Sub.DefaultValue = False
            dcX805_III_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_III_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_III_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_III_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_III_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_III_Sub)

            ' Quarter III Liq flag, defaulting to False.
            dcX805_III_Liq = New System.Data.DataColumn("X805_III_Liq", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_III_Liq.DefaultValue = False
            dcX805_III_Liq.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_III_Liq.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_III_Liq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_III_Liq.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_III_Liq.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Liquidazione anticipata(X)")
            ' Index 46. Only the fourth month group and quarter IV remain before the summary
            ' columns.
            MyBase.Columns.Add(dcX805_III_Liq)

            ' Last group of three months, ahead of quarter IV.
            dcX805_Ott_Crediti = New System.Data.DataColumn("X805_Ott_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Ott_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Ott_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Ott_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Ott_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Ott_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            ' Index 47. Ott, Nov and Dic Crediti sit at 47, 50 and 53.
            MyBase.Columns.Add(dcX805_Ott_Crediti)

            dcX805_Ott_Debiti = New System.Data.DataColumn("X805_Ott_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Ott_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Ott_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Ott_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Ott_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Ott_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Ott_Debiti)

            dcX805_Ott_Sub = New System.Data.DataColumn("X805_Ott_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Ott_Sub.DefaultValue = False
            dcX805_Ott_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Ott_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Ott_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Ott_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Ott_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_Ott_Sub)

            dcX805_Nov_Crediti = New System.Data.DataColumn("X805_Nov_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Nov_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Nov_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Nov_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Nov_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Nov_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Nov_Crediti)

            dcX805_Nov_Debiti = New System.Data.DataColumn("X805_Nov_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Nov_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Nov_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Nov_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Nov_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Nov_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Nov_Debiti)

            dcX805_Nov_Sub = New System.Data.DataColumn("X805_Nov_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Nov_Sub.DefaultValue = False
            dcX805_Nov_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Nov_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Nov_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Nov_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Nov_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_Nov_Sub)

            ' Last month of the year. Quarter IV closes the period blocks.
            dcX805_Dic_Crediti = New System.Data.DataColumn("X805_Dic_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Dic_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Dic_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Dic_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Dic_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Dic_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            MyBase.Columns.Add(dcX805_Dic_Crediti)

            dcX805_Dic_Debiti = New System.Data.DataColumn("X805_Dic_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_Dic_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_Dic_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_Dic_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Dic_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Dic_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_Dic_Debiti)

            dcX805_Dic_Sub = New System.Data.DataColumn("X805_Dic_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_Dic_Sub.DefaultValue = False
            dcX805_Dic_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Dic_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Dic_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Dic_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Dic_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            ' Index 55, the last monthly column. All twelve monthly Sub flags default to False on
            ' their own and are not tied to the quarter Sub flags.
            MyBase.Columns.Add(dcX805_Dic_Sub)

            ' The quarter IV amounts are stored apart from Ott, Nov and Dic.
            dcX805_IV_Crediti = New System.Data.DataColumn("X805_IV_Crediti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_IV_Crediti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_IV_Crediti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_IV_Crediti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_IV_Crediti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_IV_Crediti.ExtendedProperties.Add("ExtDescrizioneOrg", "Crediti")
            ' Index 56, opening quarter IV at indexes 56 to 59.
            MyBase.Columns.Add(dcX805_IV_Crediti)

            dcX805_IV_Debiti = New System.Data.DataColumn("X805_IV_Debiti", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_IV_Debiti.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_IV_Debiti.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_IV_Debiti.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_IV_Debiti.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_IV_Debiti.ExtendedProperties.Add("ExtDescrizioneOrg", "Debiti")
            MyBase.Columns.Add(dcX805_IV_Debiti)

            dcX805_IV_Sub = New System.Data.DataColumn("X805_IV_Sub", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_IV_Sub.DefaultValue = False
            dcX805_IV_Sub.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_IV_Sub.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_IV_Sub.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_IV_Sub.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_IV_Sub.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura SubFornitori (X)")
            MyBase.Columns.Add(dcX805_IV_Sub)

            ' Quarter IV Liq flag, and the last column of the period blocks. The summary columns
            ' start after it.
            dcX805_IV_Liq = New System.Data.DataColumn("X805_IV_Liq", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX805_IV_Liq.DefaultValue = False
            dcX805_IV_Liq.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_IV_Liq.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_IV_Liq.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_IV_Liq.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_IV_Liq.ExtendedProperties.Add("ExtDescrizioneOrg", "Barratura Liquidazione anticipata(X)")
            ' Index 59. The table has 21 Boolean columns in all, X805_Simulazione, 12 monthly Sub,
            ' 4 quarterly Sub and 4 Liq flags, and each defaults to False, so a new row reads
            ' False in every one of them.
            MyBase.Columns.Add(dcX805_IV_Liq)

            ' Single amount outside the period blocks. It uses the same 15 and 2 metadata and
            ' holds DBNull until it is set.
            dcX805_AccDov = New System.Data.DataColumn("X805_AccDov", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_AccDov.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_AccDov.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX805_AccDov.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_AccDov.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_AccDov.ExtendedProperties.Add("ExtDescrizioneOrg", "Acconto dovuto")
            ' Index 60, the first of the five summary columns at indexes 60 to 64. Unlike the
            ' period amounts, it has no Sub or Liq flag beside it.
            MyBase.Columns.Add(dcX805_AccDov)

            ' ExtLenCampoOrg is 12 here, not the 15 used by the period amounts. A value that fits
            ' a period column's metadata can exceed this one, and the Decimal column does not
            ' check it.
            dcX805_L21 = New System.Data.DataColumn("X805_L21", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_L21.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_L21.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX805_L21.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_L21.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_L21.ExtendedProperties.Add("ExtDescrizioneOrg", "VL21 Ammontare crediti")
            ' Index 61. Like every other amount here, it stays DBNull in a new row until something
            ' assigns it.
            MyBase.Columns.Add(dcX805_L21)

            ' Paired with X805_L21 and sharing its 12-position metadata. Like the period columns,
            ' the two are not linked by any expression.
            dcX805_L31 = New System.Data.DataColumn("X805_L31", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_L31.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_L31.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX805_L31.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_L31.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_L31.ExtendedProperties.Add("ExtDescrizioneOrg", "VL31 Ammontare debiti")
            ' Index 62. Reading X805_L21 and X805_L31 together needs a DBNull check on each,
            ' because one can be set while the other is still DBNull.
            MyBase.Columns.Add(dcX805_L31)

            ' One-character string with its length enforced by MaxLength. It sits between X805_L31
            ' and X805_L23, so ordinal access to the summary amounts cannot assume they are
            ' contiguous.
            dcX805_Provenienza = New System.Data.DataColumn("X805_Provenienza", GetType(String), Nothing, System.Data.MappingType.Element)
            dcX805_Provenienza.MaxLength = 1
            ' ExtTipoCampoOrg 4 with ExtLenCampoOrg 1 gives this column the same metadata pair as
            ' X805_FLAG, X805_SubIns and X805_PronSta.
            dcX805_Provenienza.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX805_Provenienza.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX805_Provenienza.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_Provenienza.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_Provenienza.ExtendedProperties.Add("ExtDescrizioneOrg", "Li.Pe ult.trim. giÓ scar.Antielusione")
            ' Index 63, the last String column. Only X805_L23 follows.
            MyBase.Columns.Add(dcX805_Provenienza)

            ' Last column added. Appending new columns after this one leaves every existing
            ' ordinal unchanged.
            dcX805_L23 = New System.Data.DataColumn("X805_L23", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            dcX805_L23.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX805_L23.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            dcX805_L23.ExtendedProperties.Add("ExtLenDec", 2)
            dcX805_L23.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX805_L23.ExtendedProperties.Add("ExtDescrizioneOrg", "VL23 Int. dovuti liquidazioni trim.")
            ' Index 64. If the table was empty before this method ran, Columns.Count is 65 after
            ' this call, and a later Columns.Add takes index 65.
            MyBase.Columns.Add(dcX805_L23)

        End Sub

#End Region

#End Region

    End Class


#End Region

End Class
