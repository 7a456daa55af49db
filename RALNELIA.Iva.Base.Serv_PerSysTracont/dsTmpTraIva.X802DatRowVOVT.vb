Imports System
Imports System.Data

Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Single-character flag. A database null reads back as "", and assigning "" stores a null.
        ''' Callers therefore see one state for "not set" and "empty" and never get Nothing from
        ''' this getter.
        ''' </summary>
        Public Property X802_O34Opz1() As String
            Get
                ' The cell is fetched through the column object held by dtX802Dat, not by column
                ' name, so the lookup does not depend on the column's name. Between BeginEdit and
                ' EndEdit, the indexer returns the proposed value, so a getter called during an
                ' edit sees the write that has not yet been accepted.
                Try 
                    ' Casting a database null to String throws InvalidCastException, and that
                    ' exception is the only path that yields "". Other exceptions are not caught
                    ' and reach the caller, for example reading a deleted row.
                    Return CType(Me(Me.dtX802Dat.X802_O34Opz1Column),String)
                Catch e As System.InvalidCastException
                    ' The empty string returned here lets callers use string methods on the result
                    ' without a Nothing check.
                    Return ""
                End Try
            End Get
            Set
                ' Under Visual Basic string comparison, Nothing equals "", so assigning Nothing
                ' also stores a database null. A single space is not "" and is stored as a
                ' one-character flag, not as null.
                If (value = "") Then
                    ' Handlers of the table's ColumnChanging and ColumnChanged events receive
                    ' DBNull.Value as the proposed value here, not the empty string the caller
                    ' passed. A column marked ReadOnly throws ReadOnlyException on this write.
                    Me(Me.dtX802Dat.X802_O34Opz1Column) = System.Convert.DBNull
                Else
                    ' Only the first character is stored, so assigning "SN" keeps "S". Longer
                    ' input is shortened without any error, and code reading the value back gets
                    ' just the one character.
                    Me(Me.dtX802Dat.X802_O34Opz1Column) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rules as X802_O34Opz1, as do the four flag properties after it. A null
        ''' reads as "", assigning "" or Nothing stores null, and any other value is cut to its
        ''' first character.
        ''' </summary>
        Public Property X802_O34Rev2() As String
            Get
                ' Because this getter never returns Nothing, expressions such as
                ' X802_O34Rev2.Length, or a comparison with "S", work on an unset row. An unset
                ' flag simply compares unequal to every one-character value.
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O34Rev2Column),String)
                Catch e As System.InvalidCastException
                    ' A stored Boolean or number would be turned into text by the Visual Basic
                    ' runtime rather than land here. This branch is reached for DBNull and for
                    ' values that have no string conversion.
                    Return ""
                End Try
            End Get
            Set
                ' A value like "1" and a value like "12" are stored the same way, since only the
                ' leading character survives the write.
                If (value = "") Then
                    ' Copying one flag into another, as in X802_O40Rev2 = X802_O34Rev2, carries a
                    ' null across as a null. The null reads as "", and "" is written back as null.
                    Me(Me.dtX802Dat.X802_O34Rev2Column) = System.Convert.DBNull
                Else
                    ' Left with a length of 1 never pads. After this branch the cell holds exactly
                    ' one character, and writing back a value just read from the column leaves its
                    ' content unchanged.
                    Me(Me.dtX802Dat.X802_O34Rev2Column) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The O34, O40 and O50 properties each read and write only their own column. Setting one
        ''' never clears or shortens another.
        ''' </summary>
        Public Property X802_O40Opz1() As String
            Get
                Try 
                    ' The getter does not trim. A stored single space comes back as " ", and
                    ' callers testing for "" do not treat it as empty.
                    Return CType(Me(Me.dtX802Dat.X802_O40Opz1Column),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' The test runs before Left. Left(Nothing, 1) returns "", so without this check,
                ' assigning Nothing would put an empty string in the column instead of a null.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O40Opz1Column) = System.Convert.DBNull
                Else
                    ' Assigning "Yes" stores "Y", and reading the property then returns "Y". A
                    ' later comparison with "Yes" therefore fails.
                    Me(Me.dtX802Dat.X802_O40Opz1Column) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X802_O40Rev2 shares its rules with X802_O40Opz1 but has its own column. This class never
        ''' compares the two values or keeps them in step.
        ''' </summary>
        Public Property X802_O40Rev2() As String
            Get
                Try 
                    ' Reading does not change RowState. Writing through the setter does, as any
                    ' DataRow assignment does.
                    Return CType(Me(Me.dtX802Dat.X802_O40Rev2Column),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' value is compared as the caller's text, before any change, and leading spaces
                ' count. " Y" is not empty, so it is stored as the single leading space.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O40Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O40Rev2Column) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X802_O50Opz1 and X802_O50Rev2 are the last of the single-character flags here. The
        ''' amount properties after them use 0 instead of "" as their null marker.
        ''' </summary>
        Public Property X802_O50Opz1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O50Opz1Column),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' To clear the flag, assign "" or Nothing. This property offers no way to store an
                ' empty string in the column.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O50Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O50Opz1Column) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X802_O50Rev2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O50Rev2Column),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' A value written through this setter leaves the column holding either null or
                ' exactly one character. Values put into the cell by other means are not checked
                ' here.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O50Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O50Rev2Column) = Microsoft.VisualBasic.Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. A null cell reads as 0, and assigning 0 stores a null. After a round
        ''' trip, an amount that was never set cannot be told from one set to zero. A sum over these
        ''' properties counts both as 0, and an IsNull check on the column is true for both.
        ''' </summary>
        Public Property X802_T1c3() As Decimal
            Get
                ' Each amount getter takes this path. A stored Double or other numeric cell is
                ' converted to Decimal by the Visual Basic runtime, and a text cell holding a
                ' number is parsed. Text that is not a number also ends in InvalidCastException
                ' and reads as 0.
                Try 
                    ' Casting a database null to Decimal throws InvalidCastException, which is
                    ' turned into 0 below. Any other exception from reading the cell is not caught
                    ' here.
                    Return CType(Me(Me.dtX802Dat.X802_T1c3Column),Decimal)
                Catch e As System.InvalidCastException
                    ' Returning 0 instead of throwing lets callers total amounts without testing
                    ' each column for null first.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00 and 0.0000 also count as zero and are
                ' stored as null. Negative amounts such as -12.50 are not zero and are stored
                ' unchanged.
                If (value = CType(0,Decimal)) Then
                    ' Column-change handlers see DBNull.Value as the proposed value when 0 is
                    ' assigned. Code in those handlers that expects a Decimal must test for DBNull
                    ' first.
                    Me(Me.dtX802Dat.X802_T1c3Column) = System.Convert.DBNull
                Else
                    ' No rounding or scale change is applied here. Whatever precision the caller
                    ' passes reaches the column as is.
                    Me(Me.dtX802Dat.X802_T1c3Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This property and every amount property after it, through X802_T15c1, follow the same
        ''' zero-to-null rule as X802_T1c3. Each of them also reads a null back as 0.
        ''' </summary>
        Public Property X802_T1c4() As Decimal
            Get
                ' Because an unset cell reads as 0, compound updates need no null check. On a null
                ' X802_T1c4, X802_T1c4 += 12.5D reads 0, adds 12.5 and stores 12.5.
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T1c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Assigning 0 to an amount that already holds a value replaces it with null rather
                ' than with a stored zero.
                If (value = CType(0,Decimal)) Then
                    ' Decimal.Negate(0D) carries a negative sign but still equals 0, so a negative
                    ' zero is stored as null as well.
                    Me(Me.dtX802Dat.X802_T1c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T1c4Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' From X802_T2c1 onward the amount properties come in c1 and c2 pairs. Each property still
        ''' reads and writes only its own column, and no total across a pair is kept here.
        ''' </summary>
        Public Property X802_T2c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T2c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Subtracting an amount from itself, as in X802_T2c1 -= X802_T2c1, gives 0 and so
                ' turns a stored value back into null.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T2c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T2c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T2c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T2c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Copying between amount properties, as in X802_T2c2 = X802_T2c1, keeps null as
                ' null. The null reads as 0, and 0 is written as null.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T2c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T2c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T3c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T3c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T3c1Column) = System.Convert.DBNull
                Else
                    ' The Decimal is boxed into Object for the row indexer, and the DataColumn
                    ' converts it to the column's storage type. A column of another type may
                    ' change or reject the value at this point.
                    Me(Me.dtX802Dat.X802_T3c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T3c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T3c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' A row filter comparing this column with 0 finds no rows, because zeros are never
                ' stored. The expression function IsNull(column, 0) is needed to count them as
                ' zero.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T3c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T3c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T4c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T4c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Sorting a DataView on this column puts the nulls, which include every zero
                ' written here, before all other values. A zero therefore sorts ahead of negative
                ' amounts such as -3.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T4c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T4c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T4c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T4c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T4c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T4c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T5c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T5c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The check looks at value, not at the current cell. Writing 0 over a cell that is
                ' already null still performs the assignment and raises the column events.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T5c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T5c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T5c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T5c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T5c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T5c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T6c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T6c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Scale is not part of the test. A rounded result of 0.000 becomes null, while
                ' 0.001 is stored because it is not equal to zero.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T6c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T6c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T6c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T6c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T6c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T6c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T7c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T7c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T7c1Column) = System.Convert.DBNull
                Else
                    ' Values near Decimal's limits pass through untouched. Any overflow would
                    ' already have been raised in the caller's arithmetic before this setter
                    ' receives value.
                    Me(Me.dtX802Dat.X802_T7c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T7c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T7c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T7c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T7c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T8c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T8c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Assigning 7.10D stores 7.10. The check only chooses between null and the value,
                ' and it never alters a non-zero amount.
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T8c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T8c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T8c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T8c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T8c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T8c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each amount property repeats this pattern in full, with no shared helper. Changing the
        ''' zero-to-null rule for one amount means editing that property alone.
        ''' </summary>
        Public Property X802_T9c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T9c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T9c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T9c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T9c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T9c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T9c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T9c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T10c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T10c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T10c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T10c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' On a fresh row from NewRow whose columns have no default value, reading X802_T10c1 and
        ''' X802_T10c2 gives 0 for both, because their cells start as null.
        ''' </summary>
        Public Property X802_T10c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T10c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T10c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T10c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T11c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T11c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T11c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T11c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter does not throw for a null cell. Bulk code can therefore read every amount
        ''' property of a row in turn without testing each column first.
        ''' </summary>
        Public Property X802_T11c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T11c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T11c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T11c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T12c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T12c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T12c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T12c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T12c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T12c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T12c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T12c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T13c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T13c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T13c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T13c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal with trailing zeros, such as 100.00D, keeps that scale in the boxed value
        ''' handed to the column. This code applies no normalisation of its own.
        ''' </summary>
        Public Property X802_T13c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T13c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T13c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T13c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T14c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T14c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T14c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T14c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Because a null reads as 0, a test such as X802_T14c2 &gt; 0 is False for unset cells as
        ''' well as for zero and negative amounts.
        ''' </summary>
        Public Property X802_T14c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T14c2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T14c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T14c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T15c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T15c1Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T15c1Column) = System.Convert.DBNull
                Else
                    ' Only this branch makes the column non-null through the setter. After a write
                    ' here, IsNull on the column is False, and it is the one sign, through this
                    ' class, that a non-zero amount was last written.
                    Me(Me.dtX802Dat.X802_T15c1Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
