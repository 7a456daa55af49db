' Maps the numeric columns F18c2 through F28AcqRsmC1 of an IVA_017 row to Long properties. Every
' accessor looks up its DataColumn through the row's dtIVA_017 member. It then passes the cell
' fetched with Me(myColumn), together with that column's name, to GetFieldlong on reads or to
' SetField on writes, and a getter returns what GetFieldlong yields. Most fields are declared
' twice: a read-write property whose getter fixes the flag at False, and a read-only overload
' whose optional bolNegative flag is forwarded unchanged. The row's own cells are the only state
' involved, and no accessor calls another, so they can be used in any order.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_017
    Inherits DataSetBase

    Partial Public Class _IVA_017Row
        Inherits DataRowBase

        '*** Nome del campo: F18c2
        Public ReadOnly Property F18c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Every accessor in this class passes the cell ByRef to GetFieldlong or SetField,
                ' and Visual Basic assigns it back to the cell after the call, so the row receives
                ' whatever the helper left there.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F18c2Column
                ' The row indexer returns DBNull.Value, not Nothing, for an empty cell, and that
                ' value goes to GetFieldlong as it is.
                ' The name is taken from the same column object as myColumn. When copying this
                ' block for a new field, change both together, or the helper is told about a
                ' different column than the one read and written.
                F18c2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F18c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F19c1Man
        Public Property F19c1Man() As Long
            Get
                ' Me.dtIVA_017 here and the unqualified dtIVA_017 on the next line resolve to the
                ' same member of the row. Each accessor therefore reaches one column object twice:
                ' once to index the cell and once to read its name.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1ManColumn
                ' With Option Strict Off, the compiler allows implicit narrowing on this
                ' assignment. If GetFieldlong's result is of a wider or Object type, a value that
                ' cannot become a Long raises an exception at run time rather than a compile
                ' error.
                F19c1Man = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c1ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Me(myColumn) uses the DataRow indexer that takes a DataColumn object. That
                ' indexer throws an ArgumentException for a column that does not belong to this
                ' row's table, so the column must come from the same table instance that owns the
                ' row.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1ManColumn
                ' The current cell value, DBNull included, is handed to SetField before it is
                ' replaced.
                ' Value reaches the row only through what SetField leaves in the cell argument,
                ' because that is what is assigned back, not Value.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F19c1ManColumn.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F19c1Man
        Public ReadOnly Property F19c1Man(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' This read-only overload differs from the read-write one only by its optional
                ' parameter. Visual Basic prefers a candidate that needs no default for an
                ' optional parameter, so a call with no argument, and any assignment, binds to the
                ' read-write property. F19c1Man(True) or F19c1Man(bolNegative:=True) binds here.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1ManColumn
                ' Because this overload is ReadOnly, the compiler rejects an assignment such as
                ' F19c1Man(True) = 5. Writes can only go through the parameterless property.
                F19c1Man = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c1ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F19c1BeniUsati
        Public Property F19c1BeniUsati() As Long
            Get
                ' The column object and its ColumnName are read anew on every call. A name change
                ' made to F19c1BeniUsatiColumn after the table is built is therefore what the next
                ' access passes to the helper.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1BeniUsatiColumn
                ' Reading a cell of a row whose RowState is Deleted makes the DataRow indexer
                ' throw DeletedRowInaccessibleException. This getter, like every accessor here,
                ' fails in that state instead of returning a value.
                F19c1BeniUsati = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c1BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter uses the same column expression as the getter above. Keeping the two
                ' identical is what lets a value written through F19c1BeniUsati be read back
                ' through it.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1BeniUsatiColumn
                ' Whatever SetField leaves in the cell argument is stored through the indexer's
                ' setter. That setter converts it to the column's DataType and throws an
                ' ArgumentException if the conversion fails, for example when a Long is too large
                ' for a narrower integer column.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F19c1BeniUsatiColumn.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F19c1BeniUsati
        Public ReadOnly Property F19c1BeniUsati(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' The flag only affects the value returned. What is written back is the cell value,
                ' not the possibly sign-reversed result.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1BeniUsatiColumn
                F19c1BeniUsati = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c1BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F19c2Man
        Public Property F19c2Man() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2ManColumn
                F19c2Man = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c2ManColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2ManColumn
                ' Storing into the cell goes through the DataRow item setter, so the table's
                ' ColumnChanging and ColumnChanged events fire for F19c2Man. A ColumnChanging
                ' handler that throws stops this setter before the cell takes the new value.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F19c2ManColumn.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F19c2Man
        Public ReadOnly Property F19c2Man(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                ' Reading with the default flag here gives the same result as the parameterless
                ' getter, since both pass False to GetFieldlong for the same column.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2ManColumn
                F19c2Man = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c2ManColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F19c2BeniUsati
        Public Property F19c2BeniUsati() As Long
            Get
                ' F19c2BeniUsati has the same shape as F19c1BeniUsati; only the column property
                ' differs. A change meant for all accessors has to be repeated by hand in every
                ' block.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2BeniUsatiColumn
                F19c2BeniUsati = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c2BeniUsatiColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2BeniUsatiColumn
                Me.SetField(Me(myColumn), Value, dtIVA_017.F19c2BeniUsatiColumn.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F19c2BeniUsati
        Public ReadOnly Property F19c2BeniUsati(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2BeniUsatiColumn
                ' The Long result spans -9,223,372,036,854,775,808 to 9,223,372,036,854,775,807. A
                ' caller that stores it in an Integer gets an OverflowException beyond
                ' ±2,147,483,647, because Visual Basic checks integer overflow by default.
                F19c2BeniUsati = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c2BeniUsatiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F19c1
        Public Property F19c1() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1Column
                ' GetFieldlong receives the column only as a name string. One DataTable cannot
                ' hold two columns with the same ColumnName (adding one throws
                ' DuplicateNameException), so that name identifies a single column of the table.
                F19c1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F19c1Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F19c1
        Public ReadOnly Property F19c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c1Column
                F19c1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F19c2
        Public Property F19c2() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2Column
                F19c2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F19c2Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F19c2
        Public ReadOnly Property F19c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F19c2Column
                F19c2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F19c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F20
        Public Property F20() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F20Column
                ' There is no caching in the row object: each call reads the cell again. Two reads
                ' placed around a write therefore see the written value.
                F20 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F20Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F20Column
                ' Setting the same number twice still goes through SetField and the row's write
                ' path both times, because no comparison with the current value is made here.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F20Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F20
        Public ReadOnly Property F20(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F20Column
                F20 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F20Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F21
        Public Property F21() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F21Column
                ' For a cell holding 1500, the indexer yields a boxed 1500. GetFieldlong receives
                ' it with F21Column's name and False, and its result becomes the value of F21.
                F21 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F21Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F21Column
                ' Value is a ByVal parameter, so nothing SetField does to its argument can change
                ' the caller's variable. Only the cell argument reaches the row.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F21Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F21
        Public ReadOnly Property F21(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F21Column
                F21 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F21Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F22
        Public Property F22() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F22Column
                F22 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F22Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F22Column
                ' Called between BeginEdit and EndEdit on the row, this setter stores a proposed
                ' value. It becomes current only on EndEdit, and CancelEdit discards it.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F22Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F22
        Public ReadOnly Property F22(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F22Column
                F22 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F22Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F23AltrAcq
        Public Property F23AltrAcq() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23AltrAcqColumn
                F23AltrAcq = Me.GetFieldlong(Me(myColumn), dtIVA_017.F23AltrAcqColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23AltrAcqColumn
                Me.SetField(Me(myColumn), Value, dtIVA_017.F23AltrAcqColumn.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F23AltrAcq
        Public ReadOnly Property F23AltrAcq(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23AltrAcqColumn
                F23AltrAcq = Me.GetFieldlong(Me(myColumn), dtIVA_017.F23AltrAcqColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F23Art32
        Public Property F23Art32() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23Art32Column
                F23Art32 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F23Art32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23Art32Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F23Art32Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F23Art32
        Public ReadOnly Property F23Art32(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23Art32Column
                F23Art32 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F23Art32Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F23
        Public Property F23() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23Column
                ' F23 is read from its own column, just like F23AltrAcq and F23Art32 above. These
                ' accessors do not compute or check any relation among the three values.
                F23 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F23Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F23Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F23
        Public ReadOnly Property F23(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F23Column
                F23 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F23Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F24
        Public Property F24() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F24Column
                F24 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F24Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F24Column
                ' A DataRow is not synchronized for concurrent writes. A setter like this one, run
                ' on the same row or table from more than one thread, needs locking outside this
                ' class.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F24Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F24
        Public ReadOnly Property F24(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F24Column
                F24 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F24Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F25c1
        Public Property F25c1() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F25c1Column
                F25c1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F25c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F25c1Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F25c1Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F25c1
        Public ReadOnly Property F25c1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F25c1Column
                ' bolNegative is forwarded exactly as given, so F25c1(True) and F25c1(False) reach
                ' GetFieldlong with that value. Any difference between the two results comes from
                ' the helper alone.
                F25c1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F25c1Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F25c2
        Public Property F25c2() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F25c2Column
                F25c2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F25c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F25c2Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F25c2Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F25c2
        Public ReadOnly Property F25c2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F25c2Column
                F25c2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F25c2Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F26
        Public Property F26() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F26Column
                F26 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F26Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F26Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F26Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F26
        Public ReadOnly Property F26(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F26Column
                F26 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F26Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F26rip
        Public Property F26rip() As Long
            Get
                ' F26rip maps to a column separate from F26. Writing either one leaves the other
                ' unchanged, and neither is filled from the other here.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F26ripColumn
                F26rip = Me.GetFieldlong(Me(myColumn), dtIVA_017.F26ripColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F26ripColumn
                Me.SetField(Me(myColumn), Value, dtIVA_017.F26ripColumn.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F26rip
        Public ReadOnly Property F26rip(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F26ripColumn
                F26rip = Me.GetFieldlong(Me(myColumn), dtIVA_017.F26ripColumn.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F27
        Public Property F27() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F27Column
                F27 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F27Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F27Column
                ' For a row that is in a table with RowState Unchanged, storing a changed value
                ' through the indexer sets RowState to Modified. GetChanges or a later DataAdapter
                ' update then picks the row up.
                Me.SetField(Me(myColumn), Value, dtIVA_017.F27Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F27
        Public ReadOnly Property F27(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F27Column
                F27 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F27Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F28AcqC1
        Public Property F28AcqC1() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqC1Column
                ' F28AcqC1, F28AcqC2, F28ImpC1 and F28ImpC2 each map to exactly one column. In
                ' this code the C1 or C2 suffix only selects which column object is used.
                F28AcqC1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28AcqC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqC1Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F28AcqC1Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F28AcqC1
        Public ReadOnly Property F28AcqC1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqC1Column
                F28AcqC1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28AcqC1Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F28AcqC2
        Public Property F28AcqC2() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqC2Column
                F28AcqC2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28AcqC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqC2Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F28AcqC2Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F28AcqC2
        Public ReadOnly Property F28AcqC2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqC2Column
                F28AcqC2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28AcqC2Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F28ImpC1
        Public Property F28ImpC1() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28ImpC1Column
                F28ImpC1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28ImpC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28ImpC1Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F28ImpC1Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F28ImpC1
        Public ReadOnly Property F28ImpC1(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28ImpC1Column
                F28ImpC1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28ImpC1Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F28ImpC2
        Public Property F28ImpC2() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28ImpC2Column
                ' For an empty cell, the indexer gives DBNull.Value and GetFieldlong receives it
                ' with F28ImpC2Column's name and False. F28ImpC2 returns whatever the helper
                ' produces for that case, because this getter supplies no default of its own.
                F28ImpC2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28ImpC2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28ImpC2Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F28ImpC2Column.ColumnName)
            End Set
        End Property
        '*** Nome del campo: F28ImpC2
        Public ReadOnly Property F28ImpC2(Optional ByVal bolNegative As Boolean = False) As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28ImpC2Column
                F28ImpC2 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28ImpC2Column.ColumnName, bolNegative)
            End Get
        End Property
        '*** Nome del campo: F28AcqRsmC1
        Public Property F28AcqRsmC1() As Long
            Get
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqRsmC1Column
                ' This compiles only while dtIVA_017 exposes a F28AcqRsmC1Column property. The
                ' typed table and these row accessors must be changed together whenever a column
                ' is added, renamed or removed.
                F28AcqRsmC1 = Me.GetFieldlong(Me(myColumn), dtIVA_017.F28AcqRsmC1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The last setter keeps the same order: read the cell, SetField, then write it
                ' back.
                Dim myColumn As System.Data.DataColumn = Me.dtIVA_017.F28AcqRsmC1Column
                Me.SetField(Me(myColumn), Value, dtIVA_017.F28AcqRsmC1Column.ColumnName)
            End Set
        End Property
    End Class

End Class
