' Gives typed access to the cells of one IVA_019 row on top of the field helpers inherited from
' DataRowBase. Each accessor reaches its cell through Item with a column object from dtIVA_019 and
' also passes that column's name to the helper. Most columns come as a pair: a read/write property
' that reads with the flag set to False, and a read-only overload that forwards a caller-chosen
' Boolean to the same getter. Writes go straight to the row through SetField, and nothing is
' cached, so every read sees the cell's current content. One setter checks its input and drops
' values outside its allowed set.
Partial Public Class dsIVA_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    '@@TAG: [INIT_PARTIAL_CLASS]

    '@@TAG


    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '@@TAG: [GEN_COLUMN_ACCESS_CODE]

        '"TotAcqNettiImp", "Long", 19, 0, "0", "", "", "", ""
        Public ReadOnly Property TotAcqNettiImp(bolNegative As Boolean) As Long
            Get
                ' This column has only the flag-taking read and no setter in this class. The
                ' caller's Boolean reaches GetFieldlong unchanged, together with the raw cell and
                ' the column name.
                Return GetFieldlong(Item(dtIVA_019.TotAcqNettiImpColumn), dtIVA_019.TotAcqNettiImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"TotOpAttive", "Long", 19, 0, "0", "", "", "", ""
        Public Property TotOpAttive As Long
            Get
                ' The parameterless getter fixes the flag at False. For the same cell, TotOpAttive
                ' and TotOpAttive(False) therefore return the same result.
                Return GetFieldlong(Item(dtIVA_019.TotOpAttiveColumn), dtIVA_019.TotOpAttiveColumn.ColumnName, False)
            End Get
            Set
                ' SetField gets the cell, the new Long and the column name. The property does no
                ' range or sign check of its own, so any Long the caller passes reaches SetField
                ' as is.
                SetField(Item(dtIVA_019.TotOpAttiveColumn), Value, dtIVA_019.TotOpAttiveColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB chooses between the two members by their parameters: TotOpAttive binds to the
        ''' read/write form, and TotOpAttive(True) or TotOpAttive(False) binds to this read-only
        ''' one. That is why this one has no Set.
        ''' </summary>
        Public ReadOnly Property TotOpAttive(bolNegative As Boolean) As Long
            Get
                ' Reading the same cell with True here and through the plain property elsewhere
                ' may give different results, because the flag is the only argument that changes
                ' between the two calls.
                Return GetFieldlong(Item(dtIVA_019.TotOpAttiveColumn), dtIVA_019.TotOpAttiveColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"TotOpAttiveImp", "Long", 19, 0, "0", "", "", "", ""
        Public Property TotOpAttiveImp As Long
            Get
                ' Every Long column reads through the same helper with the same three arguments. A
                ' change to how Long cells are interpreted belongs in GetFieldlong rather than in
                ' each property.
                Return GetFieldlong(Item(dtIVA_019.TotOpAttiveImpColumn), dtIVA_019.TotOpAttiveImpColumn.ColumnName, False)
            End Get
            Set
                ' The column name comes from the column object rather than being typed as text, so
                ' it cannot drift from the column the cell belongs to.
                SetField(Item(dtIVA_019.TotOpAttiveImpColumn), Value, dtIVA_019.TotOpAttiveImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttiveImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.TotOpAttiveImpColumn), dtIVA_019.TotOpAttiveImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"CesBeniAmm", "Long", 19, 0, "0", "", "", "", ""
        Public Property CesBeniAmm As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.CesBeniAmmColumn), dtIVA_019.CesBeniAmmColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.CesBeniAmmColumn), Value, dtIVA_019.CesBeniAmmColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CesBeniAmm(bolNegative As Boolean) As Long
            Get
                ' The overload repeats the lookup of the plain getter, so both forms always
                ' address the same cell for CesBeniAmm.
                Return GetFieldlong(Item(dtIVA_019.CesBeniAmmColumn), dtIVA_019.CesBeniAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"CesBeniAmmImp", "Long", 19, 0, "0", "", "", "", ""
        Public Property CesBeniAmmImp As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.CesBeniAmmImpColumn), dtIVA_019.CesBeniAmmImpColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.CesBeniAmmImpColumn), Value, dtIVA_019.CesBeniAmmImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CesBeniAmmImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.CesBeniAmmImpColumn), dtIVA_019.CesBeniAmmImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"OpEffNormaArt17", "Long", 19, 0, "0", "", "", "", ""
        Public Property OpEffNormaArt17 As Long
            Get
                ' The raw cell from Item is passed through untouched, so whatever the cell holds,
                ' DBNull included, is interpreted by GetFieldlong and not here.
                Return GetFieldlong(Item(dtIVA_019.OpEffNormaArt17Column), dtIVA_019.OpEffNormaArt17Column.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.OpEffNormaArt17Column), Value, dtIVA_019.OpEffNormaArt17Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OpEffNormaArt17(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.OpEffNormaArt17Column), dtIVA_019.OpEffNormaArt17Column.ColumnName, bolNegative)
            End Get
        End Property

        '"TotOpAttNette", "Long", 19, 0, "0", "", "", "", ""
        Public Property TotOpAttNette As Long
            Get
                ' Reading takes no arguments beyond the column, so the value depends only on this
                ' row's cell and not on any other column of the row.
                Return GetFieldlong(Item(dtIVA_019.TotOpAttNetteColumn), dtIVA_019.TotOpAttNetteColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.TotOpAttNetteColumn), Value, dtIVA_019.TotOpAttNetteColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttNette(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.TotOpAttNetteColumn), dtIVA_019.TotOpAttNetteColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"TotOpAttNetteImp", "Long", 19, 0, "0", "", "", "", ""
        Public Property TotOpAttNetteImp As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.TotOpAttNetteImpColumn), dtIVA_019.TotOpAttNetteImpColumn.ColumnName, False)
            End Get
            Set
                ' Like the other setters, this one writes immediately. Setting several columns
                ' means one SetField call per property, in the order the caller sets them.
                SetField(Item(dtIVA_019.TotOpAttNetteImpColumn), Value, dtIVA_019.TotOpAttNetteImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property TotOpAttNetteImp(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.TotOpAttNetteImpColumn), dtIVA_019.TotOpAttNetteImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"AliMediaAcq", "Decimal", 8, 2, "0", "", "", "", ""
        Public Property AliMediaAcq As Decimal
            Get
                ' Decimal columns use GetFieldDec instead of GetFieldlong, with the same cell,
                ' name and flag arguments, so the property returns a value with a fractional part.
                Return GetFieldDec(Item(dtIVA_019.AliMediaAcqColumn), dtIVA_019.AliMediaAcqColumn.ColumnName, False)
            End Get
            Set
                ' SetField is called here with a Decimal and elsewhere with a Long or a Short, so
                ' one helper serves every column type in the row.
                SetField(Item(dtIVA_019.AliMediaAcqColumn), Value, dtIVA_019.AliMediaAcqColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Decimal overload mirrors the Long ones: the caller's Boolean goes to GetFieldDec
        ''' unchanged, and only the read side takes the flag.
        ''' </summary>
        Public ReadOnly Property AliMediaAcq(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dtIVA_019.AliMediaAcqColumn), dtIVA_019.AliMediaAcqColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"AliMediaOpEff", "Decimal", 8, 2, "0", "", "", "", ""
        Public Property AliMediaOpEff As Decimal
            Get
                Return GetFieldDec(Item(dtIVA_019.AliMediaOpEffColumn), dtIVA_019.AliMediaOpEffColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.AliMediaOpEffColumn), Value, dtIVA_019.AliMediaOpEffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliMediaOpEff(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dtIVA_019.AliMediaOpEffColumn), dtIVA_019.AliMediaOpEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"AliMediaMagg", "Decimal", 8, 2, "0", "", "", "", ""
        Public Property AliMediaMagg As Decimal
            Get
                Return GetFieldDec(Item(dtIVA_019.AliMediaMaggColumn), dtIVA_019.AliMediaMaggColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.AliMediaMaggColumn), Value, dtIVA_019.AliMediaMaggColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AliMediaMagg(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dtIVA_019.AliMediaMaggColumn), dtIVA_019.AliMediaMaggColumn.ColumnName, bolNegative)
            End Get
        End Property
        '@@TAG

        '"Riporto2", "Short", 1, 0, "0", "", "", "0,1", ""
        Public Property Riporto2 As Short
            Get
                ' Short columns read through GetFieldShort, which takes only the cell and the
                ' column name. No flag exists for it, so this property has no Boolean overload.
                Return GetFieldShort(Item(dtIVA_019.Riporto2Column), dtIVA_019.Riporto2Column.ColumnName)
            End Get
            Set(Value As Short)
                ' The allowed values are checked by substring search in the text of Value. A Short
                ' never prints with leading zeros or a bar, so only "0" and "1" pass: 1 gives "1"
                ' and is accepted, while 10 gives "10" and -1 gives "-1", which are both rejected.
                ' These match the 0,1 list in the header comment.
                If Not "0|1".Contains(Value.ToString) Then
                    ' A rejected value shows a modal message naming the value, the column and the
                    ' table. The caller gets no exception and no return code, so code that sets
                    ' Riporto2 cannot tell that the write was dropped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto2 della tabella IVA_019", Value.ToString))
                    ' Returning before SetField leaves the cell at its previous value instead of
                    ' writing the rejected one.
                    Return
                End If
                '@@TAG: [GEN_INLINE_ELABORATIVE_COMBO_BLOCK_SHORT]

                SetField(Item(dtIVA_019.Riporto2Column), Value, dtIVA_019.Riporto2Column.ColumnName)

                '@@TAG
            End Set
        End Property
        '@@TAG

        '"AmmOpNoImpon", "Long", 19, 0, "0", "", "", "", ""
        Public Property AmmOpNoImpon As Long
            Get
                ' The parameterless read passes False, the same as every other read/write Long
                ' property in the row.
                Return GetFieldlong(Item(dtIVA_019.AmmOpNoImponColumn), dtIVA_019.AmmOpNoImponColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.AmmOpNoImponColumn), Value, dtIVA_019.AmmOpNoImponColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AmmOpNoImpon(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.AmmOpNoImponColumn), dtIVA_019.AmmOpNoImponColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"AmmOpEff", "Long", 19, 0, "0", "", "", "", ""
        Public Property AmmOpEff As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.AmmOpEffColumn), dtIVA_019.AmmOpEffColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.AmmOpEffColumn), Value, dtIVA_019.AmmOpEffColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property AmmOpEff(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.AmmOpEffColumn), dtIVA_019.AmmOpEffColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"Percentuale", "Decimal", 8, 2, "0", "", "", "", ""
        Public Property Percentuale As Decimal
            Get
                ' The header comment lists this column as Decimal with 8 and 2. The property
                ' neither rounds nor limits the value and hands it to SetField as given.
                Return GetFieldDec(Item(dtIVA_019.PercentualeColumn), dtIVA_019.PercentualeColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.PercentualeColumn), Value, dtIVA_019.PercentualeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Percentuale(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Item(dtIVA_019.PercentualeColumn), dtIVA_019.PercentualeColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"ImpBeniAmmAnnua", "Long", 19, 0, "0", "", "", "", ""
        Public Property ImpBeniAmmAnnua As Long
            Get
                ' No property in this class derives one column from another. Each total is read
                ' from and written to its own cell, so related columns stay consistent only if
                ' callers set them together.
                Return GetFieldlong(Item(dtIVA_019.ImpBeniAmmAnnuaColumn), dtIVA_019.ImpBeniAmmAnnuaColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.ImpBeniAmmAnnuaColumn), Value, dtIVA_019.ImpBeniAmmAnnuaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpBeniAmmAnnua(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.ImpBeniAmmAnnuaColumn), dtIVA_019.ImpBeniAmmAnnuaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"ImpBeniAmmPrec", "Long", 19, 0, "0", "", "", "", ""
        Public Property ImpBeniAmmPrec As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.ImpBeniAmmPrecColumn), dtIVA_019.ImpBeniAmmPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.ImpBeniAmmPrecColumn), Value, dtIVA_019.ImpBeniAmmPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpBeniAmmPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.ImpBeniAmmPrecColumn), dtIVA_019.ImpBeniAmmPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"ImpBeniStudi", "Long", 19, 0, "0", "", "", "", ""
        Public Property ImpBeniStudi As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.ImpBeniStudiColumn), dtIVA_019.ImpBeniStudiColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.ImpBeniStudiColumn), Value, dtIVA_019.ImpBeniStudiColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpBeniStudi(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.ImpBeniStudiColumn), dtIVA_019.ImpBeniStudiColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"OpNoSoggEstero", "Long", 19, 0, "0", "", "", "", ""
        Public Property OpNoSoggEstero As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.OpNoSoggEsteroColumn), dtIVA_019.OpNoSoggEsteroColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.OpNoSoggEsteroColumn), Value, dtIVA_019.OpNoSoggEsteroColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property OpNoSoggEstero(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.OpNoSoggEsteroColumn), dtIVA_019.OpNoSoggEsteroColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"Riporto3", "Short", 1, 0, "0", "", "", "", ""
        Public Property Riporto3 As Short
            Get
                ' In Riporto2's header comment the position holding 0,1 lists allowed values, and
                ' its setter checks them. Here that position is empty and the setter writes any
                ' Short.
                Return GetFieldShort(Item(dtIVA_019.Riporto3Column), dtIVA_019.Riporto3Column.ColumnName)
            End Get
            Set
                ' The Set block declares no parameter, so Value is the implicit parameter typed as
                ' Short by the property, with no check before SetField.
                SetField(Item(dtIVA_019.Riporto3Column), Value, dtIVA_019.Riporto3Column.ColumnName)
            End Set
        End Property

        '"IvaOpNoImp", "Long", 19, 0, "0", "", "", "", ""
        Public Property IvaOpNoImp As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.IvaOpNoImpColumn), dtIVA_019.IvaOpNoImpColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.IvaOpNoImpColumn), Value, dtIVA_019.IvaOpNoImpColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaOpNoImp(bolNegative As Boolean) As Long
            Get
                ' The IVA pair follows the common shape: a False read in the plain property and a
                ' forwarded flag in this overload.
                Return GetFieldlong(Item(dtIVA_019.IvaOpNoImpColumn), dtIVA_019.IvaOpNoImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"IvaOpNoImpPrec", "Long", 19, 0, "0", "", "", "", ""
        Public Property IvaOpNoImpPrec As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.IvaOpNoImpPrecColumn), dtIVA_019.IvaOpNoImpPrecColumn.ColumnName, False)
            End Get
            Set
                SetField(Item(dtIVA_019.IvaOpNoImpPrecColumn), Value, dtIVA_019.IvaOpNoImpPrecColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IvaOpNoImpPrec(bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Item(dtIVA_019.IvaOpNoImpPrecColumn), dtIVA_019.IvaOpNoImpPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        '"R3", "Long", 19, 0, "0", "", "", "", ""
        Public Property R3 As Long
            Get
                ' R3 has only the read/write form, so every read of this column goes through
                ' GetFieldlong with the flag fixed at False.
                Return GetFieldlong(Item(dtIVA_019.R3Column), dtIVA_019.R3Column.ColumnName, False)
            End Get
            Set
                ' Last write path in the row. As with the others, the cell, the value and the
                ' column name go to SetField in that order.
                SetField(Item(dtIVA_019.R3Column), Value, dtIVA_019.R3Column.ColumnName)
            End Set
        End Property

        '@@TAG

    End Class

End Class
