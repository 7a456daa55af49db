' Extends the typed row of the IVA_017 table with strongly typed properties over its F28 to F31
' numeric fields, its section flag fields and its section string fields. Every getter reads the
' raw cell through the row indexer, keyed by the table's column object. It passes that value and
' the column name to a base-class conversion helper matched to the type: GetFieldlong,
' GetFieldShort or GetFieldString. Every setter goes through the base row's generic SetField with
' the current cell value, the new value and the column name. Each Long field has a read-only
' overload whose Boolean argument is forwarded to GetFieldlong, and the Short flag setters accept
' only 0 or 1.
Partial Public Class dsIVA_017
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Read-only accessor for F28AcqRsmC1. The Boolean is passed unchanged as the third
        ''' argument of GetFieldlong, so any effect it has on the returned number is decided inside
        ''' that helper, not here. Because the flag is part of the signature, callers write
        ''' F28AcqRsmC1(True) or F28AcqRsmC1(False), and this overload has no setter.
        ''' </summary>
        Public ReadOnly Property F28AcqRsmC1(ByVal bolNegative As Boolean) As Long
            Get
                ' The raw cell, which in an ADO.NET row may be DBNull, is read through the indexer
                ' keyed by the column object, and turning it into a Long is left entirely to
                ' GetFieldlong.
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC1Column), Me.dtIVA_017.F28AcqRsmC1Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Plain read/write form of F28AcqRsmC2. VB picks between it and the parameterised overload
        ''' by the argument list, so row.F28AcqRsmC2 = 5 uses this setter while
        ''' row.F28AcqRsmC2(True) uses the read-only getter below.
        ''' </summary>
        Public Property F28AcqRsmC2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC2Column), Me.dtIVA_017.F28AcqRsmC2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the current cell value first, then the new value and the
                ' column name, so the base helper has both the old and new values at hand when it
                ' stores the field.
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F28AcqRsmC2Column), value, Me.dtIVA_017.F28AcqRsmC2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Reads the same column as the plain F28AcqRsmC2 property, so both overloads see the same
        ''' stored value and differ only in the flag given to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property F28AcqRsmC2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F28AcqRsmC2Column), Me.dtIVA_017.F28AcqRsmC2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Stored as an ordinary column. Nothing in this class computes it from other fields, so
        ''' its value is whatever was last set or loaded.
        ''' </summary>
        Public Property F29Diff() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29DiffColumn), Me.dtIVA_017.F29DiffColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F29DiffColumn), value, Me.dtIVA_017.F29DiffColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Overload rule as for the F28 fields: the flag only changes the GetFieldlong call, never
        ''' the column read.
        ''' </summary>
        Public ReadOnly Property F29Diff(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29DiffColumn), Me.dtIVA_017.F29DiffColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F29c1 to F29c3 each map one-to-one onto their own column, with no range check on the
        ''' Long written by the setter.
        ''' </summary>
        Public Property F29c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c1Column), Me.dtIVA_017.F29c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F29c1Column), value, Me.dtIVA_017.F29c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c1Column), Me.dtIVA_017.F29c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F29c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c2Column), Me.dtIVA_017.F29c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F29c2Column), value, Me.dtIVA_017.F29c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c2Column), Me.dtIVA_017.F29c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F29c3() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c3Column), Me.dtIVA_017.F29c3Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F29c3Column), value, Me.dtIVA_017.F29c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c3Column), Me.dtIVA_017.F29c3Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F29c4Man and F29c4 are backed by two distinct columns. Writing one through its setter
        ''' leaves the other untouched in this class.
        ''' </summary>
        Public Property F29c4Man() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c4ManColumn), Me.dtIVA_017.F29c4ManColumn.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F29c4ManColumn), value, Me.dtIVA_017.F29c4ManColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c4Man(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c4ManColumn), Me.dtIVA_017.F29c4ManColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Independent of F29c4Man above; any relation between the two values has to be kept by
        ''' callers.
        ''' </summary>
        Public Property F29c4() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c4Column), Me.dtIVA_017.F29c4Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F29c4Column), value, Me.dtIVA_017.F29c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F29c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F29c4Column), Me.dtIVA_017.F29c4Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Short flag property. Unlike the Long fields it has no Boolean overload, and its setter
        ''' filters the value before storing it.
        ''' </summary>
        Public Property CalcSez3_4() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalcSez3_4Column), Me.dtIVA_017.CalcSez3_4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search on the decimal text of the value. 0 gives "0" and
                ' 1 gives "1", both found in "0|1", so they pass. 2 gives "2", which is not found,
                ' so it is rejected.
                If Not "0|1".Contains(value.ToString) Then
                    ' An invalid value raises a modal message box rather than an exception, so a
                    ' caller learns of the rejection only by reading the property back.
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcSez3_4 della tabella IVA_017", value.ToString))
                    ' Leaving here skips SetField, so the cell keeps its previous value after a
                    ' rejected assignment.
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalcSez3_4Column), value, Me.dtIVA_017.CalcSez3_4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' String fields are stored with no check on content or length in this class; the value
        ''' goes straight to SetField.
        ''' </summary>
        Public Property BarSez1() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez1Column), Me.dtIVA_017.BarSez1Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez1Column), value, Me.dtIVA_017.BarSez1Column.ColumnName)
            End Set
        End Property

        Public Property BarSez2() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez2Column), Me.dtIVA_017.BarSez2Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez2Column), value, Me.dtIVA_017.BarSez2Column.ColumnName)
            End Set
        End Property

        Public Property BarSez3() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez3Column), Me.dtIVA_017.BarSez3Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez3Column), value, Me.dtIVA_017.BarSez3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same 0-or-1 rule as CalcSez3_4. The name is spelled CalSez, without the c, as it stands,
        ''' and the message text uses that same column name.
        ''' </summary>
        Public Property CalSez4() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez4Column), Me.dtIVA_017.CalSez4Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test. For example 10 is rejected because "10" does not occur in
                ' "0|1", and -1 is rejected because "-1" does not occur either.
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez4 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez4Column), value, Me.dtIVA_017.CalSez4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Each BarSez string property sits next to a flag property with a similar number, but no
        ''' code here links them: setting one neither reads nor changes the other.
        ''' </summary>
        Public Property BarSez4() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez4Column), Me.dtIVA_017.BarSez4Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez4Column), value, Me.dtIVA_017.BarSez4Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag property with the same guard as the other section flags; only the column and the
        ''' name inside the message differ.
        ''' </summary>
        Public Property CalSez5() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez5Column), Me.dtIVA_017.CalSez5Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez5 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez5Column), value, Me.dtIVA_017.CalSez5Column.ColumnName)
            End Set
        End Property

        Public Property BarSez5() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez5Column), Me.dtIVA_017.BarSez5Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez5Column), value, Me.dtIVA_017.BarSez5Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' As with every flag here, GetFieldShort does the read, so the getter itself does not
        ''' restrict what it returns to 0 or 1. The check applies only to values written through the
        ''' setter.
        ''' </summary>
        Public Property CalSez6() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez6Column), Me.dtIVA_017.CalSez6Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez6 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez6Column), value, Me.dtIVA_017.CalSez6Column.ColumnName)
            End Set
        End Property

        Public Property BarSez6() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez6Column), Me.dtIVA_017.BarSez6Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez6Column), value, Me.dtIVA_017.BarSez6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Same validate, warn and exit pattern; a rejected value never reaches SetField.
        ''' </summary>
        Public Property CalSez7() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez7Column), Me.dtIVA_017.CalSez7Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez7 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez7Column), value, Me.dtIVA_017.CalSez7Column.ColumnName)
            End Set
        End Property

        Public Property BarSez7() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez7Column), Me.dtIVA_017.BarSez7Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez7Column), value, Me.dtIVA_017.BarSez7Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Copies the guard of the other flags, so a change to the allowed values has to be
        ''' repeated in each setter separately.
        ''' </summary>
        Public Property CalSez8() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez8Column), Me.dtIVA_017.CalSez8Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez8 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez8Column), value, Me.dtIVA_017.CalSez8Column.ColumnName)
            End Set
        End Property

        Public Property BarSez8() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez8Column), Me.dtIVA_017.BarSez8Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez8Column), value, Me.dtIVA_017.BarSez8Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Accepts 0 or 1 only; for instance assigning 9 shows the message and leaves the cell
        ''' unchanged.
        ''' </summary>
        Public Property CalSez9() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez9Column), Me.dtIVA_017.CalSez9Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez9 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez9Column), value, Me.dtIVA_017.CalSez9Column.ColumnName)
            End Set
        End Property

        Public Property BarSez9() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez9Column), Me.dtIVA_017.BarSez9Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez9Column), value, Me.dtIVA_017.BarSez9Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The two-digit number appears only in the name. Accepted values are still 0 and 1,
        ''' checked by the same substring test on "0|1".
        ''' </summary>
        Public Property CalSez10() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_017.CalSez10Column), Me.dtIVA_017.CalSez10Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not "0|1".Contains(value.ToString) Then
                    MsgBox(System.String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalSez10 della tabella IVA_017", value.ToString))
                    Exit Property
                End If
                Me.SetField(Of Short)(Me(Me.dtIVA_017.CalSez10Column), value, Me.dtIVA_017.CalSez10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the section string fields; like the others it stores any string without
        ''' validation.
        ''' </summary>
        Public Property BarSez10() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_017.BarSez10Column), Me.dtIVA_017.BarSez10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me(Me.dtIVA_017.BarSez10Column), value, Me.dtIVA_017.BarSez10Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F31c1 and F31c2 follow the Long pattern. Their setters store any Long without a range
        ''' check, unlike the Short flags above.
        ''' </summary>
        Public Property F31c1() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F31c1Column), Me.dtIVA_017.F31c1Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F31c1Column), value, Me.dtIVA_017.F31c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the Boolean to GetFieldlong for the F31c1 column, so F31c1 and F31c1(False)
        ''' read the same cell.
        ''' </summary>
        Public ReadOnly Property F31c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F31c1Column), Me.dtIVA_017.F31c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F31c2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F31c2Column), Me.dtIVA_017.F31c2Column.ColumnName)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_017.F31c2Column), value, Me.dtIVA_017.F31c2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only flag overload for F31c2. As with all these overloads, assignment is possible
        ''' only through the parameterless F31c2 property.
        ''' </summary>
        Public ReadOnly Property F31c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_017.F31c2Column), Me.dtIVA_017.F31c2Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
