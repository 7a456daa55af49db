' Adds strongly typed Decimal accessors to the _IVA_164Row row class for a run of numbered column
' groups: N3 with A, Perc, Minimo and Massimo; N4 through N6 with Da, A, Perc, Minimo and Massimo;
' and N7 with Da, A and Perc. Every getter looks up its DataColumn on the dtIVA_164 member, reads
' the cell through the row's Item indexer, and hands that value and the column's name to the
' inherited GetFieldDec helper. Every setter hands the current cell value, the new Decimal and the
' column name to the inherited SetField helper. Each column also has a read-only overload that
' forwards a caller-chosen bolNegative flag in place of the fixed False.
Imports System.Data.OleDb
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_164
    Inherits DataSetBase

    Partial Public Class _IVA_164Row
        Inherits DataRowBase

        ''' <summary>
        ''' The parameterless form is the one bound by plain reads and assignments such as row.N3_A
        ''' = x. Its getter passes False as the third GetFieldDec argument, so it returns the same
        ''' value as N3_A(False).
        ''' </summary>
        Public Property N3_A() As Decimal
            Get
                ' The column object, not an index or a literal string, selects the cell, and the
                ' same column supplies the name passed alongside it. The two arguments therefore
                ' stay in step if the column is renamed in dtIVA_164.
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_AColumn), Me.dtIVA_164.N3_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The cell's current value is read before the write and passed to SetField
                ' together with the new value and the column name. The assignment itself happens
                ' inside SetField, not in this property.
                Me.SetField(Me.Item(Me.dtIVA_164.N3_AColumn), value, Me.dtIVA_164.N3_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB overloads the property on its parameter list: row.N3_A reaches the read-write form
        ''' above, while row.N3_A(True) reaches this read-only form. This form has no setter, so
        ''' writes must go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property N3_A(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Only the flag differs from the parameterless getter; the column, the cell and
                ' the name are the same. A change to the column lookup must therefore be made in
                ' both getters and the setter.
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_AColumn), Me.dtIVA_164.N3_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Follows the same get/set pattern as N3_A, bound to N3_PercColumn. This accessor does no
        ''' range check, so the stored Decimal is whatever SetField records.
        ''' </summary>
        Public Property N3_Perc() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_PercColumn), Me.dtIVA_164.N3_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N3_PercColumn), value, Me.dtIVA_164.N3_PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' row.N3_Perc(False) and row.N3_Perc return the same result, because both call GetFieldDec
        ''' with the same cell, the same name and a False flag. Only True asks the helper for
        ''' something different.
        ''' </summary>
        Public ReadOnly Property N3_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_PercColumn), Me.dtIVA_164.N3_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes N3_MinimoColumn. Nothing here compares it with N3_Massimo, so any
        ''' ordering between the two has to be enforced by callers or by SetField.
        ''' </summary>
        Public Property N3_Minimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_MinimoColumn), Me.dtIVA_164.N3_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N3_MinimoColumn), value, Me.dtIVA_164.N3_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_MinimoColumn), Me.dtIVA_164.N3_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N3 group in this class consists of A, Perc, Minimo and Massimo; the N4 to N6 groups
        ''' place a Da column in front of A.
        ''' </summary>
        Public Property N3_Massimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_MassimoColumn), Me.dtIVA_164.N3_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N3_MassimoColumn), value, Me.dtIVA_164.N3_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N3_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N3_MassimoColumn), Me.dtIVA_164.N3_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Starts the N4 group, whose five accessors follow the same getter, setter and
        ''' flagged-overload pattern. Adding a column by copying a property means replacing the
        ''' column reference in all three bodies; a leftover reference would silently read or write
        ''' the wrong cell.
        ''' </summary>
        Public Property N4_Da() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_DaColumn), Me.dtIVA_164.N4_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N4_DaColumn), value, Me.dtIVA_164.N4_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_DaColumn), Me.dtIVA_164.N4_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N4_A and N4_Da are separate columns, each read and written on its own. No check here
        ''' keeps one below the other.
        ''' </summary>
        Public Property N4_A() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_AColumn), Me.dtIVA_164.N4_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N4_AColumn), value, Me.dtIVA_164.N4_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_AColumn), Me.dtIVA_164.N4_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N4_PercColumn. Despite the name, nothing scales the value, because the Decimal
        ''' passes straight through to GetFieldDec and SetField.
        ''' </summary>
        Public Property N4_Perc() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_PercColumn), Me.dtIVA_164.N4_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N4_PercColumn), value, Me.dtIVA_164.N4_PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's bolNegative through unchanged, so the same N4_Perc cell can be read
        ''' under either flag without a second stored value.
        ''' </summary>
        Public ReadOnly Property N4_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_PercColumn), Me.dtIVA_164.N4_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as the other Minimo accessors, bound to N4_MinimoColumn.
        ''' </summary>
        Public Property N4_Minimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_MinimoColumn), Me.dtIVA_164.N4_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N4_MinimoColumn), value, Me.dtIVA_164.N4_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_MinimoColumn), Me.dtIVA_164.N4_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Closes the N4 group; the setter hands the previous N4_Massimo cell value to SetField
        ''' before the new one takes effect.
        ''' </summary>
        Public Property N4_Massimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_MassimoColumn), Me.dtIVA_164.N4_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N4_MassimoColumn), value, Me.dtIVA_164.N4_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N4_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N4_MassimoColumn), Me.dtIVA_164.N4_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Starts the N5 group, which has the same five columns as N4 and reaches them through
        ''' dtIVA_164 in the same way.
        ''' </summary>
        Public Property N5_Da() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_DaColumn), Me.dtIVA_164.N5_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N5_DaColumn), value, Me.dtIVA_164.N5_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_DaColumn), Me.dtIVA_164.N5_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N5_AColumn; writing here does not touch N5_Da or any other cell of the group.
        ''' </summary>
        Public Property N5_A() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_AColumn), Me.dtIVA_164.N5_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N5_AColumn), value, Me.dtIVA_164.N5_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_AColumn), Me.dtIVA_164.N5_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads N5_PercColumn with a False flag, so the result matches the N5_Perc(False) overload
        ''' below.
        ''' </summary>
        Public Property N5_Perc() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_PercColumn), Me.dtIVA_164.N5_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N5_PercColumn), value, Me.dtIVA_164.N5_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_PercColumn), Me.dtIVA_164.N5_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N5_MinimoColumn, with the same old-value, new-value and name call to SetField
        ''' as every other setter here.
        ''' </summary>
        Public Property N5_Minimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_MinimoColumn), Me.dtIVA_164.N5_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N5_MinimoColumn), value, Me.dtIVA_164.N5_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_MinimoColumn), Me.dtIVA_164.N5_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Closes the N5 group. As with every Massimo accessor, the read-only overload beneath it
        ''' cannot be assigned.
        ''' </summary>
        Public Property N5_Massimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_MassimoColumn), Me.dtIVA_164.N5_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N5_MassimoColumn), value, Me.dtIVA_164.N5_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N5_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N5_MassimoColumn), Me.dtIVA_164.N5_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Starts the N6 group with Da; the five N6 accessors differ from N5 only in the column
        ''' each one selects.
        ''' </summary>
        Public Property N6_Da() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_DaColumn), Me.dtIVA_164.N6_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N6_DaColumn), value, Me.dtIVA_164.N6_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_DaColumn), Me.dtIVA_164.N6_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads and writes N6_AColumn independently of N6_Da.
        ''' </summary>
        Public Property N6_A() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_AColumn), Me.dtIVA_164.N6_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N6_AColumn), value, Me.dtIVA_164.N6_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_AColumn), Me.dtIVA_164.N6_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N6_PercColumn. A bolNegative value of True is only reachable through the
        ''' overload that follows.
        ''' </summary>
        Public Property N6_Perc() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_PercColumn), Me.dtIVA_164.N6_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N6_PercColumn), value, Me.dtIVA_164.N6_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_PercColumn), Me.dtIVA_164.N6_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N6_MinimoColumn; the getter's result depends on GetFieldDec's treatment of the
        ''' raw cell and the False flag.
        ''' </summary>
        Public Property N6_Minimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_MinimoColumn), Me.dtIVA_164.N6_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N6_MinimoColumn), value, Me.dtIVA_164.N6_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_MinimoColumn), Me.dtIVA_164.N6_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Closes the N6 group, bound to N6_MassimoColumn.
        ''' </summary>
        Public Property N6_Massimo() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_MassimoColumn), Me.dtIVA_164.N6_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N6_MassimoColumn), value, Me.dtIVA_164.N6_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N6_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N6_MassimoColumn), Me.dtIVA_164.N6_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The N7 group in this class has only the Da, A and Perc accessors, with the same getter,
        ''' setter and overload pattern as the groups above.
        ''' </summary>
        Public Property N7_Da() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N7_DaColumn), Me.dtIVA_164.N7_DaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N7_DaColumn), value, Me.dtIVA_164.N7_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N7_DaColumn), Me.dtIVA_164.N7_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Bound to N7_AColumn; the assignment runs through SetField exactly as in the other
        ''' setters.
        ''' </summary>
        Public Property N7_A() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N7_AColumn), Me.dtIVA_164.N7_AColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N7_AColumn), value, Me.dtIVA_164.N7_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N7_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N7_AColumn), Me.dtIVA_164.N7_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Last read-write accessor in this class, bound to N7_PercColumn.
        ''' </summary>
        Public Property N7_Perc() As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N7_PercColumn), Me.dtIVA_164.N7_PercColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me.Item(Me.dtIVA_164.N7_PercColumn), value, Me.dtIVA_164.N7_PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The final overload; like every other flagged getter here, it differs from its
        ''' parameterless pair only in forwarding bolNegative.
        ''' </summary>
        Public ReadOnly Property N7_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me.Item(Me.dtIVA_164.N7_PercColumn), Me.dtIVA_164.N7_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class
End Class
