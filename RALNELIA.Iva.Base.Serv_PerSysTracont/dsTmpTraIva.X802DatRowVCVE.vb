#Region "Imports"
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase
#End Region

Partial Public Class dsTmpTraIva
    Inherits DataSetBase

#Region " TypedTableBase "
    Partial Public Class X802DatRow
        Inherits DataRow

        ''' <summary>
        ''' Every property in this row follows one rule: a null (DBNull) cell reads as 0, and
        ''' writing 0 stores DBNull. For example, setting X802_E7Imp to 150.25 stores 150.25 and
        ''' reads back 150.25. Setting it to 0 leaves the cell null and reads back 0. A caller
        ''' therefore cannot tell a field that was never filled from one set to zero.
        ''' </summary>
        Public Property X802_E7Imp() As Decimal
        Get
            ' Only InvalidCastException is caught. Other errors from the row itself still reach
            ' the caller, such as DeletedRowInaccessibleException when the row has been deleted.
            Try
                ' CType on a DBNull cell throws InvalidCastException, and that exception is what
                ' turns a null cell into the 0 below. A stored value that cannot become a Decimal,
                ' such as non-numeric text, also reads as 0. During an edit begun with BeginEdit,
                ' the indexer returns the proposed value, so the getter sees values set earlier in
                ' the same edit.
                Return CType(Me(Me.dtX802Dat.X802_E7ImpColumn), Decimal)
            Catch e As InvalidCastException
                ' This is the same 0 that the setter maps back to DBNull, so a read followed by a
                ' write of an empty cell leaves it empty.
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' Decimal equality ignores scale and sign for zero, so 0.00 and -0 also count as zero
            ' and are stored as null. Negative amounts are not zero, so they are stored as given.
            If Value = 0 Then
                ' Storing DBNull instead of 0 keeps zero amounts as null cells, so IsNull on this
                ' column is true for them as well as for cells never set.
                Me(Me.dtX802Dat.X802_E7ImpColumn) = System.Convert.DBNull
            Else
                ' The DataRow indexer converts the boxed Decimal to the column's DataType and
                ' raises ColumnChanging and ColumnChanged. A handler that throws there stops the
                ' write, and outside BeginEdit the value becomes current at once.
                Me(Me.dtX802Dat.X802_E7ImpColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E8Imp() As Decimal
        Get
            ' Columns are reached through the table held in dtX802Dat, so the row must belong to
            ' that table. A column from another table makes the indexer throw ArgumentException,
            ' which this Try does not catch.
            Try
                Return CType(Me(Me.dtX802Dat.X802_E8ImpColumn), Decimal)
            Catch e As InvalidCastException
                ' This Decimal zero has no decimal places, so ToString gives "0" for an empty
                ' cell. A 1.50 stored in a decimal column keeps its scale and prints "1.50".
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' Rounding done by a caller can reach this test as zero: 0.004 rounded to two places
            ' is 0.00 and is stored as null, while 0.004 unrounded is not zero and is stored as
            ' given.
            If Value = 0 Then
                ' If the column disallows nulls, this write throws NoNullAllowedException, so such
                ' a column could not take a zero through this property.
                Me(Me.dtX802Dat.X802_E8ImpColumn) = System.Convert.DBNull
            Else
                ' Code that writes 0 straight through the indexer, not through this property,
                ' leaves a real 0 in the cell. The getter reads that as 0 too, but IsNull returns
                ' false for it.
                Me(Me.dtX802Dat.X802_E8ImpColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E9Imp() As Decimal
        Get
            ' Only conversion failures are absorbed. If the column held a Double beyond the
            ' Decimal range, such as 1E30, CType throws OverflowException, and that passes through
            ' to the caller.
            Try
                Return CType(Me(Me.dtX802Dat.X802_E9ImpColumn), Decimal)
            Catch e As InvalidCastException
                ' Text such as "abc" in this cell reads as 0. If the caller writes that 0 back
                ' through the setter, the text is replaced with null.
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' A negative amount such as -3.5 fails this test and takes the Else branch, so it is
            ' stored and read back as -3.5.
            If Value = 0 Then
                ' ColumnChanging and ColumnChanged handlers receive DBNull as the proposed value
                ' when zero is written. A handler that casts it straight to Decimal throws
                ' InvalidCastException for every zero written here.
                Me(Me.dtX802Dat.X802_E9ImpColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E9ImpColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E10Imp() As Decimal
        Get
            ' Because an empty amount reads as 0, callers can add fields directly: an E9 of 40
            ' plus an empty E10 gives 40 with no null check.
            Try
                ' If the column's type is text, CType parses it with the current culture, so
                ' "12,50" and "12.50" may read as different amounts under different regional
                ' settings.
                Return CType(Me(Me.dtX802Dat.X802_E10ImpColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' A row filter such as "X802_E10Imp = 0" matches no rows, because zeros are stored
                ' as null. The filter has to test "X802_E10Imp IS NULL" or use IsNull(X802_E10Imp,
                ' 0) = 0.
                Me(Me.dtX802Dat.X802_E10ImpColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E10ImpColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E11Imp() As Decimal
        Get
            Try
                ' The property reads only the row's default version. To see the value from before
                ' the last AcceptChanges, a caller passes DataRowVersion.Original to the indexer,
                ' and that version also holds DBNull wherever the amount was zero.
                Return CType(Me(Me.dtX802Dat.X802_E11ImpColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' Inside BeginEdit, a value written here is only proposed. CancelEdit drops it, and
            ' the cell returns to its earlier content, which reads as 0 again if it was null.
            If Value = 0 Then
                ' Replacing an earlier 80 with 0 turns the cell null, so a data adapter update
                ' would then send NULL, not 0, for this column.
                Me(Me.dtX802Dat.X802_E11ImpColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E11ImpColumn) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' Although named as a filler, this column is read and written by the same decimal rule, so
        ''' a zero written here is also stored as null.
        ''' </summary>
        Public Property X802_Filler18() As Decimal
        Get
            ' A row made by NewRow starts with each column's DefaultValue. With a DBNull default,
            ' this getter returns 0 until a nonzero amount is written.
            Try
                Return CType(Me(Me.dtX802Dat.X802_Filler18Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' A read-only column makes the indexer throw ReadOnlyException on either branch below,
            ' for the null write and the nonzero write alike.
            If Value = 0 Then
                ' Sorting a view ascending on such a column places null cells first, so zero
                ' amounts come before negative ones: -5, 0 and 3 sort as 0, -5, 3.
                Me(Me.dtX802Dat.X802_Filler18Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_Filler18Column) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' The same null-as-zero rule applies here. A row where every amount is zero holds only
        ''' null cells in these columns.
        ''' </summary>
        Public Property X802_E20Ins() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E20InsColumn), Decimal)
            Catch e As InvalidCastException
                ' WriteXml leaves null cells out of the XML, and reading that XML back leaves them
                ' null, which this getter turns into 0 again. Zero amounts therefore survive the
                ' round trip.
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' Aggregates in Compute or in column expressions skip null cells, so zeros drop
                ' out of Avg and Count: amounts 10, 0 and 20 average 15 rather than 10.
                Me(Me.dtX802Dat.X802_E20InsColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E20InsColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E21Imp() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E21ImpColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' In Visual Basic, assigning Nothing to a Decimal gives 0. X802_E21Imp = Nothing
            ' therefore passes this test and leaves the cell null.
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E21ImpColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E21ImpColumn) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' Object.Equals on two raw cells treats a null cell and a stored 0 as different, while
        ''' comparing the values of this property treats them as equal.
        ''' </summary>
        Public Property X802_E22Ins() As Decimal
        Get
            Try
                ' Reading the cell directly and calling ToString gives an empty string for a zero
                ' amount, because DBNull prints as empty. This getter gives 0 instead.
                Return CType(Me(Me.dtX802Dat.X802_E22InsColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' Code that reads this column with Field(Of Decimal) throws for zero amounts,
                ' since they are null. This property or Field(Of Decimal?) reads them without an
                ' exception.
                Me(Me.dtX802Dat.X802_E22InsColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E22InsColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E23Ins() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E23InsColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' A filter such as "X802_E23Ins < 100" skips rows whose amount is zero, because a null
            ' cell never satisfies a comparison. Amounts 50 and 0 give one match, not two.
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E23InsColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E23InsColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E25rip() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E25ripColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' A computed column whose Expression adds this column to another yields null when
                ' this cell is null: 40 plus an empty cell gives null there, not 40.
                Me(Me.dtX802Dat.X802_E25ripColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E25ripColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E30Art8() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E30Art8Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' A Compute Sum over rows where every amount in this column is zero sees only
                ' nulls and returns DBNull, not 0.
                Me(Me.dtX802Dat.X802_E30Art8Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E30Art8Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E30CessIntr() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E30CessIntrColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' Min in Compute ignores null cells, so amounts 0, 5 and 8 give a minimum of 5,
                ' not 0.
                Me(Me.dtX802Dat.X802_E30CessIntrColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E30CessIntrColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E30CessRSM() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E30CessRSMColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' Copying rows through ItemArray or ImportRow carries the DBNull across, so the
                ' copy reads 0 wherever the source did.
                Me(Me.dtX802Dat.X802_E30CessRSMColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E30CessRSMColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E30Div() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E30DivColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' On a deleted row, the indexer throws DeletedRowInaccessibleException for writes as
            ' well as reads, whichever branch is taken.
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E30DivColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E30DivColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E31() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E31Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                ' DataView.Find with a key of 0 on a view sorted by this column finds nothing,
                ' because zero rows hold null. The key has to be DBNull to find them.
                Me(Me.dtX802Dat.X802_E31Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E31Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E32Ins() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E32InsColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' After AcceptChanges, RejectChanges restores the last accepted content. A cell
            ' accepted as null comes back null and reads as 0.
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E32InsColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E32InsColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E33() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E33Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            ' Decimal.MaxValue or MinValue passes this test and goes to the Else branch. Whether
            ' it fits depends on the column's DataType, and the indexer throws if a narrower type
            ' cannot hold it.
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E33Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E33Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E34OpNoSogg() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E34OpNoSoggColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E34OpNoSoggColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E34OpNoSoggColumn) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' X802_E35c2 through X802_E35c9 are separate columns. Nothing in this row computes or
        ''' checks a total across them, so each property reads and writes only its own cell.
        ''' </summary>
        Public Property X802_E35c2() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c2Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c2Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c2Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c3() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c3Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c3Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c3Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c4() As Decimal
        Get
            Try
                ' Reads are not rounded: a 1.005 stored in a decimal column reads back as 1.005,
                ' and any rounding to a display precision is left to the caller.
                Return CType(Me(Me.dtX802Dat.X802_E35c4Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c4Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c4Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c5() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c5Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c5Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c5Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c6() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c6Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c6Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c6Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c7() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c7Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c7Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c7Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c8() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c8Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c8Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c8Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E35c9() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E35c9Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E35c9Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E35c9Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E36() As Decimal
        Get
            Try
                ' The Decimal returned here adds exactly, so amounts of 0.1 and 0.2 read through
                ' these properties sum to exactly 0.3.
                Return CType(Me(Me.dtX802Dat.X802_E36Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E36Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E36Column) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' X802_E37Art32 and X802_E37Altre are distinct columns, so writing 0 to one leaves the
        ''' other's content as it was.
        ''' </summary>
        Public Property X802_E37Art32() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E37Art32Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E37Art32Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E37Art32Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E37Altre() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E37AltreColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E37AltreColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E37AltreColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_E38() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E38Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E38Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E38Column) = Value
            End If
        End Set
        End Property
        Public Property X802_E39() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E39Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E39Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E39Column) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' A ratio built from these properties, such as E39 divided by E40, throws
        ''' DivideByZeroException when E40 is empty, because the empty cell reads as 0 and Decimal
        ''' division by zero throws.
        ''' </summary>
        Public Property X802_E40() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_E40Column), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_E40Column) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_E40Column) = Value
            End If
        End Set
        End Property
        ''' <summary>
        ''' The F properties use the same conversion as the E properties above. A change to the rule
        ''' has to be made in every property of the row, or reads and writes will disagree between
        ''' columns.
        ''' </summary>
        Public Property X802_F1Imp() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_F1ImpColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_F1ImpColumn) = System.Convert.DBNull
            Else
                Me(Me.dtX802Dat.X802_F1ImpColumn) = Value
            End If
        End Set
        End Property
        Public Property X802_F2Imp() As Decimal
        Get
            Try
                Return CType(Me(Me.dtX802Dat.X802_F2ImpColumn), Decimal)
            Catch e As InvalidCastException
                Return 0
            End Try
        End Get
        Set(Value As Decimal)
            If Value = 0 Then
                Me(Me.dtX802Dat.X802_F2ImpColumn) = System.Convert.DBNull
            Else
                ' Like every other setter in this row, this write touches only its own column, so
                ' clearing X802_F2Imp to null leaves X802_F1Imp and all the E amounts unchanged.
                Me(Me.dtX802Dat.X802_F2ImpColumn) = Value
            End If
        End Set
        End Property

    End Class

#End Region

End Class
