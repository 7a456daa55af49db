Imports Bridator.Framework.Base.Serv_DefBase

Partial Class dsTmpTraIva
  Inherits DataSetBase
  Partial Public Class X802DatRow
    Inherits DataRow

    ''' <summary>
    ''' Each property maps one Decimal column and all of them share the same read and write rules.
    ''' A change to one should be copied to the rest, or the columns will behave differently from
    ''' one another.
    ''' </summary>
    Public Property X802_GiuC1 As Decimal
      Get
        ' A null cell holds DBNull, and CType from DBNull to Decimal throws
        ' InvalidCastException, so an empty cell reads as 0 instead of failing.
        Try
          ' If the column is not typed Decimal, text that does not convert to a number also
          ' throws InvalidCastException and reads as 0, while text such as "12" converts to 12.
          Return CType(Me(Me.dtX802Dat.X802_GiuC1Column), Decimal)
        Catch e As InvalidCastException
          ' Only the cast failure is caught. Any other exception raised while reading the cell
          ' still reaches the caller.
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        ' Zero is never stored: writing 0 leaves the cell null, so a cell is always either null
        ' or nonzero. Code that checks the cell for DBNull directly will see a written 0 as no
        ' value. Decimal equality ignores scale, so 0.00 is cleared too.
        If value = 0 Then
          ' If the column disallows nulls, writing 0 throws here instead of clearing the cell.
          Me(Me.dtX802Dat.X802_GiuC1Column) = Convert.DBNull
        Else
          ' Nonzero values, negatives included, are stored as given, so writing -12.5 reads back
          ' -12.5. Like any cell write, this raises the column change events and marks the row
          ' as modified.
          Me(Me.dtX802Dat.X802_GiuC1Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' X802_GiuC2 and every later property each read and write only their own column, so none
    ''' depends on another and writes to different columns can come in any order.
    ''' </summary>
    Public Property X802_GiuC2 As Decimal
      Get
        ' Reading from a row that has been deleted raises an exception other than
        ' InvalidCastException, so it is not turned into 0 and reaches the caller.
        Try
          ' Callers can sum reads without null checks, because a cell holding 100 plus an empty
          ' cell gives 100 + 0 = 100.
          Return CType(Me(Me.dtX802Dat.X802_GiuC2Column), Decimal)
        Catch e As InvalidCastException
          ' The literal 0 comes back as a Decimal with no decimal places, so a cell written as
          ' 0.00 is cleared and then reads back as 0, not 0.00.
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        ' Writing 0 to a cell that already holds a value clears it, so reading it back gives 0
        ' through the null path rather than a stored zero.
        If value = 0 Then
          Me(Me.dtX802Dat.X802_GiuC2Column) = Convert.DBNull
        Else
          ' When the column is typed Decimal, a nonzero value keeps its scale: writing 12.50 reads
          ' back as 12.50, and its ToString gives "12.50" rather than "12.5".
          Me(Me.dtX802Dat.X802_GiuC2Column) = value
        End If
      End Set
    End Property

    Public Property X802_LugC1 As Decimal
      Get
        Try
          ' While the row is inside BeginEdit, the indexer returns the proposed value, so a read
          ' right after a write in the same edit sees the new number before EndEdit is called.
          Return CType(Me(Me.dtX802Dat.X802_LugC1Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' Because a written 0 is stored as null, a DataTable.Select or RowFilter that compares
          ' the column with 0 matches none of those rows; the filter needs IsNull(column, 0) = 0
          ' to find them.
          Me(Me.dtX802Dat.X802_LugC1Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_LugC1Column) = value
        End If
      End Set
    End Property

    Public Property X802_LugC2 As Decimal
      Get
        Try
          ' If the column is typed Double and holds a value too large for Decimal, the conversion
          ' throws OverflowException, which this Catch does not handle, so the read fails instead
          ' of returning 0.
          Return CType(Me(Me.dtX802Dat.X802_LugC2Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' Nulls sort before all values in a sorted DataView, so cells written as -5, 0 and 3
          ' sort ascending as 0, -5, 3, because the 0 is held as null.
          Me(Me.dtX802Dat.X802_LugC2Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_LugC2Column) = value
        End If
      End Set
    End Property

    Public Property X802_AgoC1 As Decimal
      Get
        Try
          ' The caught exception is discarded, so a result of 0 gives no hint whether the cell was
          ' null or held data that could not be converted.
          Return CType(Me(Me.dtX802Dat.X802_AgoC1Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' When the row is sent to a database through a data adapter, the cleared cell goes out
          ' as NULL rather than 0, so the stored data follows the same null-for-zero rule.
          Me(Me.dtX802Dat.X802_AgoC1Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_AgoC1Column) = value
        End If
      End Set
    End Property

    Public Property X802_AgoC2 As Decimal
      Get
        Try
          ' If dtX802Dat is Nothing, reading its column raises NullReferenceException before the
          ' cast, and this Catch does not handle it.
          Return CType(Me(Me.dtX802Dat.X802_AgoC2Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' A negative zero Decimal such as -0.0 compares equal to 0, so it is cleared as well and
          ' never stored with its sign.
          Me(Me.dtX802Dat.X802_AgoC2Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_AgoC2Column) = value
        End If
      End Set
    End Property

    Public Property X802_SetC1 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_SetC1Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' Writing 0 to a cell that is already null still goes through the indexer, so column
          ' change handlers run even though the value readers see stays 0.
          Me(Me.dtX802Dat.X802_SetC1Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_SetC1Column) = value
        End If
      End Set
    End Property

    Public Property X802_SetC2 As Decimal
      Get
        Try
          ' The column is reached through the column object kept on the table rather than by name,
          ' so changing the column's ColumnName does not break this property.
          Return CType(Me(Me.dtX802Dat.X802_SetC2Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_SetC2Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_SetC2Column) = value
        End If
      End Set
    End Property

    Public Property X802_OttC1 As Decimal
      Get
        Try
          ' A very small nonzero value such as 0.0001 is not equal to 0, so it is stored and reads
          ' back as 0.0001 instead of being cleared.
          Return CType(Me(Me.dtX802Dat.X802_OttC1Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_OttC1Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_OttC1Column) = value
        End If
      End Set
    End Property

    Public Property X802_OttC2 As Decimal
      Get
        Try
          ' Rewriting a cell with its own value, as in row.X802_OttC2 = row.X802_OttC2, keeps an
          ' empty cell null, but a text cell that fails to convert reads 0 and is therefore
          ' replaced by null, losing its text.
          Return CType(Me(Me.dtX802Dat.X802_OttC2Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_OttC2Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_OttC2Column) = value
        End If
      End Set
    End Property

    Public Property X802_NovC1 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_NovC1Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_NovC1Column) = Convert.DBNull
        Else
          ' Adding 5 to an empty cell gives 0 + 5 = 5, which is stored; subtracting 5 again gives
          ' 0 and clears the cell, so the two updates return it to null.
          Me(Me.dtX802Dat.X802_NovC1Column) = value
        End If
      End Set
    End Property

    Public Property X802_NovC2 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_NovC2Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' The clear is an ordinary cell change kept in the row's versions, so RejectChanges
          ' before AcceptChanges brings back the value the cell held before 0 was written.
          Me(Me.dtX802Dat.X802_NovC2Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_NovC2Column) = value
        End If
      End Set
    End Property

    Public Property X802_DicC1 As Decimal
      Get
        Try
          ' Only the default row version is read here; to see the value from before a change, a
          ' caller must index the row with DataRowVersion.Original, which bypasses this 0 mapping
          ' and may return DBNull.
          Return CType(Me(Me.dtX802Dat.X802_DicC1Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_DicC1Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_DicC1Column) = value
        End If
      End Set
    End Property

    Public Property X802_DicC2 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_DicC2Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' The setter has no Try, so an exception thrown by a constraint or a column change
          ' handler during the write reaches the caller with the cell left unchanged.
          Me(Me.dtX802Dat.X802_DicC2Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_DicC2Column) = value
        End If
      End Set
    End Property

    ''' <summary>
    ''' The C3 and C4 columns follow the same rules as C1 and C2: an empty or unconvertible cell
    ''' reads 0, and writing 0 clears the cell.
    ''' </summary>
    Public Property X802_GenC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_GenC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        ' Because 0 and null are the same here, a row whose cells are all null reads as all
        ' zeros. A caller cannot tell "never set" from "set to 0".
        If value = 0 Then
          Me(Me.dtX802Dat.X802_GenC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_GenC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_GenC4 As Decimal
      Get
        Try
          ' For totals, a cell holding 40 in X802_GenC3 plus an empty X802_GenC4 gives 40 + 0 = 40
          ' without any null check.
          Return CType(Me(Me.dtX802Dat.X802_GenC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_GenC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_GenC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_FebC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_FebC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_FebC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_FebC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_FebC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_FebC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_FebC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_FebC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_MarC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_MarC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_MarC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_MarC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_MarC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_MarC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_MarC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_MarC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_AprC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_AprC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_AprC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_AprC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_AprC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_AprC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_AprC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_AprC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_MagC3 As Decimal
      Get
        Try
          ' A cell never set and a cell written as 0 both read 0 here and compare equal, and both
          ' also hold the same null in the row data.
          Return CType(Me(Me.dtX802Dat.X802_MagC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_MagC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_MagC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_MagC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_MagC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_MagC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_MagC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_GiuC3 As Decimal
      Get
        Try
          ' X802_GiuC3 and X802_GiuC1 read separate columns, so writing one never changes the
          ' other even though both share the same rules.
          Return CType(Me(Me.dtX802Dat.X802_GiuC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_GiuC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_GiuC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_GiuC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_GiuC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_GiuC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_GiuC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_LugC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_LugC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          ' Copying between rows with rowB.X802_LugC3 = rowA.X802_LugC3 carries the null-for-zero
          ' rule over, because an empty source reads 0 and clears the target.
          Me(Me.dtX802Dat.X802_LugC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_LugC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_LugC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_LugC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_LugC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_LugC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_AgoC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_AgoC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_AgoC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_AgoC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_AgoC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_AgoC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_AgoC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_AgoC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_SetC3 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_SetC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_SetC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_SetC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_SetC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_SetC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_SetC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_SetC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_OttC3 As Decimal
      Get
        Try
          ' A column of another numeric type still converts, so a cell holding the Integer 7 reads
          ' as the Decimal 7 instead of falling back to 0.
          Return CType(Me(Me.dtX802Dat.X802_OttC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_OttC3Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_OttC3Column) = value
        End If
      End Set
    End Property

    Public Property X802_OttC4 As Decimal
      Get
        Try
          Return CType(Me(Me.dtX802Dat.X802_OttC4Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_OttC4Column) = Convert.DBNull
        Else
          Me(Me.dtX802Dat.X802_OttC4Column) = value
        End If
      End Set
    End Property

    Public Property X802_NovC3 As Decimal
      Get
        Try
          ' Reading never changes the row: a cell that fails to convert still holds its original
          ' content after the getter returns 0.
          Return CType(Me(Me.dtX802Dat.X802_NovC3Column), Decimal)
        Catch e As InvalidCastException
          Return 0
        End Try
      End Get
      Set(ByVal value As Decimal)
        If value = 0 Then
          Me(Me.dtX802Dat.X802_NovC3Column) = Convert.DBNull
        Else
          ' Equality with 0 is the only test, with no range check, so any nonzero Decimal, however
          ' large or small, is written as given.
          Me(Me.dtX802Dat.X802_NovC3Column) = value
        End If
      End Set
    End Property

  End Class

End Class
