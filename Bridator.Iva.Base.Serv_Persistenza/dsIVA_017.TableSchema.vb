' Builds the column schema of a typed table nested in a dataset class and exposes each column
' through a read-only accessor. InitClass creates every column in a fixed order, setting its CLR
' type, string length limit and nullability. It finishes with a three-column unique constraint
' that also becomes the table's primary key. The ...Column properties then hand out the same
' DataColumn objects InitClass stored in fields, so other code can index rows by column object
' rather than by a name string. InitClass has to run before those properties are read, because
' they only return what it assigned.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_017
    Inherits DataSetBase

    Partial Public Class _IVA_017DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Adds columns one by one to the table's Columns collection, so each column's ordinal
        ''' equals its place in this sequence: FLAG is 0, DatVar 1, OraVar 2 and so on down to
        ''' Sys_NumDic. Inserting, removing or moving a block shifts every later ordinal, which
        ''' breaks any code that reads these columns by index. Running it a second time on the same
        ''' table would fail at the first Add, because a column collection rejects a second column
        ''' with a name it already holds.
        ''' </summary>
        Private Sub InitClass()
            ' Every column here is built with a Nothing expression, so its value is stored rather
            ' than computed. MappingType.Element makes it serialise as a child element of the row
            ' when the table is written as XML.
            dcFLAG = New DataColumn("FLAG", GetType(String), Nothing, MappingType.Element)
            ' MaxLength on a String column is checked when a value is set. Assigning a
            ' two-character value here raises an exception instead of truncating it, so callers
            ' must shorten text before assigning.
            dcFLAG.MaxLength = 1
            Columns.Add(dcFLAG)

            ' The column holds plain text with a six-character limit, so only the length is
            ' checked. A seven-character string is refused, while the content and format of a
            ' shorter one are not validated.
            dcDatVar = New DataColumn("DatVar", GetType(String), Nothing, MappingType.Element)
            dcDatVar.MaxLength = 6
            Columns.Add(dcDatVar)

            ' The same rule applies with a limit of four characters. For example, "1234" fits and
            ' "12345" is rejected on assignment.
            dcOraVar = New DataColumn("OraVar", GetType(String), Nothing, MappingType.Element)
            dcOraVar.MaxLength = 4
            Columns.Add(dcOraVar)

            dcFlagEdit = New DataColumn("FlagEdit", GetType(String), Nothing, MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Columns.Add(dcFlagEdit)

            ' This column is limited to four characters and carries a PK entry in
            ' ExtendedProperties.
            dcChiavePadre = New DataColumn("ChiavePadre", GetType(String), Nothing, MappingType.Element)
            dcChiavePadre.MaxLength = 4
            ' The PK entry is a key/value annotation stored on the column object; it does not by
            ' itself create a key. Key behaviour comes from the UniqueConstraint added at the end
            ' of InitClass, which lists this column first.
            dcChiavePadre.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiavePadre)

            ' This is the second key column, with the same PK annotation. Its seven-character
            ' limit also bounds the ChiaveCustom part of every key value the table can hold.
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(String), Nothing, MappingType.Element)
            dcChiaveCustom.MaxLength = 7
            dcChiaveCustom.ExtendedProperties.Add("PK", True)
            Columns.Add(dcChiaveCustom)

            ' AllowDBNull keeps its default of True on this column and on every other column that
            ' does not set it. Rows may therefore leave them as DBNull.
            dcForzaDati = New DataColumn("ForzaDati", GetType(String), Nothing, MappingType.Element)
            dcForzaDati.MaxLength = 1
            Columns.Add(dcForzaDati)

            ' CalcF is typed Short, unlike the Long F columns that follow. A value outside the
            ' Int16 range of -32768 to 32767, such as 40000, fails conversion when it is assigned
            ' to a row.
            dcCalcF = New DataColumn("CalcF", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcF)

            ' The numbered F columns are 64-bit Long integers and store whole numbers only. Any
            ' fractional part of an assigned value does not survive, so fractional data cannot
            ' round-trip through these columns.
            dcF1Imp = New DataColumn("F1Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF1Imp)

            ' From F1 to F13, each ...Imp column is immediately followed by the ...Iva column with
            ' the same number. That gives 26 columns in strict alternation, which any
            ' ordinal-based loop over them depends on.
            dcF1Iva = New DataColumn("F1Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF1Iva)

            dcF2Imp = New DataColumn("F2Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF2Imp)

            dcF2Iva = New DataColumn("F2Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF2Iva)

            dcF3Imp = New DataColumn("F3Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF3Imp)

            dcF3Iva = New DataColumn("F3Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF3Iva)

            dcF4Imp = New DataColumn("F4Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF4Imp)

            dcF4Iva = New DataColumn("F4Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF4Iva)

            dcF5Imp = New DataColumn("F5Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF5Imp)

            dcF5Iva = New DataColumn("F5Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF5Iva)

            dcF6Imp = New DataColumn("F6Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF6Imp)

            dcF6Iva = New DataColumn("F6Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF6Iva)

            dcF7Imp = New DataColumn("F7Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF7Imp)

            dcF7Iva = New DataColumn("F7Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF7Iva)

            dcF8Imp = New DataColumn("F8Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF8Imp)

            dcF8Iva = New DataColumn("F8Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF8Iva)

            dcF9Imp = New DataColumn("F9Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF9Imp)

            dcF9Iva = New DataColumn("F9Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF9Iva)

            dcF10Imp = New DataColumn("F10Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF10Imp)

            dcF10Iva = New DataColumn("F10Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF10Iva)

            dcF11Imp = New DataColumn("F11Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF11Imp)

            dcF11Iva = New DataColumn("F11Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF11Iva)

            dcF12Imp = New DataColumn("F12Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF12Imp)

            dcF12Iva = New DataColumn("F12Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF12Iva)

            dcF13Imp = New DataColumn("F13Imp", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF13Imp)

            dcF13Iva = New DataColumn("F13Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF13Iva)

            ' Numbering goes straight from F13 to F17. No placeholder columns fill the gap, so
            ' F17's ordinal comes directly after F13Iva.
            dcF17 = New DataColumn("F17", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF17)

            ' Columns that share a number prefix sit next to each other, as the four F18 columns
            ' do here. Several groups mix a plain or named variant with c1/c2 variants.
            dcF18Ins = New DataColumn("F18Ins", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF18Ins)

            dcF18BeniUsati = New DataColumn("F18BeniUsati", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF18BeniUsati)

            dcF18c1 = New DataColumn("F18c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF18c1)

            dcF18c2 = New DataColumn("F18c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF18c2)

            ' The F19 group stores Man variants, BeniUsati variants and plain c1/c2 columns side
            ' by side. Nothing in the schema links one of these columns to another, so any
            ' relation between their values is kept outside the table.
            dcF19c1Man = New DataColumn("F19c1Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF19c1Man)

            dcF19c1BeniUsati = New DataColumn("F19c1BeniUsati", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF19c1BeniUsati)

            dcF19c2Man = New DataColumn("F19c2Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF19c2Man)

            dcF19c2BeniUsati = New DataColumn("F19c2BeniUsati", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF19c2BeniUsati)

            dcF19c1 = New DataColumn("F19c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF19c1)

            dcF19c2 = New DataColumn("F19c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF19c2)

            dcF20 = New DataColumn("F20", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF20)

            dcF21 = New DataColumn("F21", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF21)

            dcF22 = New DataColumn("F22", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF22)

            ' F23 has two named variants, F23AltrAcq and F23Art32, placed before the plain F23
            ' column. All three are independent Long values.
            dcF23AltrAcq = New DataColumn("F23AltrAcq", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF23AltrAcq)

            dcF23Art32 = New DataColumn("F23Art32", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF23Art32)

            dcF23 = New DataColumn("F23", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF23)

            dcF24 = New DataColumn("F24", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF24)

            dcF25c1 = New DataColumn("F25c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF25c1)

            dcF25c2 = New DataColumn("F25c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF25c2)

            dcF26 = New DataColumn("F26", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF26)

            dcF26rip = New DataColumn("F26rip", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF26rip)

            dcF27 = New DataColumn("F27", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF27)

            dcF28AcqC1 = New DataColumn("F28AcqC1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF28AcqC1)

            dcF28AcqC2 = New DataColumn("F28AcqC2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF28AcqC2)

            dcF28ImpC1 = New DataColumn("F28ImpC1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF28ImpC1)

            dcF28ImpC2 = New DataColumn("F28ImpC2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF28ImpC2)

            dcF28AcqRsmC1 = New DataColumn("F28AcqRsmC1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF28AcqRsmC1)

            dcF28AcqRsmC2 = New DataColumn("F28AcqRsmC2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF28AcqRsmC2)

            dcF29Diff = New DataColumn("F29Diff", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF29Diff)

            dcF29c1 = New DataColumn("F29c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF29c1)

            dcF29c2 = New DataColumn("F29c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF29c2)

            dcF29c3 = New DataColumn("F29c3", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF29c3)

            ' F29c4Man is placed directly before F29c4. Both are ordinary Long columns with no
            ' computed expression, so neither derives from the other here.
            dcF29c4Man = New DataColumn("F29c4Man", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF29c4Man)

            dcF29c4 = New DataColumn("F29c4", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF29c4)

            ' CalcSez3_4 and CalSez4 through CalSez10 are Short columns. From CalSez4 on, each is
            ' followed by the one-character BarSez column with the same number, while BarSez1 to
            ' BarSez3 have no Short column of their own.
            dcCalcSez3_4 = New DataColumn("CalcSez3_4", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalcSez3_4)

            ' A one-character string column accepts a single character or an empty string, and
            ' DBNull is also allowed. Assigning two characters fails on assignment.
            dcBarSez1 = New DataColumn("BarSez1", GetType(String), Nothing, MappingType.Element)
            dcBarSez1.MaxLength = 1
            Columns.Add(dcBarSez1)

            dcBarSez2 = New DataColumn("BarSez2", GetType(String), Nothing, MappingType.Element)
            dcBarSez2.MaxLength = 1
            Columns.Add(dcBarSez2)

            dcBarSez3 = New DataColumn("BarSez3", GetType(String), Nothing, MappingType.Element)
            dcBarSez3.MaxLength = 1
            Columns.Add(dcBarSez3)

            dcCalSez4 = New DataColumn("CalSez4", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez4)

            dcBarSez4 = New DataColumn("BarSez4", GetType(String), Nothing, MappingType.Element)
            dcBarSez4.MaxLength = 1
            Columns.Add(dcBarSez4)

            dcCalSez5 = New DataColumn("CalSez5", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez5)

            dcBarSez5 = New DataColumn("BarSez5", GetType(String), Nothing, MappingType.Element)
            dcBarSez5.MaxLength = 1
            Columns.Add(dcBarSez5)

            dcCalSez6 = New DataColumn("CalSez6", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez6)

            dcBarSez6 = New DataColumn("BarSez6", GetType(String), Nothing, MappingType.Element)
            dcBarSez6.MaxLength = 1
            Columns.Add(dcBarSez6)

            dcCalSez7 = New DataColumn("CalSez7", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez7)

            dcBarSez7 = New DataColumn("BarSez7", GetType(String), Nothing, MappingType.Element)
            dcBarSez7.MaxLength = 1
            Columns.Add(dcBarSez7)

            dcCalSez8 = New DataColumn("CalSez8", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez8)

            dcBarSez8 = New DataColumn("BarSez8", GetType(String), Nothing, MappingType.Element)
            dcBarSez8.MaxLength = 1
            Columns.Add(dcBarSez8)

            dcCalSez9 = New DataColumn("CalSez9", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez9)

            dcBarSez9 = New DataColumn("BarSez9", GetType(String), Nothing, MappingType.Element)
            dcBarSez9.MaxLength = 1
            Columns.Add(dcBarSez9)

            dcCalSez10 = New DataColumn("CalSez10", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcCalSez10)

            dcBarSez10 = New DataColumn("BarSez10", GetType(String), Nothing, MappingType.Element)
            dcBarSez10.MaxLength = 1
            Columns.Add(dcBarSez10)

            ' F31 returns to the c1/c2 Long pattern after the section block.
            dcF31c1 = New DataColumn("F31c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF31c1)

            dcF31c2 = New DataColumn("F31c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF31c2)

            ' F32 and F33 are one-character strings in the middle of the numeric F columns. Code
            ' that treats every F column as a number has to skip these two.
            dcF32 = New DataColumn("F32", GetType(String), Nothing, MappingType.Element)
            dcF32.MaxLength = 1
            Columns.Add(dcF32)

            dcF33 = New DataColumn("F33", GetType(String), Nothing, MappingType.Element)
            dcF33.MaxLength = 1
            Columns.Add(dcF33)

            ' Two named F34 variants come first, followed by F34c1 to F34c8 as eight consecutive
            ' Long columns.
            dcF34OpEsentiVE = New DataColumn("F34OpEsentiVE", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34OpEsentiVE)

            dcF34OpEsentiEsc = New DataColumn("F34OpEsentiEsc", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34OpEsentiEsc)

            dcF34c1 = New DataColumn("F34c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c1)

            dcF34c2 = New DataColumn("F34c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c2)

            dcF34c3 = New DataColumn("F34c3", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c3)

            dcF34c4 = New DataColumn("F34c4", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c4)

            dcF34c5 = New DataColumn("F34c5", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c5)

            dcF34c6 = New DataColumn("F34c6", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c6)

            dcF34c7 = New DataColumn("F34c7", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c7)

            dcF34c8 = New DataColumn("F34c8", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF34c8)

            ' F34Calc9 and F34c9Man are Short and hold whole numbers in the Int16 range only.
            dcF34Calc9 = New DataColumn("F34Calc9", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcF34Calc9)

            dcF34c9Man = New DataColumn("F34c9Man", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcF34c9Man)

            ' F34c9 is the only Decimal column in the table, so it alone can keep a fractional
            ' value such as 0.75. The same value assigned to a neighbouring Long or Short column
            ' would lose its fraction.
            dcF34c9 = New DataColumn("F34c9", GetType(Decimal), Nothing, MappingType.Element)
            Columns.Add(dcF34c9)

            dcF35 = New DataColumn("F35", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF35)

            dcF36 = New DataColumn("F36", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF36)

            dcF37 = New DataColumn("F37", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF37)

            ' RipDaVE is a Short column placed among the Long F columns. Values read from it are
            ' boxed Int16 rather than Int64.
            dcRipDaVE = New DataColumn("RipDaVE", GetType(Short), Nothing, MappingType.Element)
            Columns.Add(dcRipDaVE)

            ' F38 through F49 each form a c1/c2 pair of Long columns with c1 first. That makes 24
            ' consecutive columns with no unpaired member in the range.
            dcF38c1 = New DataColumn("F38c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF38c1)

            dcF38c2 = New DataColumn("F38c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF38c2)

            dcF39c1 = New DataColumn("F39c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF39c1)

            dcF39c2 = New DataColumn("F39c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF39c2)

            dcF40c1 = New DataColumn("F40c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF40c1)

            dcF40c2 = New DataColumn("F40c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF40c2)

            dcF41c1 = New DataColumn("F41c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF41c1)

            dcF41c2 = New DataColumn("F41c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF41c2)

            dcF42c1 = New DataColumn("F42c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF42c1)

            dcF42c2 = New DataColumn("F42c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF42c2)

            dcF43c1 = New DataColumn("F43c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF43c1)

            dcF43c2 = New DataColumn("F43c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF43c2)

            dcF44c1 = New DataColumn("F44c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF44c1)

            dcF44c2 = New DataColumn("F44c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF44c2)

            dcF45c1 = New DataColumn("F45c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF45c1)

            dcF45c2 = New DataColumn("F45c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF45c2)

            dcF46c1 = New DataColumn("F46c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF46c1)

            dcF46c2 = New DataColumn("F46c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF46c2)

            dcF47c1 = New DataColumn("F47c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF47c1)

            dcF47c2 = New DataColumn("F47c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF47c2)

            dcF48c1 = New DataColumn("F48c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF48c1)

            dcF48c2 = New DataColumn("F48c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF48c2)

            dcF49c1 = New DataColumn("F49c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF49c1)

            dcF49c2 = New DataColumn("F49c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF49c2)

            ' F50 does not occur. F51Iva is placed before F51, the reverse of the Imp-then-Iva
            ' order used for F1 to F13.
            dcF51Iva = New DataColumn("F51Iva", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF51Iva)

            dcF51 = New DataColumn("F51", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF51)

            dcF52c1 = New DataColumn("F52c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF52c1)

            dcF52c2 = New DataColumn("F52c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF52c2)

            dcF53 = New DataColumn("F53", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF53)

            dcF54 = New DataColumn("F54", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF54)

            dcF55 = New DataColumn("F55", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF55)

            ' F60OpOcc, F60 and F61 are one-character strings, so they follow the same
            ' single-character rule as the BarSez columns.
            dcF60OpOcc = New DataColumn("F60OpOcc", GetType(String), Nothing, MappingType.Element)
            dcF60OpOcc.MaxLength = 1
            Columns.Add(dcF60OpOcc)

            dcF60 = New DataColumn("F60", GetType(String), Nothing, MappingType.Element)
            dcF60.MaxLength = 1
            Columns.Add(dcF60)

            dcF61 = New DataColumn("F61", GetType(String), Nothing, MappingType.Element)
            dcF61.MaxLength = 1
            Columns.Add(dcF61)

            ' F62 keeps the c1/c2 Long pattern, then F70 and F71 follow directly with no columns
            ' numbered in between.
            dcF62c1 = New DataColumn("F62c1", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF62c1)

            dcF62c2 = New DataColumn("F62c2", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF62c2)

            dcF70 = New DataColumn("F70", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF70)

            dcF71 = New DataColumn("F71", GetType(Long), Nothing, MappingType.Element)
            Columns.Add(dcF71)

            ' Sys_NumArc is limited to three characters. It has no PK annotation, yet it is the
            ' third column of the unique constraint at the end, so it is part of the key all the
            ' same.
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(String), Nothing, MappingType.Element)
            dcSys_NumArc.MaxLength = 3
            Columns.Add(dcSys_NumArc)

            ' AutoIncrement makes the table supply a value for rows added without one. With seed 1
            ' and step 1, the first such row gets 1, the second 2 and the third 3.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(Integer), Nothing, MappingType.Element)
            ' Combined with AutoIncrement, AllowDBNull False means an added row always carries a
            ' Sys_Identity value.
            dcSys_Identity.AllowDBNull = False
            dcSys_Identity.AutoIncrement = True
            dcSys_Identity.AutoIncrementSeed = 1
            dcSys_Identity.AutoIncrementStep = 1
            Columns.Add(dcSys_Identity)

            ' AllowDBNull is False and nothing here gives this column a default or an
            ' auto-increment. Unless a value is assigned, adding the row fails with a
            ' NoNullAllowedException.
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(Integer), Nothing, MappingType.Element)
            dcSys_NumDic.AllowDBNull = False
            Columns.Add(dcSys_NumDic)

            ' The final True argument makes this constraint the primary key, so the table's
            ' PrimaryKey becomes ChiavePadre, ChiaveCustom and Sys_NumArc in that order, and those
            ' three columns stop accepting DBNull. Uniqueness applies to the combination: (A, B,
            ' 001) and (A, B, 002) can coexist, but a second (A, B, 001) raises
            ' ConstraintException while constraints are enforced. Lookups by key must pass the
            ' three values in this order. The constraint is added last because it references
            ' column fields assigned above.
            Constraints.Add(New UniqueConstraint("UqcIVA_017", New DataColumn() {dcChiavePadre, dcChiaveCustom, dcSys_NumArc}, True))
        End Sub
        ''' <summary>
        ''' Each ...Column property returns the field InitClass assigned, which is the live column
        ''' object itself. Changing MaxLength, AllowDBNull or ExtendedProperties through it
        ''' therefore changes the table's schema.
        ''' </summary>
        Public ReadOnly Property FLAGColumn As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property
        Public ReadOnly Property DatVarColumn As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property
        Public ReadOnly Property OraVarColumn As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property
        Public ReadOnly Property FlagEditColumn As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property
        ''' <summary>
        ''' Reading ExtendedProperties("PK") on the object this returns yields True. The same holds
        ''' for ChiaveCustomColumn, but not for the Sys_NumArc column, even though it is also in the
        ''' key.
        ''' </summary>
        Public ReadOnly Property ChiavePadreColumn As DataColumn
            Get
                Return dcChiavePadre
            End Get
        End Property
        Public ReadOnly Property ChiaveCustomColumn As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property
        Public ReadOnly Property ForzaDatiColumn As DataColumn
            Get
                Return dcForzaDati
            End Get
        End Property
        ''' <summary>
        ''' Values read through this column are boxed Int16. A DirectCast straight to Integer or
        ''' Long throws InvalidCastException, so convert with CType or Convert instead.
        ''' </summary>
        Public ReadOnly Property CalcFColumn As DataColumn
            Get
                Return dcCalcF
            End Get
        End Property
        ''' <summary>
        ''' A value read through F1ImpColumn, or through any other Long F accessor, is a boxed
        ''' Int64, or DBNull.Value when unset. Callers should check IsNull before converting.
        ''' </summary>
        Public ReadOnly Property F1ImpColumn As DataColumn
            Get
                Return dcF1Imp
            End Get
        End Property
        Public ReadOnly Property F1IvaColumn As DataColumn
            Get
                Return dcF1Iva
            End Get
        End Property
        Public ReadOnly Property F2ImpColumn As DataColumn
            Get
                Return dcF2Imp
            End Get
        End Property
        Public ReadOnly Property F2IvaColumn As DataColumn
            Get
                Return dcF2Iva
            End Get
        End Property
        Public ReadOnly Property F3ImpColumn As DataColumn
            Get
                Return dcF3Imp
            End Get
        End Property
        Public ReadOnly Property F3IvaColumn As DataColumn
            Get
                Return dcF3Iva
            End Get
        End Property
        Public ReadOnly Property F4ImpColumn As DataColumn
            Get
                Return dcF4Imp
            End Get
        End Property
        Public ReadOnly Property F4IvaColumn As DataColumn
            Get
                Return dcF4Iva
            End Get
        End Property
        Public ReadOnly Property F5ImpColumn As DataColumn
            Get
                Return dcF5Imp
            End Get
        End Property
        Public ReadOnly Property F5IvaColumn As DataColumn
            Get
                Return dcF5Iva
            End Get
        End Property
        Public ReadOnly Property F6ImpColumn As DataColumn
            Get
                Return dcF6Imp
            End Get
        End Property
        Public ReadOnly Property F6IvaColumn As DataColumn
            Get
                Return dcF6Iva
            End Get
        End Property
        Public ReadOnly Property F7ImpColumn As DataColumn
            Get
                Return dcF7Imp
            End Get
        End Property
        Public ReadOnly Property F7IvaColumn As DataColumn
            Get
                Return dcF7Iva
            End Get
        End Property
        Public ReadOnly Property F8ImpColumn As DataColumn
            Get
                Return dcF8Imp
            End Get
        End Property
        Public ReadOnly Property F8IvaColumn As DataColumn
            Get
                Return dcF8Iva
            End Get
        End Property
        Public ReadOnly Property F9ImpColumn As DataColumn
            Get
                Return dcF9Imp
            End Get
        End Property
        Public ReadOnly Property F9IvaColumn As DataColumn
            Get
                Return dcF9Iva
            End Get
        End Property
        Public ReadOnly Property F10ImpColumn As DataColumn
            Get
                Return dcF10Imp
            End Get
        End Property
        Public ReadOnly Property F10IvaColumn As DataColumn
            Get
                Return dcF10Iva
            End Get
        End Property
        Public ReadOnly Property F11ImpColumn As DataColumn
            Get
                Return dcF11Imp
            End Get
        End Property
        Public ReadOnly Property F11IvaColumn As DataColumn
            Get
                Return dcF11Iva
            End Get
        End Property
        Public ReadOnly Property F12ImpColumn As DataColumn
            Get
                Return dcF12Imp
            End Get
        End Property
        Public ReadOnly Property F12IvaColumn As DataColumn
            Get
                Return dcF12Iva
            End Get
        End Property
        Public ReadOnly Property F13ImpColumn As DataColumn
            Get
                Return dcF13Imp
            End Get
        End Property
        Public ReadOnly Property F13IvaColumn As DataColumn
            Get
                Return dcF13Iva
            End Get
        End Property
        ''' <summary>
        ''' Following the gap in InitClass, the accessor after F13IvaColumn is F17Column.
        ''' </summary>
        Public ReadOnly Property F17Column As DataColumn
            Get
                Return dcF17
            End Get
        End Property
        Public ReadOnly Property F18InsColumn As DataColumn
            Get
                Return dcF18Ins
            End Get
        End Property
        Public ReadOnly Property F18BeniUsatiColumn As DataColumn
            Get
                Return dcF18BeniUsati
            End Get
        End Property
        Public ReadOnly Property F18c1Column As DataColumn
            Get
                Return dcF18c1
            End Get
        End Property
        Public ReadOnly Property F18c2Column As DataColumn
            Get
                Return dcF18c2
            End Get
        End Property
        ''' <summary>
        ''' Accessors for the F19 group return the same Long columns InitClass placed in that group,
        ''' in that order. The Man and BeniUsati variants each get their own accessor.
        ''' </summary>
        Public ReadOnly Property F19c1ManColumn As DataColumn
            Get
                Return dcF19c1Man
            End Get
        End Property
        Public ReadOnly Property F19c1BeniUsatiColumn As DataColumn
            Get
                Return dcF19c1BeniUsati
            End Get
        End Property
        ''' <summary>
        ''' As with every accessor here, the returned object's Ordinal reflects its position in
        ''' InitClass. Reordering column creation there changes that ordinal without any change to
        ''' this property.
        ''' </summary>
        Public ReadOnly Property F19c2ManColumn As DataColumn
            Get
                Return dcF19c2Man
            End Get
        End Property
    End Class

End Class
