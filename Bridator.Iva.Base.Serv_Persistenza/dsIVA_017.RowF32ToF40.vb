Option Strict Off
Option Explicit On

Partial Public Class dsIVA_017
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_017Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' F32 and F33 are the only text fields here. They are read through GetFieldString and have
        ''' no bolNegative overload.
        ''' </summary>
        Public Property F32() As String
            Get
                ' The cell's current content, fetched through the row's column indexer, goes to
                ' GetFieldString together with the column's name. This getter does nothing of its
                ' own for an empty cell, so callers see whatever GetFieldString returns for it.
                Return GetFieldString(Me(dtIVA_017.F32Column), dtIVA_017.F32Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The text is handed on exactly as received. This property does no trimming,
                ' applies no length limit and does not check for Nothing.
                SetField(Me(dtIVA_017.F32Column), value, dtIVA_017.F32Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' F33 works like F32 but on its own column, so assigning one text field never changes the
        ''' other.
        ''' </summary>
        Public Property F33() As String
            Get
                Return GetFieldString(Me(dtIVA_017.F33Column), dtIVA_017.F33Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Like F32, this writes the caller's string unchanged. Any length rule for the
                ' column must be kept by the caller or by SetField.
                SetField(Me(dtIVA_017.F33Column), value, dtIVA_017.F33Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Amount accessors come in pairs with the same name. The parameterless getter always
        ''' passes False as the sign flag, so F34OpEsentiVE and F34OpEsentiVE(False) return the same
        ''' value.
        ''' </summary>
        Public Property F34OpEsentiVE() As Long
            Get
                ' The literal False ties the parameterless read to the overload called with False.
                ' Unlike the F28 to F31 getters, which use the two-argument GetFieldlong, this
                ' file always passes the flag. Whether the two forms give the same result depends
                ' on GetFieldlong, not on this class.
                Return GetFieldlong(Me(dtIVA_017.F34OpEsentiVEColumn), dtIVA_017.F34OpEsentiVEColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' No sign handling happens on the way in: assigning -250 passes -250 to SetField
                ' whatever flag readers later use. SetField is written here without (Of Long), so
                ' if it is generic its type argument comes from value's declared type, here Long.
                SetField(Me(dtIVA_017.F34OpEsentiVEColumn), value, dtIVA_017.F34OpEsentiVEColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The overload taking bolNegative is ReadOnly and only hands the flag on to GetFieldlong.
        ''' Writes always go through the parameterless property, which stores the value as given.
        ''' The same pairing repeats for each Long field from here through F40c1.
        ''' </summary>
        Public ReadOnly Property F34OpEsentiVE(ByVal bolNegative As Boolean) As Long
            Get
                ' The stored number is the same for both flag values. bolNegative only changes how
                ' GetFieldlong treats it for this one read, so a caller can read the same cell
                ' both ways in turn.
                Return GetFieldlong(Me(dtIVA_017.F34OpEsentiVEColumn), dtIVA_017.F34OpEsentiVEColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F34OpEsentiEsc has its own column, separate from F34OpEsentiVE. The two pairs share the
        ''' pattern but no state.
        ''' </summary>
        Public Property F34OpEsentiEsc() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34OpEsentiEscColumn), dtIVA_017.F34OpEsentiEscColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Like every Long setter in this file, this stores the value with no range, sign
                ' or zero check.
                SetField(Me(dtIVA_017.F34OpEsentiEscColumn), value, dtIVA_017.F34OpEsentiEscColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34OpEsentiEsc(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34OpEsentiEscColumn), dtIVA_017.F34OpEsentiEscColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F34c1 through F34c8 repeat the same read-write and read-only pair on eight separate
        ''' columns. No property in this row adds them up or derives one from another, so each value
        ''' is kept only by what callers assign.
        ''' </summary>
        Public Property F34c1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c1Column), dtIVA_017.F34c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c1Column), value, dtIVA_017.F34c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c1Column), dtIVA_017.F34c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F34c2 reads and writes only its own column. Changing it leaves F34c1 and the later F34
        ''' columns as they were.
        ''' </summary>
        Public Property F34c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c2Column), dtIVA_017.F34c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c2Column), value, dtIVA_017.F34c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c2Column), dtIVA_017.F34c2Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F34c3() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c3Column), dtIVA_017.F34c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c3Column), value, dtIVA_017.F34c3Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c3(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c3Column), dtIVA_017.F34c3Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The pairing for F34c4 matches F34c1 exactly: False on the plain read, the caller's flag
        ''' on the overload, and no transformation on write.
        ''' </summary>
        Public Property F34c4() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c4Column), dtIVA_017.F34c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c4Column), value, dtIVA_017.F34c4Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c4Column), dtIVA_017.F34c4Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F34c5() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c5Column), dtIVA_017.F34c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c5Column), value, dtIVA_017.F34c5Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c5Column), dtIVA_017.F34c5Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F34c6() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c6Column), dtIVA_017.F34c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c6Column), value, dtIVA_017.F34c6Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c6Column), dtIVA_017.F34c6Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F34c7 and F34c8 close the run of Long F34 amounts. The F34 fields that follow change
        ''' type.
        ''' </summary>
        Public Property F34c7() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c7Column), dtIVA_017.F34c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c7Column), value, dtIVA_017.F34c7Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c7Column), dtIVA_017.F34c7Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F34c8() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c8Column), dtIVA_017.F34c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F34c8Column), value, dtIVA_017.F34c8Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c8(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F34c8Column), dtIVA_017.F34c8Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F34Calc9 and F34c9Man are Short fields read through GetFieldShort, with no bolNegative
        ''' overload, unlike the amounts around them.
        ''' </summary>
        Public Property F34Calc9() As Short
            Get
                ' GetFieldShort takes no sign flag. A reader of F34Calc9 therefore always gets the
                ' single form of the stored value, and no overload with a Boolean can be added
                ' without a different helper.
                Return GetFieldShort(Me(dtIVA_017.F34Calc9Column), dtIVA_017.F34Calc9Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike RipDaVE, this setter lets any Short through, from -32768 to 32767. Values
                ' such as 2 or -1 reach SetField here, while RipDaVE would refuse them.
                SetField(Me(dtIVA_017.F34Calc9Column), value, dtIVA_017.F34Calc9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' F34c9Man is a Short column separate from the Decimal F34c9. Assigning either one leaves
        ''' the other's stored value unchanged.
        ''' </summary>
        Public Property F34c9Man() As Short
            Get
                Return GetFieldShort(Me(dtIVA_017.F34c9ManColumn), dtIVA_017.F34c9ManColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The value goes to SetField with no check, the same as F34Calc9 and unlike the
                ' 0-or-1 rule on RipDaVE.
                SetField(Me(dtIVA_017.F34c9ManColumn), value, dtIVA_017.F34c9ManColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' F34c9 is the only Decimal field in the row. Both this getter and its bolNegative
        ''' overload call GetFieldDec rather than GetFieldlong, so any change to its type has to
        ''' touch both.
        ''' </summary>
        Public Property F34c9() As Decimal
            Get
                ' GetFieldDec is called here in place of GetFieldlong, with the same False default
                ' for the plain read. A fractional stored amount therefore comes back with its
                ' fraction.
                Return GetFieldDec(Me(dtIVA_017.F34c9Column), dtIVA_017.F34c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal setter keeps fractions: 12.75 is passed to SetField as 12.75. The
                ' Long properties around it hold whole numbers only.
                SetField(Me(dtIVA_017.F34c9Column), value, dtIVA_017.F34c9Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F34c9(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Both forms of F34c9 call GetFieldDec, so a change to how Decimal amounts are
                ' read must be made in both getters.
                Return GetFieldDec(Me(dtIVA_017.F34c9Column), dtIVA_017.F34c9Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F35, F36 and F37 return to the Long pattern, each with its own column and its own
        ''' read-only overload.
        ''' </summary>
        Public Property F35() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F35Column), dtIVA_017.F35Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F35Column), value, dtIVA_017.F35Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F35Column), dtIVA_017.F35Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F36() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F36Column), dtIVA_017.F36Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F36Column), value, dtIVA_017.F36Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F36(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F36Column), dtIVA_017.F36Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F37() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F37Column), dtIVA_017.F37Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' F37's setter, like the others, writes as soon as it is called. No property here
                ' recomputes F37 from F35 or F36.
                SetField(Me(dtIVA_017.F37Column), value, dtIVA_017.F37Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F37(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F37Column), dtIVA_017.F37Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' RipDaVE is the only field whose setter checks the value before storing it.
        ''' </summary>
        Public Property RipDaVE() As Short
            Get
                ' GetFieldShort returns the stored flag. After a refused assignment this is still
                ' the last value that was accepted.
                Return GetFieldShort(Me(dtIVA_017.RipDaVEColumn), dtIVA_017.RipDaVEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a substring search on "0|1", not a list lookup. A Short converts to
                ' digits with an optional leading minus, so only "0" and "1" can match: 0 and 1
                ' pass, while 2, 10 or -1 fail. If the list is extended, a value found inside
                ' another entry also passes. For example, with "0|10" the value 1 would be
                ' accepted.
                If Not "0|1".Contains(value.ToString) Then
                    ' A refused value raises no exception. The user sees a modal message box, the
                    ' setter returns normally and the column keeps its previous value, so the
                    ' assignment completes as if it had succeeded.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna RipDaVE della tabella IVA_017", value.ToString))
                Else
                    ' Reached only for 0 or 1.
                    SetField(Me(dtIVA_017.RipDaVEColumn), value, dtIVA_017.RipDaVEColumn.ColumnName)
                End If
            End Set
        End Property
        ''' <summary>
        ''' F38c1 through F40c1 repeat the Long pair pattern. They are the last fields in this file
        ''' that have a bolNegative overload.
        ''' </summary>
        Public Property F38c1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F38c1Column), dtIVA_017.F38c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F38c1Column), value, dtIVA_017.F38c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F38c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F38c1Column), dtIVA_017.F38c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F38c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F38c2Column), dtIVA_017.F38c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F38c2Column), value, dtIVA_017.F38c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F38c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F38c2Column), dtIVA_017.F38c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F39c1 and F39c2 are independent columns. Writing one does not touch the other or the F38
        ''' fields.
        ''' </summary>
        Public Property F39c1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F39c1Column), dtIVA_017.F39c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F39c1Column), value, dtIVA_017.F39c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F39c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F39c1Column), dtIVA_017.F39c1Column.ColumnName, bolNegative)
            End Get
        End Property
        Public Property F39c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F39c2Column), dtIVA_017.F39c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F39c2Column), value, dtIVA_017.F39c2Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F39c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F39c2Column), dtIVA_017.F39c2Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F40c1 still has its read-only overload, so a flagged read of it is possible, unlike its
        ''' neighbour F40c2.
        ''' </summary>
        Public Property F40c1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F40c1Column), dtIVA_017.F40c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F40c1Column), value, dtIVA_017.F40c1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F40c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F40c1Column), dtIVA_017.F40c1Column.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' F40c2 is the only amount here without a bolNegative overload. A sign-reversed read of
        ''' this field is not available through this row class.
        ''' </summary>
        Public Property F40c2() As Long
            Get
                ' The only read path for F40c2 is this parameterless getter, so every read of the
                ' column through the row class uses the False flag.
                Return GetFieldlong(Me(dtIVA_017.F40c2Column), dtIVA_017.F40c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The last setter in the row stores the Long unchanged, with no check, the same as
                ' the other amount setters.
                SetField(Me(dtIVA_017.F40c2Column), value, dtIVA_017.F40c2Column.ColumnName)
            End Set
        End Property
    End Class
End Class
