' Gives typed Decimal access to the N12 through N16 fields of an _IVA_164Row, as one partial piece
' of the row class nested in dsIVA_164. Groups N12 to N15 each expose five fields: Da, A, Perc,
' Minimo and Massimo. N16 exposes only Da and A. Every field has a read/write property and a
' read-only overload that takes a Boolean. Each accessor gets its column object from the dtIVA_164
' member, reads the raw cell through the DataRow indexer, and passes it with the column's name to
' the base helpers GetFieldDec or SetField. No state is kept beyond the row itself, so the
' accessors can be called in any order.
Partial Public Class dsIVA_164
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_164Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The plain getter and the Boolean overload read the same column. The only difference is
        ''' the third argument to GetFieldDec, which is fixed at False here and chosen by the caller
        ''' in the overload, so both must be changed together if the column changes.
        ''' </summary>
        Public Overloads Property N12_Da() As Decimal
            Get
                ' The indexer Me(column) returns the cell as an Object from the row's current
                ' version, so the conversion to Decimal is left to GetFieldDec. The column name is
                ' taken from the same column object, so the name and the value always refer to one
                ' field.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_DaColumn), Me.dtIVA_164.N12_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The setter reads the existing cell content first and passes it to SetField
                ' together with the new value and the column name. On a deleted row that read
                ' throws before SetField runs, just as the getter does.
                Me.SetField(Me(Me.dtIVA_164.N12_DaColumn), value, Me.dtIVA_164.N12_DaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' N12_Da(False) returns the same result as N12_Da because both pass False to GetFieldDec.
        ''' What True changes is decided entirely inside that helper.
        ''' </summary>
        Public Overloads ReadOnly Property N12_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_DaColumn), Me.dtIVA_164.N12_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Assigning N12_A writes only its own column. No comparison with N12_Da happens in this
        ''' accessor, so the two bounds can be set in either order.
        ''' </summary>
        Public Overloads Property N12_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_AColumn), Me.dtIVA_164.N12_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Each accessor names its column twice, once for the cell and once for the name. A
                ' copied block must update both the getter and the setter, or it will read one
                ' field and write another.
                Me.SetField(Me(Me.dtIVA_164.N12_AColumn), value, Me.dtIVA_164.N12_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload shares the getter's column, so a caller that switches between the plain
        ''' and Boolean forms always reads the same cell.
        ''' </summary>
        Public Overloads ReadOnly Property N12_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_AColumn), Me.dtIVA_164.N12_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' No scaling or rounding happens in N12_Perc itself. Any such treatment of the percentage
        ''' belongs to GetFieldDec on read and SetField on write.
        ''' </summary>
        Public Overloads Property N12_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_PercColumn), Me.dtIVA_164.N12_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The value goes through SetField unchanged from what the caller supplied.
                Me.SetField(Me(Me.dtIVA_164.N12_PercColumn), value, Me.dtIVA_164.N12_PercColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N12_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_PercColumn), Me.dtIVA_164.N12_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N12_Minimo and N12_Massimo are not checked against each other here. For example, setting
        ''' Minimo to 10 and Massimo to 5 reaches SetField without complaint from these properties.
        ''' </summary>
        Public Overloads Property N12_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_MinimoColumn), Me.dtIVA_164.N12_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N12_MinimoColumn), value, Me.dtIVA_164.N12_MinimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N12_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_MinimoColumn), Me.dtIVA_164.N12_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N12_Massimo closes the N12 group. Every later group keeps the same column order, Da, A,
        ''' Perc, Minimo, Massimo, through N15.
        ''' </summary>
        Public Overloads Property N12_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_MassimoColumn), Me.dtIVA_164.N12_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N12_MassimoColumn), value, Me.dtIVA_164.N12_MassimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N12_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N12_MassimoColumn), Me.dtIVA_164.N12_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Group N13 repeats the N12 layout column for column, with each accessor bound to an N13
        ''' column in both its getter and its setter.
        ''' </summary>
        Public Overloads Property N13_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_DaColumn), Me.dtIVA_164.N13_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N13_DaColumn), value, Me.dtIVA_164.N13_DaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every Boolean overload, the flag is forwarded to GetFieldDec untouched.
        ''' </summary>
        Public Overloads ReadOnly Property N13_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_DaColumn), Me.dtIVA_164.N13_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_AColumn), Me.dtIVA_164.N13_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N13_AColumn), value, Me.dtIVA_164.N13_AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N13_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_AColumn), Me.dtIVA_164.N13_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N13_Perc reads and writes only N13_PercColumn. Rates from different groups are never
        ''' combined by these accessors.
        ''' </summary>
        Public Overloads Property N13_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_PercColumn), Me.dtIVA_164.N13_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N13_PercColumn), value, Me.dtIVA_164.N13_PercColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N13_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_PercColumn), Me.dtIVA_164.N13_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N13 bounds have the same independence as the N12 ones, so each can be assigned
        ''' alone.
        ''' </summary>
        Public Overloads Property N13_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_MinimoColumn), Me.dtIVA_164.N13_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N13_MinimoColumn), value, Me.dtIVA_164.N13_MinimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N13_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_MinimoColumn), Me.dtIVA_164.N13_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Overloads Property N13_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_MassimoColumn), Me.dtIVA_164.N13_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N13_MassimoColumn), value, Me.dtIVA_164.N13_MassimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N13_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N13_MassimoColumn), Me.dtIVA_164.N13_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Group N14 follows the same five-field pattern. Its accessors differ from N13's only in
        ''' the column they resolve through dtIVA_164.
        ''' </summary>
        Public Overloads Property N14_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_DaColumn), Me.dtIVA_164.N14_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N14_DaColumn), value, Me.dtIVA_164.N14_DaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N14_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_DaColumn), Me.dtIVA_164.N14_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Setting N14_A does not touch N14_Da. Each property writes exactly one cell.
        ''' </summary>
        Public Overloads Property N14_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_AColumn), Me.dtIVA_164.N14_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N14_AColumn), value, Me.dtIVA_164.N14_AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N14_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_AColumn), Me.dtIVA_164.N14_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' As elsewhere, the percentage is stored and read as Decimal with no conversion in this
        ''' accessor.
        ''' </summary>
        Public Overloads Property N14_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_PercColumn), Me.dtIVA_164.N14_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N14_PercColumn), value, Me.dtIVA_164.N14_PercColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N14_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_PercColumn), Me.dtIVA_164.N14_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N14_Minimo reads its current cell before SetField in the setter, the same as every other
        ''' writable property here.
        ''' </summary>
        Public Overloads Property N14_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_MinimoColumn), Me.dtIVA_164.N14_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N14_MinimoColumn), value, Me.dtIVA_164.N14_MinimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N14_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_MinimoColumn), Me.dtIVA_164.N14_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N14_Massimo ends the N14 group. Its Boolean overload below mirrors the plain getter.
        ''' </summary>
        Public Overloads Property N14_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_MassimoColumn), Me.dtIVA_164.N14_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N14_MassimoColumn), value, Me.dtIVA_164.N14_MassimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N14_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N14_MassimoColumn), Me.dtIVA_164.N14_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Group N15 is the last one with all five fields. Adding a field to a group means adding
        ''' both a property pair and a matching column on dtIVA_164.
        ''' </summary>
        Public Overloads Property N15_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_DaColumn), Me.dtIVA_164.N15_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N15_DaColumn), value, Me.dtIVA_164.N15_DaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_DaColumn), Me.dtIVA_164.N15_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15_A shares the Da/A pairing of the other groups, with each bound read and written on
        ''' its own.
        ''' </summary>
        Public Overloads Property N15_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_AColumn), Me.dtIVA_164.N15_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N15_AColumn), value, Me.dtIVA_164.N15_AColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_AColumn), Me.dtIVA_164.N15_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15_Perc passes values through SetField and GetFieldDec exactly as the other percentage
        ''' fields do.
        ''' </summary>
        Public Overloads Property N15_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_PercColumn), Me.dtIVA_164.N15_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N15_PercColumn), value, Me.dtIVA_164.N15_PercColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_PercColumn), Me.dtIVA_164.N15_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15_Minimo and N15_Massimo below are stored independently, with no ordering imposed
        ''' here.
        ''' </summary>
        Public Overloads Property N15_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_MinimoColumn), Me.dtIVA_164.N15_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N15_MinimoColumn), value, Me.dtIVA_164.N15_MinimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_MinimoColumn), Me.dtIVA_164.N15_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N15_Massimo is the final five-field accessor. After it only the N16 Da and A pair
        ''' follows.
        ''' </summary>
        Public Overloads Property N15_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_MassimoColumn), Me.dtIVA_164.N15_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N15_MassimoColumn), value, Me.dtIVA_164.N15_MassimoColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N15_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N15_MassimoColumn), Me.dtIVA_164.N15_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N16 exposes only Da and A among these accessors, yet it uses the same plain and Boolean
        ''' forms as the earlier groups.
        ''' </summary>
        Public Overloads Property N16_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_DaColumn), Me.dtIVA_164.N16_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N16_DaColumn), value, Me.dtIVA_164.N16_DaColumn.ColumnName)
            End Set
        End Property

        Public Overloads ReadOnly Property N16_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_DaColumn), Me.dtIVA_164.N16_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N16_A writes only N16_AColumn, and the setter reads the current cell before calling
        ''' SetField.
        ''' </summary>
        Public Overloads Property N16_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_AColumn), Me.dtIVA_164.N16_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N16_AColumn), value, Me.dtIVA_164.N16_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is the last accessor in the class part. Like the others, it hands the
        ''' caller's flag to GetFieldDec for the N16_A column.
        ''' </summary>
        Public Overloads ReadOnly Property N16_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_AColumn), Me.dtIVA_164.N16_AColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
