' Builds the column layout of one table nested in a typed data set. InitClass creates each column
' with its CLR type, and for text columns a maximum length, then appends it to the base column
' collection. Column ordinals follow the order of the Add calls, so this sequence is the
' positional layout that any index-based reader or writer of the table sees. Most columns are left
' nullable; only Sys_Identity and Sys_NumDic are set non-nullable explicitly. A three-column
' unique primary key is declared last. The imported namespace supplies DataSetBase and
' DataTableBase, the bases the data set and its table extend.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_019
    Inherits DataSetBase

    Partial Public Class _IVA_019DataTable
        Inherits DataTableBase
        Implements IEnumerable

        ''' <summary>
        ''' Builds the whole schema in one pass, and the order matters: the constraint at the end
        ''' can only reference columns already in this table's collection. Every column is created
        ''' with a Nothing expression, so none is computed, and with MappingType.Element, so
        ''' WriteXml writes each value as a child element of the row rather than as an attribute.
        ''' Running this a second time on the same table raises a DuplicateNameException at the
        ''' first repeated column name.
        ''' </summary>
        Private Sub InitClass()
            ' One-character text column. A value such as "S" is accepted. A two-character value
            ' raises an ArgumentException when it is committed to the row, because the DataColumn
            ' enforces MaxLength on string values.
            Me.dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcFLAG.MaxLength = 1
            MyBase.Columns.Add(Me.dcFLAG)

            ' Six-character limit: six characters fit and a seventh is rejected. The column is
            ' plain text, so no parsing or format check happens at this level.
            Me.dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            Me.dcDatVar.MaxLength = 6
            MyBase.Columns.Add(Me.dcDatVar)

            ' Four-character text. As with every string column here, DBNull is allowed because
            ' AllowDBNull keeps its default of True.
            Me.dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            Me.dcOraVar.MaxLength = 4
            MyBase.Columns.Add(Me.dcOraVar)

            ' Another one-character text column with the same MaxLength rule as FLAG.
            Me.dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            Me.dcFlagEdit.MaxLength = 1
            MyBase.Columns.Add(Me.dcFlagEdit)

            ' First of two columns tagged with the "PK" extended property. ADO.NET does not act on
            ' ExtendedProperties; the tag is only metadata for code that reads it. The key is
            ' enforced solely by the UniqueConstraint added at the end of this method.
            Me.dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            Me.dcChiavePadre.MaxLength = 4
            Me.dcChiavePadre.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiavePadre)

            ' Second "PK"-tagged column, limited to seven characters. With ChiavePadre and
            ' Sys_NumArc it forms the composite key declared at the end. A given ChiavePadre and
            ' ChiaveCustom pair can therefore repeat only across rows whose Sys_NumArc values
            ' differ.
            Me.dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            Me.dcChiaveCustom.MaxLength = 7
            Me.dcChiaveCustom.ExtendedProperties.Add("PK", True)
            MyBase.Columns.Add(Me.dcChiaveCustom)

            ' One-character text column that is nullable and not part of the key.
            Me.dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            Me.dcForzaDati.MaxLength = 1
            MyBase.Columns.Add(Me.dcForzaDati)

            ' Short (Int16) column, so it holds whole numbers from -32768 to 32767. Assigning
            ' 40000 does not wrap around; the column storage fails the conversion and raises an
            ' ArgumentException.
            Me.dcCalcL = New DataColumn("CalcL", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcL)

            ' This is the first of many Long (Int64) columns. They store whole numbers only.
            ' Amounts that need a fractional part use the Decimal columns defined further down.
            Me.dcL1 = New DataColumn("L1", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL1)

            Me.dcL2 = New DataColumn("L2", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL2)

            Me.dcL3 = New DataColumn("L3", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL3)

            Me.dcL4 = New DataColumn("L4", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL4)

            Me.dcL8 = New DataColumn("L8", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL8)

            ' Three Long columns with the L8 prefix are added right after L8, so their ordinals
            ' are adjacent. The schema links none of their values to L8. Any sum or split among
            ' them must be maintained by the code that fills the row.
            Me.dcL8_DiCuiCred = New DataColumn("L8_DiCuiCred", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL8_DiCuiCred)

            Me.dcL8_DaIvaAnnoPrec = New DataColumn("L8_DaIvaAnnoPrec", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL8_DaIvaAnnoPrec)

            Me.dcL8_DiCuiEcc = New DataColumn("L8_DiCuiEcc", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL8_DiCuiEcc)

            ' L9daVH and L9Altro are added before L9. L9 has no expression, so the table never
            ' derives it from these two columns; it holds whatever value is stored.
            Me.dcL9daVH = New DataColumn("L9daVH", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL9daVH)

            Me.dcL9Altro = New DataColumn("L9Altro", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL9Altro)

            Me.dcL9 = New DataColumn("L9", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL9)

            ' Short column placed just before L10. The same position rule applies to CalcL11
            ' before L11c1 and L11c2.
            Me.dcCalcL10 = New DataColumn("CalcL10", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcL10)

            Me.dcL10 = New DataColumn("L10", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL10)

            Me.dcCalcL11 = New DataColumn("CalcL11", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcL11)

            ' Two Long columns with c1 and c2 suffixes sit side by side. Their ordinals are
            ' consecutive, which matters to any code that walks the columns by index.
            Me.dcL11c1 = New DataColumn("L11c1", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL11c1)

            Me.dcL11c2 = New DataColumn("L11c2", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL11c2)

            ' Ten consecutive Long columns, L20 through L29, begin here. Inserting a new column
            ' anywhere in this run would shift the ordinal of every column after it, including the
            ' key columns at the end.
            Me.dcL20 = New DataColumn("L20", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL20)

            Me.dcL21 = New DataColumn("L21", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL21)

            Me.dcL22 = New DataColumn("L22", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL22)

            Me.dcL23 = New DataColumn("L23", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL23)

            Me.dcL24 = New DataColumn("L24", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL24)

            Me.dcL25 = New DataColumn("L25", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL25)

            Me.dcL26 = New DataColumn("L26", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL26)

            Me.dcL27 = New DataColumn("L27", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL27)

            Me.dcL28 = New DataColumn("L28", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL28)

            Me.dcL29 = New DataColumn("L29", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL29)

            ' Short column added directly before the L30 group of Long columns.
            Me.dcFlagL30Dovuta = New DataColumn("FlagL30Dovuta", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagL30Dovuta)

            Me.dcL30Dovuta = New DataColumn("L30Dovuta", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL30Dovuta)

            Me.dcL30Versata = New DataColumn("L30Versata", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL30Versata)

            Me.dcL30RicComunica = New DataColumn("L30RicComunica", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL30RicComunica)

            ' L30 is added after its sibling columns L30Dovuta, L30Versata and L30RicComunica. No
            ' expression ties them together, so each is an independent stored value.
            Me.dcL30 = New DataColumn("L30", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL30)

            Me.dcL31 = New DataColumn("L31", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL31)

            ' TotDeb, TotCre and TotIvaCre are plain stored values with no expression. The table
            ' never recalculates them when other columns change.
            Me.dcTotDeb = New DataColumn("TotDeb", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotDeb)

            Me.dcTotCre = New DataColumn("TotCre", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotCre)

            Me.dcTotIvaCre = New DataColumn("TotIvaCre", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotIvaCre)

            Me.dcL32 = New DataColumn("L32", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL32)

            Me.dcL33 = New DataColumn("L33", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL33)

            Me.dcL34 = New DataColumn("L34", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL34)

            Me.dcL35 = New DataColumn("L35", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL35)

            Me.dcL36 = New DataColumn("L36", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL36)

            ' Unlike CalcL10 and CalcL11, this Short column comes after its L36 column rather than
            ' before it. Code must not assume one fixed placement for the Calc columns.
            Me.dcCalcL36 = New DataColumn("CalcL36", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcL36)

            Me.dcL37 = New DataColumn("L37", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL37)

            Me.dcL38 = New DataColumn("L38", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL38)

            Me.dcL39 = New DataColumn("L39", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL39)

            Me.dcL40 = New DataColumn("L40", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL40)

            ' Another c1 and c2 pair of Long columns, kept adjacent like L11c1 and L11c2.
            Me.dcL41c1 = New DataColumn("L41c1", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL41c1)

            Me.dcL41c2 = New DataColumn("L41c2", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL41c2)

            ' The X-prefixed group starts here. Inside it, Long, Short and one-character text
            ' columns are mixed. The type of each column, not its prefix, decides what can be
            ' stored.
            Me.dcX1Iva = New DataColumn("X1Iva", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX1Iva)

            Me.dcX2DiCui = New DataColumn("X2DiCui", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX2DiCui)

            Me.dcX2 = New DataColumn("X2", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX2)

            ' Short column placed before the two X3 Long columns.
            Me.dcCalcX3 = New DataColumn("CalcX3", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcX3)

            Me.dcX3ImpVers = New DataColumn("X3ImpVers", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX3ImpVers)

            Me.dcX3EccVers = New DataColumn("X3EccVers", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX3EccVers)

            Me.dcX4 = New DataColumn("X4", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4)

            Me.dcX4DiCui = New DataColumn("X4DiCui", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4DiCui)

            ' X4Causale and X4ContrAmm are Short columns, so they accept only whole numbers within
            ' the Int16 range. A value of 32768 is rejected.
            Me.dcX4Causale = New DataColumn("X4Causale", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4Causale)

            Me.dcX4ContrAmm = New DataColumn("X4ContrAmm", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4ContrAmm)

            Me.dcX4ImpostaOpDicui = New DataColumn("X4ImpostaOpDicui", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4ImpostaOpDicui)

            ' Long column with an underscore in its name. Lookup by name must use the exact
            ' spelling. DataColumnCollection lookup ignores case only when no other column differs
            ' from it by case alone.
            Me.dcX4ImpArt17ter_daCont = New DataColumn("X4ImpArt17ter_daCont", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4ImpArt17ter_daCont)

            ' Short column that sits between Long and text columns of the same X4 group.
            Me.dcX4EsoneroGara = New DataColumn("X4EsoneroGara", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4EsoneroGara)

            ' First of six one-character text columns: X4AttSoc, X4Interpello, X4Firma, X4a, X4b
            ' and X4c. Each accepts DBNull, an empty string or a single character.
            Me.dcX4AttSoc = New DataColumn("X4AttSoc", GetType(String), Nothing, MappingType.Element)
            Me.dcX4AttSoc.MaxLength = 1
            MyBase.Columns.Add(Me.dcX4AttSoc)

            Me.dcX4Interpello = New DataColumn("X4Interpello", GetType(String), Nothing, MappingType.Element)
            Me.dcX4Interpello.MaxLength = 1
            MyBase.Columns.Add(Me.dcX4Interpello)

            Me.dcX4Firma = New DataColumn("X4Firma", GetType(String), Nothing, MappingType.Element)
            Me.dcX4Firma.MaxLength = 1
            MyBase.Columns.Add(Me.dcX4Firma)

            Me.dcX4a = New DataColumn("X4a", GetType(String), Nothing, MappingType.Element)
            Me.dcX4a.MaxLength = 1
            MyBase.Columns.Add(Me.dcX4a)

            Me.dcX4b = New DataColumn("X4b", GetType(String), Nothing, MappingType.Element)
            Me.dcX4b.MaxLength = 1
            MyBase.Columns.Add(Me.dcX4b)

            Me.dcX4c = New DataColumn("X4c", GetType(String), Nothing, MappingType.Element)
            Me.dcX4c.MaxLength = 1
            MyBase.Columns.Add(Me.dcX4c)

            ' Long column that closes the X4 group before the CreF24 and credit-related columns.
            Me.dcX5 = New DataColumn("X5", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX5)

            Me.dcCreF24 = New DataColumn("CreF24", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCreF24)

            ' One-character text column. The similarly named NoCreIvaContF24, added much later,
            ' follows the same one-character rule.
            Me.dcNoCreIva = New DataColumn("NoCreIva", GetType(String), Nothing, MappingType.Element)
            Me.dcNoCreIva.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoCreIva)

            ' Short column placed just before CreVY, a Long column.
            Me.dcFlagCreVY = New DataColumn("FlagCreVY", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagCreVY)

            Me.dcCreVY = New DataColumn("CreVY", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCreVY)

            ' Eleven-character limit. A value of exactly eleven characters is accepted and a
            ' twelfth character is rejected. Shorter values are stored exactly as given, with no
            ' padding.
            Me.dcX6CodFis = New DataColumn("X6CodFis", GetType(String), Nothing, MappingType.Element)
            Me.dcX6CodFis.MaxLength = 11
            MyBase.Columns.Add(Me.dcX6CodFis)

            Me.dcX6 = New DataColumn("X6", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX6)

            Me.dcX7 = New DataColumn("X7", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX7)

            Me.dcX8 = New DataColumn("X8", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX8)

            ' First Decimal column. Decimal keeps base-10 fractions exactly, so 12.34 round-trips
            ' unchanged. No precision or scale is set, so the column adds no digit limit beyond
            ' Decimal's own.
            Me.dcIndAffEcoAnnoPrec = New DataColumn("IndAffEcoAnnoPrec", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcIndAffEcoAnnoPrec)

            ' Versamento and ModVersamento are Short columns with the usual Int16 range of -32768
            ' to 32767.
            Me.dcVersamento = New DataColumn("Versamento", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcVersamento)

            Me.dcModVersamento = New DataColumn("ModVersamento", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcModVersamento)

            ' Two text lengths alternate in this group: 6 for the DataVerDat-style columns and 8
            ' for DataPresDichInt and DatPresenta. An eight-character value copied into a
            ' six-character column is rejected.
            Me.dcDataVerDatInt = New DataColumn("DataVerDatInt", GetType(String), Nothing, MappingType.Element)
            Me.dcDataVerDatInt.MaxLength = 6
            MyBase.Columns.Add(Me.dcDataVerDatInt)

            Me.dcDataPresDichInt = New DataColumn("DataPresDichInt", GetType(String), Nothing, MappingType.Element)
            Me.dcDataPresDichInt.MaxLength = 8
            MyBase.Columns.Add(Me.dcDataPresDichInt)

            Me.dcDataVerDat = New DataColumn("DataVerDat", GetType(String), Nothing, MappingType.Element)
            Me.dcDataVerDat.MaxLength = 6
            MyBase.Columns.Add(Me.dcDataVerDat)

            Me.dcDatPresenta = New DataColumn("DatPresenta", GetType(String), Nothing, MappingType.Element)
            Me.dcDatPresenta.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPresenta)

            ' From here through G1_10_Int, every column added is Long. They appear in the same
            ' order as declared, so ordinal-based mapping must follow this exact sequence.
            Me.dcF31_Studi_Int = New DataColumn("F31_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF31_Studi_Int)

            Me.dcF32_Studi_Int = New DataColumn("F32_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF32_Studi_Int)

            Me.dcF33_Studi_Int = New DataColumn("F33_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF33_Studi_Int)

            Me.dcF35A_Studi_Int = New DataColumn("F35A_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF35A_Studi_Int)

            Me.dcF35B_Studi_Int = New DataColumn("F35B_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF35B_Studi_Int)

            ' The E-prefixed Long columns keep their underscores and the _Int suffix exactly. For
            ' example, E38_1_Int is a separate column from E38_Int, not an alias of it.
            Me.dcE24c1_Int = New DataColumn("E24c1_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE24c1_Int)

            Me.dcE26_Int = New DataColumn("E26_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE26_Int)

            Me.dcE30_Int = New DataColumn("E30_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE30_Int)

            Me.dcE31_Int = New DataColumn("E31_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE31_Int)

            Me.dcE34_Int = New DataColumn("E34_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE34_Int)

            Me.dcE35_Int = New DataColumn("E35_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE35_Int)

            Me.dcE38_Int = New DataColumn("E38_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE38_Int)

            Me.dcE38_1_Int = New DataColumn("E38_1_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE38_1_Int)

            Me.dcE40_Int = New DataColumn("E40_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcE40_Int)

            Me.dcF25_Int = New DataColumn("F25_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF25_Int)

            Me.dcF27c1_Int = New DataColumn("F27c1_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF27c1_Int)

            Me.dcF55_Int = New DataColumn("F55_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF55_Int)

            Me.dcF_TotImp_Int = New DataColumn("F_TotImp_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF_TotImp_Int)

            ' L1_Int to L4_Int are separate columns from L1 to L4. Nothing in the schema copies
            ' values or keeps them in step between the two sets.
            Me.dcL1_Int = New DataColumn("L1_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL1_Int)

            Me.dcL2_Int = New DataColumn("L2_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL2_Int)

            Me.dcL3_Int = New DataColumn("L3_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL3_Int)

            Me.dcL4_Int = New DataColumn("L4_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL4_Int)

            ' These two columns end in DaInt without an underscore. Name-based lookups must match
            ' this spelling.
            Me.dcL3DebDaInt = New DataColumn("L3DebDaInt", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL3DebDaInt)

            Me.dcL4CreDaInt = New DataColumn("L4CreDaInt", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL4CreDaInt)

            Me.dcG1_10_Int = New DataColumn("G1_10_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcG1_10_Int)

            ' One-character text column that begins a small group of columns with the _Orig
            ' suffix.
            Me.dcDicOrig = New DataColumn("DicOrig", GetType(String), Nothing, MappingType.Element)
            Me.dcDicOrig.MaxLength = 1
            MyBase.Columns.Add(Me.dcDicOrig)

            ' X1Iva_Orig and X2_Orig are independent Long columns. The table keeps no link between
            ' them and X1Iva or X2.
            Me.dcX1Iva_Orig = New DataColumn("X1Iva_Orig", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX1Iva_Orig)

            Me.dcX2_Orig = New DataColumn("X2_Orig", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX2_Orig)

            ' Short column placed before X1Iva_Int and DatPresenta_Int.
            Me.dcCalc_SezInt = New DataColumn("Calc_SezInt", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalc_SezInt)

            Me.dcX1Iva_Int = New DataColumn("X1Iva_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX1Iva_Int)

            ' Eight-character text, the same limit as DatPresenta.
            Me.dcDatPresenta_Int = New DataColumn("DatPresenta_Int", GetType(String), Nothing, MappingType.Element)
            Me.dcDatPresenta_Int.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatPresenta_Int)

            ' Six-character text, followed by the two-character NumVer. A value such as "10" fits
            ' NumVer; "100" is rejected.
            Me.dcDataVer = New DataColumn("DataVer", GetType(String), Nothing, MappingType.Element)
            Me.dcDataVer.MaxLength = 6
            MyBase.Columns.Add(Me.dcDataVer)

            Me.dcNumVer = New DataColumn("NumVer", GetType(String), Nothing, MappingType.Element)
            Me.dcNumVer.MaxLength = 2
            MyBase.Columns.Add(Me.dcNumVer)

            ' Riporto1, Riporto2 and Riporto3 are Short columns, each placed at the start of its
            ' own block of amount columns.
            Me.dcRiporto1 = New DataColumn("Riporto1", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcRiporto1)

            ' Most columns in this block come in pairs: a name and the same name with an Imp
            ' suffix, added next to each other. FlagAcqBeniAmm (Short) and OpEffNormaArt17 (Long)
            ' are the single columns in the run.
            Me.dcTotAcq = New DataColumn("TotAcq", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotAcq)

            Me.dcTotAcqImp = New DataColumn("TotAcqImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotAcqImp)

            ' Short column placed before the AcqBeniAmm pair, in the same way FlagCesBeniAmm
            ' relates to CesBeniAmm further down.
            Me.dcFlagAcqBeniAmm = New DataColumn("FlagAcqBeniAmm", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagAcqBeniAmm)

            Me.dcAcqBeniAmm = New DataColumn("AcqBeniAmm", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAcqBeniAmm)

            Me.dcAcqBeniAmmImp = New DataColumn("AcqBeniAmmImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAcqBeniAmmImp)

            Me.dcTotAcqNetti = New DataColumn("TotAcqNetti", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotAcqNetti)

            Me.dcTotAcqNettiImp = New DataColumn("TotAcqNettiImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotAcqNettiImp)

            Me.dcTotOpAttive = New DataColumn("TotOpAttive", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotOpAttive)

            Me.dcTotOpAttiveImp = New DataColumn("TotOpAttiveImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotOpAttiveImp)

            Me.dcCesBeniAmm = New DataColumn("CesBeniAmm", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCesBeniAmm)

            Me.dcCesBeniAmmImp = New DataColumn("CesBeniAmmImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCesBeniAmmImp)

            ' Single Long column with no Imp partner, between the CesBeniAmm pair and the
            ' TotOpAttNette pair.
            Me.dcOpEffNormaArt17 = New DataColumn("OpEffNormaArt17", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcOpEffNormaArt17)

            Me.dcTotOpAttNette = New DataColumn("TotOpAttNette", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotOpAttNette)

            Me.dcTotOpAttNetteImp = New DataColumn("TotOpAttNetteImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotOpAttNetteImp)

            ' AliMediaAcq, AliMediaOpEff and AliMediaMagg are Decimal columns, so fractional
            ' values are stored exactly. The Long columns around them would not accept a
            ' fractional value.
            Me.dcAliMediaAcq = New DataColumn("AliMediaAcq", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAliMediaAcq)

            Me.dcAliMediaOpEff = New DataColumn("AliMediaOpEff", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAliMediaOpEff)

            Me.dcAliMediaMagg = New DataColumn("AliMediaMagg", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAliMediaMagg)

            ' Short column that opens a block of Long amounts, Decimal Percentuale and further
            ' Long values.
            Me.dcRiporto2 = New DataColumn("Riporto2", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcRiporto2)

            Me.dcAmmOpNoImpon = New DataColumn("AmmOpNoImpon", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAmmOpNoImpon)

            Me.dcAmmOpEff = New DataColumn("AmmOpEff", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAmmOpEff)

            ' Decimal column. Like the other Decimal columns, it has no scale set, so values keep
            ' whatever digits they carry.
            Me.dcPercentuale = New DataColumn("Percentuale", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcPercentuale)

            Me.dcImpBeniAmmAnnua = New DataColumn("ImpBeniAmmAnnua", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpBeniAmmAnnua)

            Me.dcImpBeniAmmPrec = New DataColumn("ImpBeniAmmPrec", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpBeniAmmPrec)

            Me.dcImpBeniStudi = New DataColumn("ImpBeniStudi", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpBeniStudi)

            Me.dcOpNoSoggEstero = New DataColumn("OpNoSoggEstero", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcOpNoSoggEstero)

            ' Short column that opens the last Riporto block, which is mostly Long amounts.
            Me.dcRiporto3 = New DataColumn("Riporto3", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcRiporto3)

            Me.dcIvaOpNoImp = New DataColumn("IvaOpNoImp", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcIvaOpNoImp)

            Me.dcIvaOpNoImpPrec = New DataColumn("IvaOpNoImpPrec", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcIvaOpNoImpPrec)

            ' R3 and R4 are Long columns. EccDetrAnnua is added between them and the R5 columns,
            ' which places its ordinal there.
            Me.dcR3 = New DataColumn("R3", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR3)

            Me.dcR4 = New DataColumn("R4", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR4)

            Me.dcEccDetrAnnua = New DataColumn("EccDetrAnnua", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcEccDetrAnnua)

            ' R5_c1, R5_c2 and R5_c3 form a consecutive run of three Long columns.
            Me.dcR5_c1 = New DataColumn("R5_c1", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_c1)

            Me.dcR5_c2 = New DataColumn("R5_c2", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_c2)

            Me.dcR5_c3 = New DataColumn("R5_c3", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcR5_c3)

            ' One-character text column, following the same MaxLength rule as the other flag-like
            ' string columns.
            Me.dcNoCreIvaContF24 = New DataColumn("NoCreIvaContF24", GetType(String), Nothing, MappingType.Element)
            Me.dcNoCreIvaContF24.MaxLength = 1
            MyBase.Columns.Add(Me.dcNoCreIvaContF24)

            ' Added far from CalcL10 and CalcL11, after the R5 columns. Ordinal-based code must
            ' not assume the Calc columns are contiguous. L12c1 and L12c2 follow it directly.
            Me.dcCalcL12 = New DataColumn("CalcL12", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCalcL12)

            Me.dcL12c1 = New DataColumn("L12c1", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL12c1)

            Me.dcL12c2 = New DataColumn("L12c2", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL12c2)

            ' Belongs to the L8 family by name, but its ordinal is here, far from L8 and its other
            ' related columns.
            Me.dcL8_DaSocIvaGruppo = New DataColumn("L8_DaSocIvaGruppo", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL8_DaSocIvaGruppo)

            Me.dcL30IvaPerCartPag = New DataColumn("L30IvaPerCartPag", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcL30IvaPerCartPag)

            ' Short column placed between L30IvaPerCartPag and the eight-character DatCessazione.
            Me.dcVariazioneVers = New DataColumn("VariazioneVers", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcVariazioneVers)

            Me.dcDatCessazione = New DataColumn("DatCessazione", GetType(String), Nothing, MappingType.Element)
            Me.dcDatCessazione.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatCessazione)

            ' ContrPeriodiDiv and IvaGruppo are one-character text columns. Both accept DBNull, an
            ' empty string or one character.
            Me.dcContrPeriodiDiv = New DataColumn("ContrPeriodiDiv", GetType(String), Nothing, MappingType.Element)
            Me.dcContrPeriodiDiv.MaxLength = 1
            MyBase.Columns.Add(Me.dcContrPeriodiDiv)

            Me.dcIvaGruppo = New DataColumn("IvaGruppo", GetType(String), Nothing, MappingType.Element)
            Me.dcIvaGruppo.MaxLength = 1
            MyBase.Columns.Add(Me.dcIvaGruppo)

            ' The amount columns in this block are mostly Decimal. IvaDebito and LiqPeriodiche
            ' stay Long, so a fractional amount fits only in the Decimal ones.
            Me.dcCreditoDicembre = New DataColumn("CreditoDicembre", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcCreditoDicembre)

            Me.dcDebitoOttobre = New DataColumn("DebitoOttobre", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcDebitoOttobre)

            Me.dcDebitoNovembre = New DataColumn("DebitoNovembre", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcDebitoNovembre)

            Me.dcDebitoDicembre = New DataColumn("DebitoDicembre", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcDebitoDicembre)

            Me.dcTotaleMensili = New DataColumn("TotaleMensili", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaleMensili)

            Me.dcIvaDebito = New DataColumn("IvaDebito", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcIvaDebito)

            Me.dcAccontoIvaDovuto = New DataColumn("AccontoIvaDovuto", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcAccontoIvaDovuto)

            Me.dcLiqPeriodiche = New DataColumn("LiqPeriodiche", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcLiqPeriodiche)

            ' Short column added directly before the Decimal ImpAcconto.
            Me.dcImpAcconto_Flag = New DataColumn("ImpAcconto_Flag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpAcconto_Flag)

            Me.dcImpAcconto = New DataColumn("ImpAcconto", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcImpAcconto)

            Me.dcSpecialiCreditiRes = New DataColumn("SpecialiCreditiRes", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcSpecialiCreditiRes)

            ' TotaleAcconto and TotaleAccontoDaVers are stored Decimals with no expression. The
            ' table does not derive them from the neighbouring columns.
            Me.dcTotaleAcconto = New DataColumn("TotaleAcconto", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaleAcconto)

            Me.dcSpecialiCreditiUti = New DataColumn("SpecialiCreditiUti", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcSpecialiCreditiUti)

            Me.dcTotaleAccontoDaVers = New DataColumn("TotaleAccontoDaVers", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcTotaleAccontoDaVers)

            ' Short column appended after the Decimal acconto block. It is separate from the X4
            ' group earlier in the table.
            Me.dcX4ImpostaDiCui_Flag = New DataColumn("X4ImpostaDiCui_Flag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcX4ImpostaDiCui_Flag)

            ' Decimal column, so fractional values are stored exactly.
            Me.dcMediaIndiciISA = New DataColumn("MediaIndiciISA", GetType(Decimal), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcMediaIndiciISA)

            Me.dcFlagCesBeniAmm = New DataColumn("FlagCesBeniAmm", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcFlagCesBeniAmm)

            ' Eight-character text, the same limit as the other eight-character text columns in
            ' the table.
            Me.dcDatAccoglimentoDich = New DataColumn("DatAccoglimentoDich", GetType(String), Nothing, MappingType.Element)
            Me.dcDatAccoglimentoDich.MaxLength = 8
            MyBase.Columns.Add(Me.dcDatAccoglimentoDich)

            ' DataVerDatInt_Flag and DataVerDat_Flag are Short columns, added after the text
            ' columns whose names they extend.
            Me.dcDataVerDatInt_Flag = New DataColumn("DataVerDatInt_Flag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcDataVerDatInt_Flag)

            Me.dcDataVerDat_Flag = New DataColumn("DataVerDat_Flag", GetType(Short), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcDataVerDat_Flag)

            ' A final run of Long _Int columns. F25_Studi_c1_Int to F25_Studi_c3_Int are three
            ' separate columns with consecutive ordinals.
            Me.dcF24_Studi_Int = New DataColumn("F24_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF24_Studi_Int)

            Me.dcF25_Studi_c1_Int = New DataColumn("F25_Studi_c1_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF25_Studi_c1_Int)

            Me.dcF25_Studi_c2_Int = New DataColumn("F25_Studi_c2_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF25_Studi_c2_Int)

            Me.dcF25_Studi_c3_Int = New DataColumn("F25_Studi_c3_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF25_Studi_c3_Int)

            Me.dcF26_Studi_Int = New DataColumn("F26_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF26_Studi_Int)

            Me.dcF27_Studi_Int = New DataColumn("F27_Studi_Int", GetType(Long), Nothing, MappingType.Element)
            MyBase.Columns.Add(Me.dcF27_Studi_Int)

            ' Three-character text column that completes the composite key below. Unlike
            ' ChiavePadre and ChiaveCustom, it carries no "PK" extended property. Code that finds
            ' key columns by that tag therefore sees two of the three.
            Me.dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            Me.dcSys_NumArc.MaxLength = 3
            MyBase.Columns.Add(Me.dcSys_NumArc)

            ' Auto-numbered column. Each new row takes the next value, starting at 1 and rising by
            ' 1, so three rows added to an empty table get 1, 2 and 3. Deleting the row numbered 2
            ' does not free that number; the next row still gets 4. This column is not part of the
            ' unique key.
            Me.dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_Identity.AllowDBNull = False
            Me.dcSys_Identity.AutoIncrement = True
            Me.dcSys_Identity.AutoIncrementSeed = 1
            Me.dcSys_Identity.AutoIncrementStep = 1
            MyBase.Columns.Add(Me.dcSys_Identity)

            ' Must hold a value in every row. It has no default and no auto-increment, so adding a
            ' row that leaves it as DBNull raises a NoNullAllowedException.
            Me.dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            Me.dcSys_NumDic.AllowDBNull = False
            MyBase.Columns.Add(Me.dcSys_NumDic)

            ' Comes last because each referenced column must already belong to this table. The
            ' True argument makes the constraint the table's primary key, so Rows.Find takes three
            ' values in the order ChiavePadre, ChiaveCustom, Sys_NumArc. A second row with the
            ' same three values, for example "0001", "A", "001", raises a ConstraintException.
            ' Changing only Sys_NumArc to "002" is accepted. String comparison follows the table's
            ' CaseSensitive setting.
            MyBase.Constraints.Add(New UniqueConstraint("UqcIVA_019", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub

    End Class

End Class
