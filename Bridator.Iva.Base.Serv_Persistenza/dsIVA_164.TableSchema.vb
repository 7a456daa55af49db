Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data

Partial Public Class dsIVA_164
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_164DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the schema of the table: the record flags, the code and description, the maximum
        ''' taxable amount, eighteen bracket groups, the amount fields and a local identity column,
        ''' followed by the unique key on Codice. Columns get their ordinal positions in the order
        ''' they are added here, so any code that reads row values by index depends on this
        ''' sequence. New columns belong at the end, just before the constraint, so existing
        ''' ordinals stay the same.
        ''' </summary>
        Private Sub InitClass()

            ' MappingType.Element makes the column serialize as a child element when the table is
            ' written to or read from XML. Changing it to Attribute would change the XML shape
            ' that existing files and readers expect.
            Me.dcFLAG = New System.Data.DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' MaxLength is enforced when a value is assigned to a row. Writing a two-character
            ' string into FLAG throws an ArgumentException instead of truncating, so callers must
            ' trim values before assigning.
            dcFLAG.MaxLength = 1
            ' If Columns is empty when InitClass starts, FLAG takes ordinal 0 here. The string
            ' columns that follow take 1 (DatVar), 2 (OraVar), 3 (FlagEdit), 4 (Codice) and 5
            ' (Descrizione). Adding a column whose name is already in Columns throws
            ' DuplicateNameException, so running this method a second time on a table that already
            ' holds these columns stops at this line.
            Me.Columns.Add(Me.dcFLAG)
            ' DatVar is created without a default value, so a new row holds DBNull in it until
            ' something is assigned. The length limit only caps the text and does not make a value
            ' required.
            Me.dcDatVar = New System.Data.DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DatVar holds at most 6 characters. A 7-character value is rejected on assignment.
            ' The column is a string, so the table does not check the content for any format.
            dcDatVar.MaxLength = 6
            ' MaxLength is set before the column joins the table and before any row exists, so
            ' every value ever stored in DatVar has passed the 6-character check.
            Me.Columns.Add(Me.dcDatVar)
            ' OraVar follows the same pattern as DatVar: text with no default and no AllowDBNull
            ' restriction, so DBNull stays a valid value for it.
            Me.dcOraVar = New System.Data.DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' OraVar holds at most 4 characters. Like DatVar, it is stored as text and its content
            ' is not validated here.
            dcOraVar.MaxLength = 4
            ' When the schema is written with WriteXmlSchema, a string column with MaxLength is
            ' emitted with a maxLength restriction. The 1, 6, 4, 1, 10 and 50 limits set in this
            ' method therefore appear in the generated XSD and are recreated when that schema is
            ' read back into a table.
            Me.Columns.Add(Me.dcOraVar)
            ' FlagEdit is a second one-character text field with the same rules as FLAG: at most
            ' one character, DBNull allowed and no default value.
            Me.dcFlagEdit = New System.Data.DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcFlagEdit.MaxLength = 1
            Me.Columns.Add(Me.dcFlagEdit)
            ' Codice is the only column named in the unique constraint, so it is the only column
            ' whose values the table compares across rows.
            Me.dcCodice = New System.Data.DataColumn("Codice", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Codice is limited to 10 characters, and it becomes the table key through the
            ' constraint at the end of InitClass. An 11-character code fails on assignment before
            ' any uniqueness check runs.
            dcCodice.MaxLength = 10
            ' The "PK" extended property is metadata only. The DataTable itself does not act on
            ' it. Uniqueness and non-null behaviour for Codice come from the UniqueConstraint
            ' added after all columns.
            dcCodice.ExtendedProperties.Add("PK", True)
            ' WriteXmlSchema writes ExtendedProperties into the XML schema as msprop attributes.
            ' The "PK" marker on Codice and Descrizione therefore travels with a saved schema,
            ' even though the DataTable itself ignores it at run time.
            Me.Columns.Add(Me.dcCodice)
            Me.dcDescrizione = New System.Data.DataColumn("Descrizione", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcDescrizione.MaxLength = 50
            ' Descrizione carries the same "PK" extended property, but it is not part of the
            ' UniqueConstraint. The table therefore accepts two rows with the same description,
            ' and only code that reads ExtendedProperties sees this flag. The value is limited to
            ' 50 characters.
            dcDescrizione.ExtendedProperties.Add("PK", True)
            ' The constraint at the end refers to Codice by its column object, not by position.
            ' Reordering these Add calls would keep the key intact but would shift every index
            ' that code reads by position.
            Me.Columns.Add(Me.dcDescrizione)
            ' The decimal columns set no MaxLength, no default value and no AllowDBNull
            ' restriction. A new row holds DBNull in each of them until a value is assigned, so
            ' readers must test for DBNull before converting.
            Me.dcMaxImponibile = New System.Data.DataColumn("MaxImponibile", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' Assuming an empty start, MaxImponibile takes ordinal 6. Assigning a value that
            ' cannot be converted to Decimal, such as a non-numeric string, throws
            ' ArgumentException.
            Me.Columns.Add(Me.dcMaxImponibile)
            ' Each bracket is a group of five columns: Da, A, Perc, Minimo and Massimo. The group
            ' is repeated with the same types from N1 through N18. The table enforces no relation
            ' between these values. Da greater than A, overlapping brackets, or Minimo greater
            ' than Massimo are all stored as given.
            Me.dcN1_Da = New System.Data.DataColumn("N1_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' On an empty start, bracket group k begins at ordinal 7 + 5 × (k − 1): N1_Da is 7,
            ' N1_A is 8, N1_Perc is 9, N1_Minimo is 10 and N1_Massimo is 11. For k = 18 the start
            ' is 7 + 85 = 92, so the last group spans 92 to 96.
            Me.Columns.Add(Me.dcN1_Da)
            Me.dcN1_A = New System.Data.DataColumn("N1_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_A)
            ' N1_Perc is a plain Decimal with no scale, range or default. The table applies no
            ' range check, so negative values or values above 100 are stored exactly as given.
            Me.dcN1_Perc = New System.Data.DataColumn("N1_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Perc)
            Me.dcN1_Minimo = New System.Data.DataColumn("N1_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Minimo)
            Me.dcN1_Massimo = New System.Data.DataColumn("N1_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN1_Massimo)
            ' Group 2 spans ordinals 12 to 16. Names follow the pattern N<k>_<part>, so a name
            ' built as "N" & k & "_Da" and looked up in Columns reaches the same DataColumn as the
            ' typed accessor.
            Me.dcN2_Da = New System.Data.DataColumn("N2_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Da)
            Me.dcN2_A = New System.Data.DataColumn("N2_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_A)
            Me.dcN2_Perc = New System.Data.DataColumn("N2_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Perc)
            Me.dcN2_Minimo = New System.Data.DataColumn("N2_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Minimo)
            Me.dcN2_Massimo = New System.Data.DataColumn("N2_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN2_Massimo)
            ' Group 3 spans ordinals 17 to 21. Code that compares a Da value with an A value must
            ' test both for DBNull first, because unset bracket columns hold DBNull rather than
            ' zero.
            Me.dcN3_Da = New System.Data.DataColumn("N3_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Da)
            Me.dcN3_A = New System.Data.DataColumn("N3_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_A)
            Me.dcN3_Perc = New System.Data.DataColumn("N3_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Perc)
            Me.dcN3_Minimo = New System.Data.DataColumn("N3_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Minimo)
            Me.dcN3_Massimo = New System.Data.DataColumn("N3_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN3_Massimo)
            ' Group 4 spans ordinals 22 to 26. When every column of a group is still DBNull, the
            ' table holds nothing that separates that group from an unused one. No column records
            ' how many of the eighteen groups a row fills.
            Me.dcN4_Da = New System.Data.DataColumn("N4_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Da)
            Me.dcN4_A = New System.Data.DataColumn("N4_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_A)
            Me.dcN4_Perc = New System.Data.DataColumn("N4_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Perc)
            Me.dcN4_Minimo = New System.Data.DataColumn("N4_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Minimo)
            Me.dcN4_Massimo = New System.Data.DataColumn("N4_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN4_Massimo)
            ' Group 5 spans ordinals 27 to 31, in the same Da, A, Perc, Minimo, Massimo order as
            ' every other group.
            Me.dcN5_Da = New System.Data.DataColumn("N5_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Da)
            Me.dcN5_A = New System.Data.DataColumn("N5_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_A)
            Me.dcN5_Perc = New System.Data.DataColumn("N5_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Perc)
            Me.dcN5_Minimo = New System.Data.DataColumn("N5_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Minimo)
            Me.dcN5_Massimo = New System.Data.DataColumn("N5_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN5_Massimo)
            ' Every group has exactly five columns in the same order, so for a bracket column the
            ' part is (ordinal − 7) mod 5, giving 0 Da, 1 A, 2 Perc, 3 Minimo and 4 Massimo, and
            ' the group is (ordinal − 7) \ 5 + 1. For example, N6_Perc at 32 + 2 = 34 gives 27 mod
            ' 5 = 2 and 27 \ 5 + 1 = 6.
            Me.dcN6_Da = New System.Data.DataColumn("N6_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Da)
            Me.dcN6_A = New System.Data.DataColumn("N6_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_A)
            Me.dcN6_Perc = New System.Data.DataColumn("N6_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Perc)
            Me.dcN6_Minimo = New System.Data.DataColumn("N6_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Minimo)
            Me.dcN6_Massimo = New System.Data.DataColumn("N6_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN6_Massimo)
            ' Group 7 spans ordinals 37 to 41. Inserting a column anywhere above this point would
            ' move this group and every later column by one.
            Me.dcN7_Da = New System.Data.DataColumn("N7_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN7_Da)
            Me.dcN7_A = New System.Data.DataColumn("N7_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN7_A)
            Me.dcN7_Perc = New System.Data.DataColumn("N7_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN7_Perc)
            Me.dcN7_Minimo = New System.Data.DataColumn("N7_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN7_Minimo)
            Me.dcN7_Massimo = New System.Data.DataColumn("N7_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN7_Massimo)
            ' Group 8 spans ordinals 42 to 46.
            Me.dcN8_Da = New System.Data.DataColumn("N8_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN8_Da)
            Me.dcN8_A = New System.Data.DataColumn("N8_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN8_A)
            Me.dcN8_Perc = New System.Data.DataColumn("N8_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN8_Perc)
            Me.dcN8_Minimo = New System.Data.DataColumn("N8_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN8_Minimo)
            Me.dcN8_Massimo = New System.Data.DataColumn("N8_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN8_Massimo)
            ' Group 9 spans ordinals 47 to 51. N9_Massimo at 51 is directly followed by N10_Da.
            Me.dcN9_Da = New System.Data.DataColumn("N9_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN9_Da)
            Me.dcN9_A = New System.Data.DataColumn("N9_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN9_A)
            Me.dcN9_Perc = New System.Data.DataColumn("N9_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN9_Perc)
            Me.dcN9_Minimo = New System.Data.DataColumn("N9_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN9_Minimo)
            Me.dcN9_Massimo = New System.Data.DataColumn("N9_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN9_Massimo)
            ' Group 10 spans ordinals 52 to 56. Two-digit group numbers lengthen the names but
            ' keep the pattern, so name-building code needs no special case from here on.
            Me.dcN10_Da = New System.Data.DataColumn("N10_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN10_Da)
            Me.dcN10_A = New System.Data.DataColumn("N10_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN10_A)
            Me.dcN10_Perc = New System.Data.DataColumn("N10_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN10_Perc)
            Me.dcN10_Minimo = New System.Data.DataColumn("N10_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN10_Minimo)
            Me.dcN10_Massimo = New System.Data.DataColumn("N10_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN10_Massimo)
            ' Group 11 spans ordinals 57 to 61.
            Me.dcN11_Da = New System.Data.DataColumn("N11_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN11_Da)
            Me.dcN11_A = New System.Data.DataColumn("N11_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN11_A)
            Me.dcN11_Perc = New System.Data.DataColumn("N11_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN11_Perc)
            Me.dcN11_Minimo = New System.Data.DataColumn("N11_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN11_Minimo)
            Me.dcN11_Massimo = New System.Data.DataColumn("N11_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN11_Massimo)
            ' Group 12 spans ordinals 62 to 66. Its accessors are the last ones exposed by the
            ' properties below.
            Me.dcN12_Da = New System.Data.DataColumn("N12_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN12_Da)
            Me.dcN12_A = New System.Data.DataColumn("N12_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN12_A)
            Me.dcN12_Perc = New System.Data.DataColumn("N12_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN12_Perc)
            Me.dcN12_Minimo = New System.Data.DataColumn("N12_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN12_Minimo)
            Me.dcN12_Massimo = New System.Data.DataColumn("N12_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN12_Massimo)
            ' Group 13 spans ordinals 67 to 71.
            Me.dcN13_Da = New System.Data.DataColumn("N13_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN13_Da)
            Me.dcN13_A = New System.Data.DataColumn("N13_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN13_A)
            Me.dcN13_Perc = New System.Data.DataColumn("N13_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN13_Perc)
            Me.dcN13_Minimo = New System.Data.DataColumn("N13_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN13_Minimo)
            Me.dcN13_Massimo = New System.Data.DataColumn("N13_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN13_Massimo)
            ' Group 14 spans ordinals 72 to 76.
            Me.dcN14_Da = New System.Data.DataColumn("N14_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN14_Da)
            Me.dcN14_A = New System.Data.DataColumn("N14_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN14_A)
            Me.dcN14_Perc = New System.Data.DataColumn("N14_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN14_Perc)
            Me.dcN14_Minimo = New System.Data.DataColumn("N14_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN14_Minimo)
            Me.dcN14_Massimo = New System.Data.DataColumn("N14_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN14_Massimo)
            ' Group 15 spans ordinals 77 to 81.
            Me.dcN15_Da = New System.Data.DataColumn("N15_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN15_Da)
            Me.dcN15_A = New System.Data.DataColumn("N15_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN15_A)
            Me.dcN15_Perc = New System.Data.DataColumn("N15_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN15_Perc)
            Me.dcN15_Minimo = New System.Data.DataColumn("N15_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN15_Minimo)
            Me.dcN15_Massimo = New System.Data.DataColumn("N15_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN15_Massimo)
            ' Group 16 spans ordinals 82 to 86.
            Me.dcN16_Da = New System.Data.DataColumn("N16_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN16_Da)
            Me.dcN16_A = New System.Data.DataColumn("N16_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN16_A)
            Me.dcN16_Perc = New System.Data.DataColumn("N16_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN16_Perc)
            Me.dcN16_Minimo = New System.Data.DataColumn("N16_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN16_Minimo)
            Me.dcN16_Massimo = New System.Data.DataColumn("N16_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN16_Massimo)
            ' Group 17 spans ordinals 87 to 91.
            Me.dcN17_Da = New System.Data.DataColumn("N17_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN17_Da)
            Me.dcN17_A = New System.Data.DataColumn("N17_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN17_A)
            Me.dcN17_Perc = New System.Data.DataColumn("N17_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN17_Perc)
            Me.dcN17_Minimo = New System.Data.DataColumn("N17_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN17_Minimo)
            Me.dcN17_Massimo = New System.Data.DataColumn("N17_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN17_Massimo)
            ' Group 18 spans ordinals 92 to 96. N18_Massimo at 96 is the last bracket column, so
            ' the amount fields begin at 97.
            Me.dcN18_Da = New System.Data.DataColumn("N18_Da", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN18_Da)
            Me.dcN18_A = New System.Data.DataColumn("N18_A", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN18_A)
            Me.dcN18_Perc = New System.Data.DataColumn("N18_Perc", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN18_Perc)
            Me.dcN18_Minimo = New System.Data.DataColumn("N18_Minimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN18_Minimo)
            Me.dcN18_Massimo = New System.Data.DataColumn("N18_Massimo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcN18_Massimo)
            ' From here on, the amount fields are independent nullable decimals. No expression,
            ' default value or constraint links them to the bracket columns or to each other.
            Me.dcVLVX = New System.Data.DataColumn("VLVX", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' VLVX is the first amount field, at ordinal 97 (92 + 5) on an empty start. The 33
            ' amount fields run from 97 to 129.
            Me.Columns.Add(Me.dcVLVX)
            Me.dcVA = New System.Data.DataColumn("VA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVA)
            Me.dcVC = New System.Data.DataColumn("VC", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVC)
            Me.dcVD = New System.Data.DataColumn("VD", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVD)
            Me.dcVE = New System.Data.DataColumn("VE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVE)
            ' VF sits at ordinal 102. The twelve VF_ columns after it occupy 103 to 114, ending
            ' with VF_Oleoturismo.
            Me.dcVF = New System.Data.DataColumn("VF", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF)
            Me.dcVF_NoRegSpec = New System.Data.DataColumn("VF_NoRegSpec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_NoRegSpec)
            Me.dcVF_Viaggi = New System.Data.DataColumn("VF_Viaggi", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_Viaggi)
            Me.dcVF_RegSpec = New System.Data.DataColumn("VF_RegSpec", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_RegSpec)
            Me.dcVF_OpEsenti = New System.Data.DataColumn("VF_OpEsenti", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_OpEsenti)
            Me.dcVF_Agriturismo = New System.Data.DataColumn("VF_Agriturismo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_Agriturismo)
            Me.dcVF_OpAgr = New System.Data.DataColumn("VF_OpAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_OpAgr)
            Me.dcVF_SpettViagg = New System.Data.DataColumn("VF_SpettViagg", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_SpettViagg)
            Me.dcVF_AgrConnes = New System.Data.DataColumn("VF_AgrConnes", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_AgrConnes)
            Me.dcVF_ImpAgr = New System.Data.DataColumn("VF_ImpAgr", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_ImpAgr)
            Me.dcVF_ProspRett = New System.Data.DataColumn("VF_ProspRett", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_ProspRett)
            Me.dcVF_Enoturismo = New System.Data.DataColumn("VF_Enoturismo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_Enoturismo)
            Me.dcVF_Oleoturismo = New System.Data.DataColumn("VF_Oleoturismo", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVF_Oleoturismo)
            ' VT is at ordinal 115. From here the V columns are not in alphabetical order (VT, VJ,
            ' VH, VM, VK, VN, VO, VG, VP at 115 to 123). Positional readers must follow this
            ' listing, and sorting the Add calls would move their ordinals.
            Me.dcVT = New System.Data.DataColumn("VT", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVT)
            Me.dcVJ = New System.Data.DataColumn("VJ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVJ)
            Me.dcVH = New System.Data.DataColumn("VH", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVH)
            Me.dcVM = New System.Data.DataColumn("VM", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVM)
            Me.dcVK = New System.Data.DataColumn("VK", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVK)
            Me.dcVN = New System.Data.DataColumn("VN", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVN)
            Me.dcVO = New System.Data.DataColumn("VO", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVO)
            Me.dcVG = New System.Data.DataColumn("VG", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVG)
            Me.dcVP = New System.Data.DataColumn("VP", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVP)
            ' ModAggIVA is at ordinal 124, then MOD26PR at 125, ModIVA74Bis at 126, QuoFissaInd at
            ' 127 and QuoFissaInvio at 128. A lookup by name such as Columns("mod26pr") still
            ' finds MOD26PR, because the collection falls back to a case-insensitive match when
            ' only one column fits.
            Me.dcModAggIVA = New System.Data.DataColumn("ModAggIVA", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcModAggIVA)
            Me.dcMOD26PR = New System.Data.DataColumn("MOD26PR", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcMOD26PR)
            Me.dcModIVA74Bis = New System.Data.DataColumn("ModIVA74Bis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcModIVA74Bis)
            Me.dcQuoFissaInd = New System.Data.DataColumn("QuoFissaInd", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoFissaInd)
            Me.dcQuoFissaInvio = New System.Data.DataColumn("QuoFissaInvio", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcQuoFissaInvio)
            ' VQ, at ordinal 129, is the last amount column. It comes after the Mod and QuoFissa
            ' group rather than beside the other V columns.
            Me.dcVQ = New System.Data.DataColumn("VQ", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.Columns.Add(Me.dcVQ)
            ' Sys_Identity is numbered by the DataTable in memory. It is not part of the unique
            ' key; Codice is the key. The values it produces are local to this table instance and
            ' are not tied to any database-generated number.
            Me.dcSys_Identity = New System.Data.DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' AllowDBNull is False, but AutoIncrement fills the value on NewRow. Only an explicit
            ' assignment of DBNull would violate it.
            dcSys_Identity.AllowDBNull = False
            ' AutoIncrement does not stop explicit values from being stored. A row copied in by
            ' Merge, ImportRow or an XML read keeps the Sys_Identity number it carries rather than
            ' receiving a fresh one.
            dcSys_Identity.AutoIncrement = True
            ' With seed 1 and step 1, rows created in a fresh table receive 1, 2, 3 and so on, in
            ' creation order.
            dcSys_Identity.AutoIncrementSeed = 1
            ' Seed and step are set while the table has no rows. The first row created receives 1,
            ' and each later row adds the step, so the third row created gets 1 + 2 × 1 = 3.
            dcSys_Identity.AutoIncrementStep = 1
            ' On an empty start, Sys_Identity is ordinal 130, the last column, which gives 131
            ' columns in all.
            Me.Columns.Add(Me.dcSys_Identity)
            ' Passing True as the last argument makes this constraint the table's primary key. As
            ' a result, Codice also becomes non-nullable, and Rows.Find can look rows up by code.
            ' Adding a row with an empty Codice throws NoNullAllowedException. Adding a second row
            ' with the same Codice throws ConstraintException while constraints are enforced.
            ' Whether two codes that differ only in case collide follows the table's CaseSensitive
            ' setting. This line must stay after Codice has been added to Columns, because a
            ' constraint can only reference columns of this table. Code that finds or removes the
            ' constraint by the name "UqcIVA_164" depends on that name staying unchanged.
            Me.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_164", New System.Data.DataColumn() {Me.dcCodice}, True))

        End Sub

        ''' <summary>
        ''' Each ...Column property returns the same DataColumn instance held in Columns. Indexing a
        ''' row with it avoids a lookup by column name and stays valid if the column's display text
        ''' is used elsewhere. All the accessors below follow this pattern and differ only in the
        ''' field they return.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As System.Data.DataColumn
            Get
                ' Indexing a row with FLAGColumn returns either a String or DBNull.Value. Option
                ' Strict Off lets such a value be compared or converted without an explicit cast,
                ' so testing for DBNull is up to the reader.
                Return Me.dcFLAG
            End Get
        End Property

        ''' <summary>
        ''' DatVarColumn.MaxLength reports 6, so input checks can read the limit from the column
        ''' instead of repeating the number.
        ''' </summary>
        Public ReadOnly Property DatVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcDatVar
            End Get
        End Property

        ''' <summary>
        ''' OraVarColumn.MaxLength reports 4. Text longer than that must be cut before it is
        ''' assigned through this column.
        ''' </summary>
        Public ReadOnly Property OraVarColumn() As System.Data.DataColumn
            Get
                Return Me.dcOraVar
            End Get
        End Property

        ''' <summary>
        ''' FlagEditColumn.MaxLength reports 1, the same as FLAGColumn, so both flags share the same
        ''' assignment rule.
        ''' </summary>
        Public ReadOnly Property FlagEditColumn() As System.Data.DataColumn
            Get
                Return Me.dcFlagEdit
            End Get
        End Property

        ''' <summary>
        ''' The constraint made Codice the primary key, so PrimaryKey(0) is this same object and
        ''' Rows.Find(code) searches by Codice. If the owning DataSet has EnforceConstraints
        ''' switched off, duplicate codes can be loaded, and switching it back on then throws
        ''' ConstraintException.
        ''' </summary>
        Public ReadOnly Property CodiceColumn() As System.Data.DataColumn
            Get
                Return Me.dcCodice
            End Get
        End Property

        ''' <summary>
        ''' ExtendedProperties("PK") reads True through both DescrizioneColumn and CodiceColumn.
        ''' That flag alone cannot tell which column is the key; the table's PrimaryKey can.
        ''' </summary>
        Public ReadOnly Property DescrizioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcDescrizione
            End Get
        End Property

        ''' <summary>
        ''' Reading a row through MaxImponibileColumn gives a boxed Decimal once a value is set, and
        ''' DBNull before that.
        ''' </summary>
        Public ReadOnly Property MaxImponibileColumn() As System.Data.DataColumn
            Get
                Return Me.dcMaxImponibile
            End Get
        End Property

        ''' <summary>
        ''' N1_DaColumn.Ordinal gives 7 on an empty start. Reading Ordinal at run time avoids
        ''' hard-coding positions worked out from the layout in InitClass.
        ''' </summary>
        Public ReadOnly Property N1_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Da
            End Get
        End Property

        ''' <summary>
        ''' N1_AColumn is ordinal 8, one after N1_Da, matching the fixed order within each group.
        ''' </summary>
        Public ReadOnly Property N1_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_A
            End Get
        End Property

        ''' <summary>
        ''' N1_PercColumn is ordinal 9. Its DataType is Decimal, like every bracket column.
        ''' </summary>
        Public ReadOnly Property N1_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Perc
            End Get
        End Property

        Public ReadOnly Property N1_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Minimo
            End Get
        End Property

        Public ReadOnly Property N1_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN1_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N2_DaColumn is ordinal 12. It is the same object that Columns("N2_Da") returns, so a
        ''' reference comparison of the two is True.
        ''' </summary>
        Public ReadOnly Property N2_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Da
            End Get
        End Property

        Public ReadOnly Property N2_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_A
            End Get
        End Property

        Public ReadOnly Property N2_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Perc
            End Get
        End Property

        Public ReadOnly Property N2_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Minimo
            End Get
        End Property

        Public ReadOnly Property N2_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN2_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N3_DaColumn is ordinal 17, which is 7 + 5 × 2.
        ''' </summary>
        Public ReadOnly Property N3_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Da
            End Get
        End Property

        Public ReadOnly Property N3_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_A
            End Get
        End Property

        Public ReadOnly Property N3_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Perc
            End Get
        End Property

        Public ReadOnly Property N3_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Minimo
            End Get
        End Property

        Public ReadOnly Property N3_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN3_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N4_DaColumn is ordinal 22, which is 7 + 5 × 3.
        ''' </summary>
        Public ReadOnly Property N4_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Da
            End Get
        End Property

        Public ReadOnly Property N4_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_A
            End Get
        End Property

        Public ReadOnly Property N4_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Perc
            End Get
        End Property

        Public ReadOnly Property N4_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Minimo
            End Get
        End Property

        Public ReadOnly Property N4_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN4_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N5_DaColumn is ordinal 27, which is 7 + 5 × 4.
        ''' </summary>
        Public ReadOnly Property N5_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Da
            End Get
        End Property

        Public ReadOnly Property N5_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_A
            End Get
        End Property

        Public ReadOnly Property N5_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Perc
            End Get
        End Property

        Public ReadOnly Property N5_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Minimo
            End Get
        End Property

        Public ReadOnly Property N5_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN5_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N6_DaColumn is ordinal 32. Its Minimo and Massimo accessors follow at 35 and 36.
        ''' </summary>
        Public ReadOnly Property N6_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Da
            End Get
        End Property

        Public ReadOnly Property N6_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_A
            End Get
        End Property

        Public ReadOnly Property N6_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Perc
            End Get
        End Property

        Public ReadOnly Property N6_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Minimo
            End Get
        End Property

        Public ReadOnly Property N6_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN6_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N7_DaColumn is ordinal 37, which is 7 + 5 × 6.
        ''' </summary>
        Public ReadOnly Property N7_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Da
            End Get
        End Property

        Public ReadOnly Property N7_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_A
            End Get
        End Property

        Public ReadOnly Property N7_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Perc
            End Get
        End Property

        Public ReadOnly Property N7_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Minimo
            End Get
        End Property

        Public ReadOnly Property N7_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN7_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N8_DaColumn is ordinal 42, which is 7 + 5 × 7.
        ''' </summary>
        Public ReadOnly Property N8_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Da
            End Get
        End Property

        Public ReadOnly Property N8_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_A
            End Get
        End Property

        Public ReadOnly Property N8_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Perc
            End Get
        End Property

        Public ReadOnly Property N8_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Minimo
            End Get
        End Property

        Public ReadOnly Property N8_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN8_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N9_DaColumn is ordinal 47, which is 7 + 5 × 8.
        ''' </summary>
        Public ReadOnly Property N9_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN9_Da
            End Get
        End Property

        Public ReadOnly Property N9_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN9_A
            End Get
        End Property

        Public ReadOnly Property N9_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN9_Perc
            End Get
        End Property

        Public ReadOnly Property N9_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN9_Minimo
            End Get
        End Property

        Public ReadOnly Property N9_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN9_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N10_DaColumn is ordinal 52. From this group on, the two-digit prefix does not change the
        ''' five-column stride.
        ''' </summary>
        Public ReadOnly Property N10_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_Da
            End Get
        End Property

        Public ReadOnly Property N10_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_A
            End Get
        End Property

        Public ReadOnly Property N10_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_Perc
            End Get
        End Property

        Public ReadOnly Property N10_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_Minimo
            End Get
        End Property

        Public ReadOnly Property N10_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN10_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N11_DaColumn is ordinal 57, which is 7 + 5 × 10.
        ''' </summary>
        Public ReadOnly Property N11_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_Da
            End Get
        End Property

        Public ReadOnly Property N11_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_A
            End Get
        End Property

        Public ReadOnly Property N11_PercColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_Perc
            End Get
        End Property

        Public ReadOnly Property N11_MinimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_Minimo
            End Get
        End Property

        Public ReadOnly Property N11_MassimoColumn() As System.Data.DataColumn
            Get
                Return Me.dcN11_Massimo
            End Get
        End Property

        ''' <summary>
        ''' N12_DaColumn is ordinal 62, which is 7 + 5 × 11. N12_AColumn follows at 63.
        ''' </summary>
        Public ReadOnly Property N12_DaColumn() As System.Data.DataColumn
            Get
                Return Me.dcN12_Da
            End Get
        End Property

        Public ReadOnly Property N12_AColumn() As System.Data.DataColumn
            Get
                Return Me.dcN12_A
            End Get
        End Property

        Public ReadOnly Property N12_PercColumn() As System.Data.DataColumn
            Get
                ' N12_PercColumn is ordinal 64, which is 62 + 2, the Perc slot of group 12.
                Return Me.dcN12_Perc
            End Get
        End Property


    End Class


End Class
