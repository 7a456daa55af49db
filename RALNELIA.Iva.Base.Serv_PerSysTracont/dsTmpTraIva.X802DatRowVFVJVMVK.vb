Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits DataSetBase

    Partial Public Class X802DatRow
        Inherits DataRow

        ''' <summary>
        ''' All Decimal columns in this row follow one rule. An empty cell reads as 0, and a 0 is
        ''' written back as empty, so 0 and "not set" cannot be told apart once stored.
        ''' </summary>
        Public Property X802_Metodo() As Decimal
            Get
                ' The column object comes from dtX802Dat on every read and write, so each property
                ' addresses its column by reference rather than by name or position.
                Try
                    ' CType of DBNull to Decimal raises InvalidCastException, and that is what
                    ' turns an empty cell into 0 below. A cell holding a value that cannot be
                    ' converted to Decimal also reads as 0. Any other exception from the row
                    ' indexer, such as one from reading a deleted row, still propagates.
                    Return CType(Me(Me.dtX802Dat.X802_MetodoColumn), Decimal)
                Catch e As InvalidCastException
                    ' Nothing converts to the Decimal default, so this returns 0.
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Comparing a Decimal with Nothing compares it with 0, so 0 and 0.00 both end up
                ' as DBNull. Negative amounts are stored as given.
                If value = Nothing Then
                    ' For a row in a table, DataRow rejects DBNull when the column disallows it,
                    ' so setting 0 on such a column raises an exception instead of storing
                    ' anything.
                    Me(Me.dtX802Dat.X802_MetodoColumn) = Convert.DBNull
                Else
                    ' Any non-zero amount, however small, takes this branch: 0.01 is stored as
                    ' 0.01, and only a value equal to zero goes to DBNull.
                    Me(Me.dtX802Dat.X802_MetodoColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the first of the twelve monthly amounts. VM1 to VM12 all follow the same rule as
        ''' X802_Metodo, so a month set to 0 reads back as 0 here but as DBNull from the raw column.
        ''' </summary>
        Public Property X802_VM1() As Decimal
            Get
                ' Each month reads only its own column, so a caller adding VM1 to VM12 gets a
                ' plain total in which empty months count as 0; months of 100, empty and 50 add up
                ' to 150.
                Try
                    ' The default indexer reads the row's Default version, so between BeginEdit
                    ' and EndEdit this returns the value just proposed rather than the last
                    ' accepted one.
                    Return CType(Me(Me.dtX802Dat.X802_VM1Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Setting a month writes only that month's column, and no other month or box total
                ' in the row is updated along with it.
                If value = Nothing Then
                    ' On an unchanged row in a table whose month held 5, this marks the row
                    ' Modified, and the change is recorded as DBNull rather than 0.
                    Me(Me.dtX802Dat.X802_VM1Column) = Convert.DBNull
                Else
                    ' For a row in a table, the assignment raises the table's ColumnChanging and
                    ' ColumnChanged events, so handlers there see each month amount as it is
                    ' written.
                    Me(Me.dtX802Dat.X802_VM1Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM2() As Decimal
            Get
                ' Only InvalidCastException is caught, so a stored number too large for Decimal,
                ' such as a very large Double, raises OverflowException and reaches the caller.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM2Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The setter does no range check and no rounding of its own, so Decimal.MaxValue
                ' and Decimal.MinValue pass through to the indexer unchanged.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM2Column) = Convert.DBNull
                Else
                    ' On a deleted row this assignment raises DeletedRowInaccessibleException,
                    ' which the setter does not catch.
                    Me(Me.dtX802Dat.X802_VM2Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM3() As Decimal
            Get
                ' If the cell holds text such as "7", CType parses it and the month reads as 7;
                ' only text that fails to parse falls into the Catch.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM3Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' An empty cell reads as 0 and 0 is written back as empty, so copying VM3 from one
                ' row to another through these properties keeps an empty month empty and a set
                ' month set.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM3Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM3Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM4() As Decimal
            Get
                ' Reading never changes the row, and the caught exception leaves both the cell and
                ' the row state as they were.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM4Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM4Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM4Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM5() As Decimal
            Get
                ' VM5 to VM12 repeat the same getter text, so a change to the empty-cell rule has
                ' to be made in each month and in the box totals to keep reads consistent.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM5Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM5Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM5Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM6() As Decimal
            Get
                Try
                    ' A cell holding the Decimal 10.50 reads as 10.50 with its scale, and it still
                    ' equals 10.5 in any comparison.
                    Return CType(Me(Me.dtX802Dat.X802_VM6Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A month computed as exactly zero, such as 120 minus 120, is cleared just like an
                ' entered zero.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM6Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM6Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM7() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM7Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing the same amount twice leaves one value in the cell, and nothing here
                ' keeps a count or running total across calls.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM7Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM7Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM8() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM8Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM8Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM8Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM9() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM9Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    ' Setting VM9 to 0 when the cell is already empty writes DBNull again, so the
                    ' cell stays empty.
                    Me(Me.dtX802Dat.X802_VM9Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM9Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM10() As Decimal
            Get
                Try
                    ' A deleted row raises here too, so code that loops over a table holding
                    ' deleted rows has to skip them before reading any month.
                    Return CType(Me(Me.dtX802Dat.X802_VM10Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM10Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM10Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM11() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_VM11Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    ' Clearing VM11 leaves the other eleven months untouched, so a row can hold
                    ' any mix of empty and set months.
                    Me(Me.dtX802Dat.X802_VM11Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM11Column) = value
                End If
            End Set
        End Property

        Public Property X802_VM12() As Decimal
            Get
                Try
                    ' The twelve month properties share no code and no state, so each one can be
                    ' read or set on its own and in any order.
                    Return CType(Me(Me.dtX802Dat.X802_VM12Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_VM12Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_VM12Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Text setters store Nothing and "" alike as DBNull, because VB's string = treats Nothing
        ''' as equal to "". The getter gives "" back in both cases.
        ''' </summary>
        Public Property X802_K1ParIva() As String
            Get
                ' A cell holding a non-text value such as the number 12 is converted and read as
                ' "12" rather than failing.
                Try
                    ' CType of DBNull to String also raises InvalidCastException, which is why an
                    ' empty cell reads as "".
                    Return CType(Me(Me.dtX802Dat.X802_K1ParIvaColumn), String)
                Catch e As InvalidCastException
                    ' Returning "" means callers always get a String object back, so string
                    ' methods can be called on the result without a Nothing check.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' A value of spaces only, such as " ", is not equal to "" and is stored as given,
                ' so it reads back as " " rather than as empty.
                If value = "" Then
                    Me(Me.dtX802Dat.X802_K1ParIvaColumn) = Convert.DBNull
                Else
                    ' Longer input is cut silently rather than rejected. A 13-character value
                    ' keeps its first 11 characters, and shorter values are stored whole.
                    Me(Me.dtX802Dat.X802_K1ParIvaColumn) = Left(value, 11)
                End If
            End Set
        End Property

        Public Property X802_K1Mese() As String
            Get
                Try
                    ' The text is not checked as a month here, so a stored "13" or "ab" reads back
                    ' unchanged.
                    Return CType(Me(Me.dtX802Dat.X802_K1MeseColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX802Dat.X802_K1MeseColumn) = Convert.DBNull
                Else
                    ' Only the first two characters are kept, so "123" is stored as "12". A single
                    ' digit is not padded, so "5" and "05" are stored as different values.
                    Me(Me.dtX802Dat.X802_K1MeseColumn) = Left(value, 2)
                End If
            End Set
        End Property

        Public Property X802_K1Denom() As String
            Get
                Try
                    ' Text comes back as stored with no trimming, so a name saved with trailing
                    ' spaces keeps them.
                    Return CType(Me(Me.dtX802Dat.X802_K1DenomColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' The cut to 34 characters comes after this test, so an input of 40 spaces is
                ' stored as 34 spaces rather than cleared.
                If value = "" Then
                    Me(Me.dtX802Dat.X802_K1DenomColumn) = Convert.DBNull
                Else
                    ' Names longer than 34 characters are cut to their first 34 with no error.
                    Me(Me.dtX802Dat.X802_K1DenomColumn) = Left(value, 34)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The flag has only two readable states. An empty cell reads as False, and False is
        ''' written as empty, so True is the only value ever stored in the column.
        ''' </summary>
        Public Property X802_K1OpStra() As Boolean
            Get
                Try
                    ' A cell holding a number converts by VB rules: 0 reads as False and any
                    ' non-zero number, such as 2, reads as True.
                    Return CType(Me(Me.dtX802Dat.X802_K1OpStraColumn), Boolean)
                Catch e As InvalidCastException
                    ' Text that is not a Boolean word, such as "x", fails the cast and reads as
                    ' False, the same as an empty cell.
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Comparing a Boolean with Nothing is a comparison with False.
                If value = Nothing Then
                    ' Setting False on a row that held True records a change to DBNull, so the raw
                    ' column never shows a False written through this property.
                    Me(Me.dtX802Dat.X802_K1OpStraColumn) = Convert.DBNull
                Else
                    ' Only True reaches this branch, and it is stored as a boxed Boolean.
                    Me(Me.dtX802Dat.X802_K1OpStraColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The numbered box totals from here on use the same Decimal rule. An empty cell reads as
        ''' 0, and 0 is stored as empty.
        ''' </summary>
        Public Property X802_K20() As Decimal
            Get
                ' Each box total reads and writes only its own column, and this property computes
                ' nothing from the monthly amounts or the other boxes.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K20Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K20Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K20Column) = value
                End If
            End Set
        End Property

        Public Property X802_K21() As Decimal
            Get
                Try
                    ' An empty box and a box whose cell cannot be read as a number both give 0, so
                    ' a zero from this getter does not show which of the two the cell holds.
                    Return CType(Me(Me.dtX802Dat.X802_K21Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K21Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K21Column) = value
                End If
            End Set
        End Property

        Public Property X802_K25() As Decimal
            Get
                Try
                    ' The box numbers skip from K21 to K25 and from K28 to K30, and each property
                    ' names its own column, so no index arithmetic links neighbouring boxes.
                    Return CType(Me(Me.dtX802Dat.X802_K25Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K25Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K25Column) = value
                End If
            End Set
        End Property

        Public Property X802_K26() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K26Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K26Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K26Column) = value
                End If
            End Set
        End Property

        Public Property X802_K27() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K27Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    ' On a row in a table, ColumnChanging handlers see DBNull as the proposed
                    ' value when K27 is set to 0.
                    Me(Me.dtX802Dat.X802_K27Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K27Column) = value
                End If
            End Set
        End Property

        Public Property X802_K28() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K28Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K28Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K28Column) = value
                End If
            End Set
        End Property

        Public Property X802_K30() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K30Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K30Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K30Column) = value
                End If
            End Set
        End Property

        Public Property X802_K31() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K31Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    ' Reading K31 and writing the result back leaves an empty box empty, because
                    ' the 0 that was read is cleared again.
                    Me(Me.dtX802Dat.X802_K31Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K31Column) = value
                End If
            End Set
        End Property

        Public Property X802_K32() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K32Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K32Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K32Column) = value
                End If
            End Set
        End Property

        Public Property X802_K33() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K33Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K33Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K33Column) = value
                End If
            End Set
        End Property

        Public Property X802_K34() As Decimal
            Get
                ' As with every box getter, the result is always a Decimal and never Nothing, so
                ' arithmetic on it needs no null check.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K34Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K34Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K34Column) = value
                End If
            End Set
        End Property

        Public Property X802_K35() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K35Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing here on a row in a table moves it from Unchanged to Modified, while a
                ' row that is still Added stays Added.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K35Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K35Column) = value
                End If
            End Set
        End Property

        Public Property X802_K36() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_K36Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_K36Column) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_K36Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' These amounts keep the same Decimal rule as the box totals above.
        ''' </summary>
        Public Property X802_G1_1Cor() As Decimal
            Get
                ' Each Cor and Cos amount lives in its own column, so setting one of a pair leaves
                ' the other as it was.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_G1_1CorColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' A pair set to 0 and 250 stores DBNull and 250, and the zero side cannot later be
                ' told from a side that was never set.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_1CorColumn) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_1CorColumn) = value
                End If
            End Set
        End Property

        Public Property X802_G1_1Cos() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_G1_1CosColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_1CosColumn) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_1CosColumn) = value
                End If
            End Set
        End Property

        Public Property X802_G1_2Cor() As Decimal
            Get
                Try
                    ' The three numbered G1 groups repeat one getter, each bound to its own column
                    ' through dtX802Dat.
                    Return CType(Me(Me.dtX802Dat.X802_G1_2CorColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_2CorColumn) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_2CorColumn) = value
                End If
            End Set
        End Property

        Public Property X802_G1_2Cos() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_G1_2CosColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_2CosColumn) = Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_2CosColumn) = value
                End If
            End Set
        End Property

        Public Property X802_G1_3Cor() As Decimal
            Get
                Try
                    ' The cast accepts any valid Decimal, so an amount such as -1250.75 set
                    ' through the setter reads back exactly.
                    Return CType(Me(Me.dtX802Dat.X802_G1_3CorColumn), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_3CorColumn) = Convert.DBNull
                Else
                    ' Only non-zero amounts reach this branch, so once written through the setter
                    ' this column holds either DBNull or a non-zero value.
                    Me(Me.dtX802Dat.X802_G1_3CorColumn) = value
                End If
            End Set
        End Property

    End Class

End Class
