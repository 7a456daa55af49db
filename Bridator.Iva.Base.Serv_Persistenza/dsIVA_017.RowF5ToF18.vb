' Partial row class exposing typed Long accessors for the _IVA_017 table: Imp/Iva column pairs
' numbered 5 through 13, then F17 and a group of F18 columns. Every getter reads the raw cell
' through MyBase.Item with the column object taken from dtIVA_017, then hands it with the column
' name to the base GetFieldlong. Every setter hands the cell's present content, the new value and
' the column name to the base SetField, so conversion and change handling stay in DataRowBase.
' Each read-write property except F18c2 is paired with a read-only overload that passes a
' caller-chosen bolNegative flag instead of the fixed False.
Partial Public Class dsIVA_017
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        '''<summary>
        ''' _IVA_017.


        Public Property F5Imp() As Long

            Get

                ' Resolves the column from dtIVA_017 on each call, so the raw cell and the column
                ' name used for conversion always describe the same column; the fixed False flag
                ' makes this read equal to F5Imp(False).
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F5ImpColumn), Me.dtIVA_017.F5ImpColumn.ColumnName, False)

            End Get

            Set

                ' SetField receives the cell's present content, the new Long and the column name;
                ' writing the cell itself is left to the base class.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F5ImpColumn), value, Me.dtIVA_017.F5ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F5Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Same read as the plain getter, except that bolNegative is forwarded unchanged to
                ' GetFieldlong; F5Imp(False) and F5Imp return the same Long for the same row
                ' state.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F5ImpColumn), Me.dtIVA_017.F5ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F5Iva() As Long

            Get

                ' Reads the F5Iva cell with the flag fixed to False, just as the Imp getter of the
                ' same number does.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F5IvaColumn), Me.dtIVA_017.F5IvaColumn.ColumnName, False)

            End Get

            Set

                ' Writes through SetField, keeping the column object and the column name it
                ' receives in step by taking both from F5IvaColumn.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F5IvaColumn), value, Me.dtIVA_017.F5IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F5Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Caller-controlled flag variant of F5Iva; only the third argument differs from
                ' the plain getter.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F5IvaColumn), Me.dtIVA_017.F5IvaColumn.ColumnName, bolNegative)

            End Get

        End Property


        '''<summary>
        ''' _IVA_017.


        Public Property F6Imp() As Long

            Get

                ' Plain read of F6Imp; the flag is fixed to False here.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F6ImpColumn), Me.dtIVA_017.F6ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F6Imp through the base SetField, passing both the current cell and
                ' the new value.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F6ImpColumn), value, Me.dtIVA_017.F6ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F6Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Forwards bolNegative for F6Imp; passing False gives the plain getter's result.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F6ImpColumn), Me.dtIVA_017.F6ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F6Iva() As Long

            Get

                ' Plain read of F6Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F6IvaColumn), Me.dtIVA_017.F6IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F6Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F6IvaColumn), value, Me.dtIVA_017.F6IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F6Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F6Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F6IvaColumn), Me.dtIVA_017.F6IvaColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F7Imp() As Long

            Get

                ' Plain read of F7Imp; column object and column name both come from F7ImpColumn,
                ' so a rename in the table keeps them aligned.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F7ImpColumn), Me.dtIVA_017.F7ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F7Imp through SetField with the present cell content as first
                ' argument.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F7ImpColumn), value, Me.dtIVA_017.F7ImpColumn.ColumnName)

            End Set

        End Property

        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F7Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F7Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F7ImpColumn), Me.dtIVA_017.F7ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F7Iva() As Long

            Get

                ' Plain read of F7Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F7IvaColumn), Me.dtIVA_017.F7IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F7Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F7IvaColumn), value, Me.dtIVA_017.F7IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F7Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F7Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F7IvaColumn), Me.dtIVA_017.F7IvaColumn.ColumnName, bolNegative)

            End Get


        End Property


        '''<summary>
        ''' _IVA_017.


        Public Property F8Imp() As Long

            Get

                ' Plain read of F8Imp; the flag is fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F8ImpColumn), Me.dtIVA_017.F8ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F8Imp through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F8ImpColumn), value, Me.dtIVA_017.F8ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F8Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F8Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F8ImpColumn), Me.dtIVA_017.F8ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F8Iva() As Long

            Get

                ' Plain read of F8Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F8IvaColumn), Me.dtIVA_017.F8IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F8Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F8IvaColumn), value, Me.dtIVA_017.F8IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F8Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F8Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F8IvaColumn), Me.dtIVA_017.F8IvaColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F9Imp() As Long

            Get

                ' Plain read of F9Imp; the flag is fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F9ImpColumn), Me.dtIVA_017.F9ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F9Imp through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F9ImpColumn), value, Me.dtIVA_017.F9ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F9Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F9Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F9ImpColumn), Me.dtIVA_017.F9ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F9Iva() As Long

            Get

                ' Plain read of F9Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F9IvaColumn), Me.dtIVA_017.F9IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F9Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F9IvaColumn), value, Me.dtIVA_017.F9IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F9Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F9Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F9IvaColumn), Me.dtIVA_017.F9IvaColumn.ColumnName, bolNegative)

            End Get


        End Property


        '''<summary>
        ''' _IVA_017.


        Public Property F10Imp() As Long

            Get

                ' Plain read of F10Imp; the flag is fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F10ImpColumn), Me.dtIVA_017.F10ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F10Imp through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F10ImpColumn), value, Me.dtIVA_017.F10ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F10Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F10Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F10ImpColumn), Me.dtIVA_017.F10ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F10Iva() As Long

            Get

                ' Plain read of F10Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F10IvaColumn), Me.dtIVA_017.F10IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F10Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F10IvaColumn), value, Me.dtIVA_017.F10IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F10Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F10Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F10IvaColumn), Me.dtIVA_017.F10IvaColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F11Imp() As Long

            Get

                ' Plain read of F11Imp; the flag is fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F11ImpColumn), Me.dtIVA_017.F11ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F11Imp through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F11ImpColumn), value, Me.dtIVA_017.F11ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F11Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F11Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F11ImpColumn), Me.dtIVA_017.F11ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F11Iva() As Long

            Get

                ' Plain read of F11Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F11IvaColumn), Me.dtIVA_017.F11IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F11Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F11IvaColumn), value, Me.dtIVA_017.F11IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F11Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F11Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F11IvaColumn), Me.dtIVA_017.F11IvaColumn.ColumnName, bolNegative)

            End Get


        End Property


        '''<summary>
        ''' _IVA_017.


        Public Property F12Imp() As Long

            Get

                ' Plain read of F12Imp; the flag is fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F12ImpColumn), Me.dtIVA_017.F12ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F12Imp through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F12ImpColumn), value, Me.dtIVA_017.F12ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F12Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F12Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F12ImpColumn), Me.dtIVA_017.F12ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F12Iva() As Long

            Get

                ' Plain read of F12Iva with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F12IvaColumn), Me.dtIVA_017.F12IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F12Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F12IvaColumn), value, Me.dtIVA_017.F12IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F12Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F12Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F12IvaColumn), Me.dtIVA_017.F12IvaColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F13Imp() As Long

            Get

                ' Plain read of F13Imp, the last of the numbered Imp columns; the flag is fixed to
                ' False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F13ImpColumn), Me.dtIVA_017.F13ImpColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F13Imp through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F13ImpColumn), value, Me.dtIVA_017.F13ImpColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F13Imp(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F13Imp.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F13ImpColumn), Me.dtIVA_017.F13ImpColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F13Iva() As Long

            Get

                ' Plain read of F13Iva, the last Imp/Iva pair, with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F13IvaColumn), Me.dtIVA_017.F13IvaColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F13Iva through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F13IvaColumn), value, Me.dtIVA_017.F13IvaColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F13Iva(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F13Iva.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F13IvaColumn), Me.dtIVA_017.F13IvaColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F17() As Long

            Get

                ' F17 is a single column rather than an Imp/Iva pair, but it is read the same way,
                ' with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F17Column), Me.dtIVA_017.F17Column.ColumnName, False)

            End Get

            Set

                ' Stores into F17 through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F17Column), value, Me.dtIVA_017.F17Column.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F17(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F17.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F17Column), Me.dtIVA_017.F17Column.ColumnName, bolNegative)

            End Get


        End Property


        '''<summary>
        ''' _IVA_017.


        Public Property F18Ins() As Long

            Get

                ' Plain read of F18Ins, the first of the F18 columns; the flag is fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18InsColumn), Me.dtIVA_017.F18InsColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F18Ins through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F18InsColumn), value, Me.dtIVA_017.F18InsColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F18Ins(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F18Ins.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18InsColumn), Me.dtIVA_017.F18InsColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F18BeniUsati() As Long

            Get

                ' Plain read of F18BeniUsati with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18BeniUsatiColumn), Me.dtIVA_017.F18BeniUsatiColumn.ColumnName, False)

            End Get

            Set

                ' Stores into F18BeniUsati through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F18BeniUsatiColumn), value, Me.dtIVA_017.F18BeniUsatiColumn.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F18BeniUsati(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F18BeniUsati.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18BeniUsatiColumn), Me.dtIVA_017.F18BeniUsatiColumn.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F18c1() As Long

            Get

                ' Plain read of F18c1 with the flag fixed to False.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18c1Column), Me.dtIVA_017.F18c1Column.ColumnName, False)

            End Get

            Set

                ' Stores into F18c1 through the base SetField.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F18c1Column), value, Me.dtIVA_017.F18c1Column.ColumnName)

            End Set

        End Property


        '''<summary>
        ''' _IVA_017.

        Public ReadOnly Property F18c1(ByVal bolNegative As Boolean) As Long

            Get

                ' Flag-forwarding read of F18c1.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18c1Column), Me.dtIVA_017.F18c1Column.ColumnName, bolNegative)

            End Get


        End Property

        '''<summary>
        ''' _IVA_017.


        Public Property F18c2() As Long

            Get

                ' Plain read of F18c2 with the flag fixed to False; this column has no bolNegative
                ' overload here, so callers needing another flag value must go through
                ' GetFieldlong directly.
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_017.F18c2Column), Me.dtIVA_017.F18c2Column.ColumnName, False)

            End Get

            Set

                ' Stores into F18c2 through the base SetField, passing the cell's present content,
                ' the new value and F18c2Column's name.
                MyBase.SetField(MyBase.Item(Me.dtIVA_017.F18c2Column), value, Me.dtIVA_017.F18c2Column.ColumnName)

            End Set

        End Property


    End Class


End Class
