' Adds typed accessors for the L1 to L27 columns of the IVA_019 row. Each accessor reads and
' writes its cell through the row's Item indexer, using the DataColumn objects exposed by
' dtIVA_019. Long columns are read with GetFieldlong and written with SetField(Of Long); the
' CalcL10 and CalcL11 columns are Short and use GetFieldShort and SetField(Of Short). Every Long
' column except L27 has two properties: a read/write one that always passes False as the third
' GetFieldlong argument, and a read-only overload that lets the caller supply that flag. Of all
' the setters here, only CalcL11 checks its value before storing it.
Option Strict Off
Option Explicit On

Partial Public Class dsIVA_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Read/write accessor for L1. Its getter is the same as L1(False), so callers that do not
        ''' care about the flag can use this form and assign through it.
        ''' </summary>
        Public Property L1() As Long
            Get
                ' The cell is addressed by its DataColumn object rather than by name, and the
                ' column name is also passed as a separate argument. The literal False fixes the
                ' bolNegative flag for this parameterless form.
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L1Column), Me.dtIVA_019.L1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Every setter in this class passes its arguments in the same order: the current
                ' cell value, then the new value, then the column name. Keep that order if you add
                ' a column, because the other setters rely on the same call shape.
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L1Column), value, Me.dtIVA_019.L1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload of L1 that has no setter. Visual Basic tells it apart from the
        ''' read/write L1 by its Boolean parameter, so L1 and L1(True) can both appear in the same
        ''' expression.
        ''' </summary>
        Public ReadOnly Property L1(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative is forwarded unchanged as the third GetFieldlong
                ' argument. This is the only difference from the parameterless getter above.
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L1Column), Me.dtIVA_019.L1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2, L3 and L4 repeat the L1 pattern exactly, each bound to its own column of dtIVA_019.
        ''' </summary>
        Public Property L2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L2Column), Me.dtIVA_019.L2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L2Column), value, Me.dtIVA_019.L2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L2Column), Me.dtIVA_019.L2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L3() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L3Column), Me.dtIVA_019.L3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L3Column), value, Me.dtIVA_019.L3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L3Column), Me.dtIVA_019.L3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L4() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L4Column), Me.dtIVA_019.L4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L4Column), value, Me.dtIVA_019.L4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L4(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L4Column), Me.dtIVA_019.L4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L8 and the three L8_ columns after it follow the same pair-of-properties pattern. Each
        ''' is bound to its own DataColumn, so setting one of them does not change the others.
        ''' </summary>
        Public Property L8() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8Column), Me.dtIVA_019.L8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L8Column), value, Me.dtIVA_019.L8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8Column), Me.dtIVA_019.L8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L8_DiCuiCred is a separate Long column with its own getter, setter and flag overload,
        ''' independent of the L8 value.
        ''' </summary>
        Public Property L8_DiCuiCred() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8_DiCuiCredColumn), Me.dtIVA_019.L8_DiCuiCredColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L8_DiCuiCredColumn), value, Me.dtIVA_019.L8_DiCuiCredColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8_DiCuiCred(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8_DiCuiCredColumn), Me.dtIVA_019.L8_DiCuiCredColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L8_DaIvaAnnoPrec is stored in its own column and read and written exactly like L8.
        ''' </summary>
        Public Property L8_DaIvaAnnoPrec() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8_DaIvaAnnoPrecColumn), Me.dtIVA_019.L8_DaIvaAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L8_DaIvaAnnoPrecColumn), value, Me.dtIVA_019.L8_DaIvaAnnoPrecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8_DaIvaAnnoPrec(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8_DaIvaAnnoPrecColumn), Me.dtIVA_019.L8_DaIvaAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L8_DiCuiEcc is the last of the L8_ columns and uses the same GetFieldlong and
        ''' SetField(Of Long) calls.
        ''' </summary>
        Public Property L8_DiCuiEcc() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8_DiCuiEccColumn), Me.dtIVA_019.L8_DiCuiEccColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L8_DiCuiEccColumn), value, Me.dtIVA_019.L8_DiCuiEccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L8_DiCuiEcc(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L8_DiCuiEccColumn), Me.dtIVA_019.L8_DiCuiEccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L9daVH, L9Altro and L9 are three independent Long columns. No code here derives L9 from
        ''' the other two; each property only reads or writes its own cell.
        ''' </summary>
        Public Property L9daVH() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L9daVHColumn), Me.dtIVA_019.L9daVHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L9daVHColumn), value, Me.dtIVA_019.L9daVHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9daVH(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L9daVHColumn), Me.dtIVA_019.L9daVHColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L9Altro() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L9AltroColumn), Me.dtIVA_019.L9AltroColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L9AltroColumn), value, Me.dtIVA_019.L9AltroColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9Altro(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L9AltroColumn), Me.dtIVA_019.L9AltroColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L9 follows the standard Long pattern, with the parameterless getter passing False.
        ''' </summary>
        Public Property L9() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L9Column), Me.dtIVA_019.L9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L9Column), value, Me.dtIVA_019.L9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L9(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L9Column), Me.dtIVA_019.L9Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcL10 is a Short column without a bolNegative overload. Its setter stores any Short
        ''' value without checking it, unlike CalcL11 below.
        ''' </summary>
        Public Property CalcL10() As Short
            Get
                ' GetFieldShort is called with only the cell and the column name; no sign flag is
                ' passed for Short columns.
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_019.CalcL10Column), Me.dtIVA_019.CalcL10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Me.SetField(Of Short)(Me.Item(Me.dtIVA_019.CalcL10Column), value, Me.dtIVA_019.CalcL10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L10 returns to the standard Long pattern, with a read/write property and a read-only
        ''' flag overload.
        ''' </summary>
        Public Property L10() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L10Column), Me.dtIVA_019.L10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L10Column), value, Me.dtIVA_019.L10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L10(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L10Column), Me.dtIVA_019.L10Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcL11 is a Short column whose setter only accepts 0 or 1. The getter does not check
        ''' the stored value, so it returns whatever is in the cell, including values written into
        ''' the cell by other code.
        ''' </summary>
        Public Property CalcL11() As Short
            Get
                Return Me.GetFieldShort(Me.Item(Me.dtIVA_019.CalcL11Column), Me.dtIVA_019.CalcL11Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring test on the text of the value, not a list lookup. Value 1
                ' gives "1", which is found in "0|1", so it is stored. Value 2 gives "2", which is
                ' not found, so it is rejected. Value 10 gives "10" and value -1 gives "-1";
                ' neither appears in "0|1", so both are rejected. In practice, only 0 and 1 pass.
                If "0|1".Contains(value.ToString) Then
                    ' A valid value is written the same way as in the other Short setter.
                    Me.SetField(Of Short)(Me.Item(Me.dtIVA_019.CalcL11Column), value, Me.dtIVA_019.CalcL11Column.ColumnName)
                Else
                    ' A rejected value shows a modal message box with only an OK button and leaves
                    ' the cell unchanged. No exception is raised, so the assignment appears to
                    ' succeed to the caller, and the row keeps its previous CalcL11 value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcL11 della tabella IVA_019", value.ToString), MsgBoxStyle.OkOnly, Nothing)
                End If
            End Set
        End Property

        ''' <summary>
        ''' L11c1 and L11c2 are two separate Long columns. Each follows the standard getter, setter
        ''' and flag-overload pattern.
        ''' </summary>
        Public Property L11c1() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L11c1Column), Me.dtIVA_019.L11c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L11c1Column), value, Me.dtIVA_019.L11c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L11c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L11c1Column), Me.dtIVA_019.L11c1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L11c2 is independent of L11c1; writing one does not touch the other's cell.
        ''' </summary>
        Public Property L11c2() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L11c2Column), Me.dtIVA_019.L11c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L11c2Column), value, Me.dtIVA_019.L11c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L11c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L11c2Column), Me.dtIVA_019.L11c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L20 through L26 repeat the Long pattern, each bound to the matching column of dtIVA_019.
        ''' </summary>
        Public Property L20() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L20Column), Me.dtIVA_019.L20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L20Column), value, Me.dtIVA_019.L20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L20(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L20Column), Me.dtIVA_019.L20Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L21 uses the same three calls as L20, pointed at L21Column.
        ''' </summary>
        Public Property L21() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L21Column), Me.dtIVA_019.L21Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L21Column), value, Me.dtIVA_019.L21Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L21(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L21Column), Me.dtIVA_019.L21Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L22 follows the same pattern, with the parameterless getter fixing the flag to False.
        ''' </summary>
        Public Property L22() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L22Column), Me.dtIVA_019.L22Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L22Column), value, Me.dtIVA_019.L22Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L22(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L22Column), Me.dtIVA_019.L22Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L23 follows the same pattern, with its own read-only flag overload.
        ''' </summary>
        Public Property L23() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L23Column), Me.dtIVA_019.L23Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L23Column), value, Me.dtIVA_019.L23Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L23(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L23Column), Me.dtIVA_019.L23Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L24 reads and writes only its own column through GetFieldlong and SetField(Of Long).
        ''' </summary>
        Public Property L24() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L24Column), Me.dtIVA_019.L24Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L24Column), value, Me.dtIVA_019.L24Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L24(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L24Column), Me.dtIVA_019.L24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L25 follows the same pattern as L24.
        ''' </summary>
        Public Property L25() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L25Column), Me.dtIVA_019.L25Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L25Column), value, Me.dtIVA_019.L25Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L25(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L25Column), Me.dtIVA_019.L25Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L26 is the last column in this class that offers both the read/write property and the
        ''' bolNegative overload.
        ''' </summary>
        Public Property L26() As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L26Column), Me.dtIVA_019.L26Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L26Column), value, Me.dtIVA_019.L26Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L26(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L26Column), Me.dtIVA_019.L26Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L27 is exposed only through this parameterless property, so it is always read with False
        ''' as the third GetFieldlong argument. Reading it with another flag needs a new overload
        ''' built like the others.
        ''' </summary>
        Public Property L27() As Long
            Get
                ' Same read path as the other Long getters, bound to L27Column.
                Return Me.GetFieldlong(Me.Item(Me.dtIVA_019.L27Column), Me.dtIVA_019.L27Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Same write path as the other Long setters: the current cell value, the new value
                ' and the column name, in that order.
                Me.SetField(Of Long)(Me.Item(Me.dtIVA_019.L27Column), value, Me.dtIVA_019.L27Column.ColumnName)
            End Set
        End Property

    End Class

End Class
