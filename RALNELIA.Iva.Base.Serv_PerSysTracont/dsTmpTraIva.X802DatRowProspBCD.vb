' Exposes decimal columns of an X802Dat row as typed properties that treat an empty cell and zero
' as the same value. Each getter reads its cell through the row indexer. If the stored content
' cannot be cast to Decimal, as with DBNull, the getter returns 0 instead of failing. Each setter
' writes DBNull for a zero and the value itself otherwise. Together the two halves make zero
' round-trip: assigning 0 clears the cell, and reading a cleared cell yields 0. The properties
' share no state beyond the row and its table's column objects, so they can be called in any
' order.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits DataSetBase
    
    Partial Public Class X802DatRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Wraps the X802_X2c2 column. The getter falls back to 0 and the setter maps 0 to DBNull,
        ''' so a cleared cell and a zero look identical to callers.
        ''' </summary>
        Public Property X802_X2c2() As Decimal
            Get
                Try 
                    ' The indexer returns Object, and a DBNull there makes CType raise
                    ' InvalidCastException. That is the only exception caught; any other exception
                    ' from the indexer or the conversion reaches the caller.
                    Return CType(Me(Me.dtX802Dat.X802_X2c2Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0.00D also takes this branch. For example,
                ' assigning 0.00 stores DBNull, and a later read returns plain 0.
                If (value = 0D) Then
                    ' The column must accept nulls for this write to succeed. Like any write
                    ' through the indexer, it raises the table's column-change events.
                    Me(Me.dtX802Dat.X802_X2c2Column) = System.Convert.DBNull
                Else
                    ' Negative and fractional values are stored unchanged. For example, -3.75 is
                    ' written as -3.75 and read back as -3.75.
                    Me(Me.dtX802Dat.X802_X2c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-null contract as X802_X2c2, bound to the X802_X2c3 column.
        ''' </summary>
        Public Property X802_X2c3() As Decimal
            Get
                Try 
                    ' When the cell holds a real decimal such as 140.20, the cast returns it with
                    ' its scale intact, so it reads back as 140.20 rather than 140.2.
                    Return CType(Me(Me.dtX802Dat.X802_X2c3Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Through this setter a caller can never leave an explicit stored zero. The cell
                ' becomes DBNull instead.
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_X2c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X2c3Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same pattern for X802_X3c1. Code that tests this column for DBNull directly,
        ''' rather than through the property, sees DBNull after a zero was assigned.
        ''' </summary>
        Public Property X802_X3c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X3c1Column),Decimal)
                Catch e As InvalidCastException
                    ' Because 0 is returned here, a null cell and a zero give identical results.
                    ' This getter cannot tell whether a value was ever entered.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_X3c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X3c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_X3c2. Each get reads the cell afresh with no caching, so changes made
        ''' elsewhere through the indexer are seen at once.
        ''' </summary>
        Public Property X802_X3c2() As Decimal
            Get
                Try 
                    ' CType on an Object goes through the Visual Basic runtime conversion. A
                    ' stored numeric of another type is therefore converted to Decimal rather than
                    ' rejected, and only content that cannot be converted, such as DBNull, reaches
                    ' the catch.
                    Return CType(Me(Me.dtX802Dat.X802_X3c2Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Worked case: 0.01 is not equal to 0D, so even a tiny amount is stored. Only an
                ' exact zero, whatever its scale, is nulled.
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_X3c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X3c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_X3c3. The getter never returns Nothing, because Decimal is a value
        ''' type and the null case becomes 0.
        ''' </summary>
        Public Property X802_X3c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X3c3Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_X3c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X3c3Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_X4c1. Assigning back a value just read leaves the cell as it was,
        ''' since a 0 read from a null cell writes DBNull again.
        ''' </summary>
        Public Property X802_X4c1() As Decimal
            Get
                Try 
                    ' The lookup passes the table's column object rather than a name string, so no
                    ' column-name search happens on each access.
                    Return CType(Me(Me.dtX802Dat.X802_X4c1Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Copying between rows through these properties preserves nulls: a null source
                ' reads as 0, and that 0 writes DBNull into the target.
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_X4c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4c1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_X4c2. Inside a BeginEdit/EndEdit block the indexer reads the proposed
        ''' value, so a zero assigned there reads back as 0 before EndEdit.
        ''' </summary>
        Public Property X802_X4c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4c2Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' There is no range check. Any Decimal, including negatives and Decimal.MaxValue,
                ' goes to the column, and any limits are left to the column's own constraints.
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_X4c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4c2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_X4c3. RejectChanges on the row restores the earlier cell content, so a
        ''' rejected zero assignment brings back the previous value rather than 0.
        ''' </summary>
        Public Property X802_X4c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4c3Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    ' Table filters and expressions see the stored DBNull, not 0. A Select with
                    ' "X802_X4c3 = 0" therefore does not match cells cleared through this setter.
                    Me(Me.dtX802Dat.X802_X4c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4c3Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Opens the G2D group, which keeps the same zero-as-null rule. Sums built from these
        ''' getters need no null checks: with G2D_1 empty and G2D_2 at 50, the total is 50.
        ''' </summary>
        Public Property X802_G2D_1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_1Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    ' DataTable aggregates skip nulls. For example, if three rows are set to 0, 5
                    ' and 7, Compute of Sum gives 12 but Count gives 2, because the zero row holds
                    ' DBNull.
                    Me(Me.dtX802Dat.X802_G2D_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_2. Reading has no side effects; only the setter changes the row.
        ''' </summary>
        Public Property X802_G2D_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_2Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_2_DiCui. It is independent of X802_G2D_2: setting one never
        ''' touches the other's cell.
        ''' </summary>
        Public Property X802_G2D_2_DiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_2_DiCuiColumn),Decimal)
                Catch e As InvalidCastException
                    ' A cell that can never be converted keeps returning 0 on every read, with the
                    ' failure swallowed here each time.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_2_DiCuiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_2_DiCuiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_2_DiCuiArt1, with the same fallback to 0 and the same mapping of 0
        ''' to DBNull.
        ''' </summary>
        Public Property X802_G2D_2_DiCuiArt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_2_DiCuiArt1Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_2_DiCuiArt1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_2_DiCuiArt1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_4_4. Writing DataSet XML leaves out null columns, so a zero set
        ''' here is absent from the output rather than written as 0.
        ''' </summary>
        Public Property X802_G2D_4_4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_4_4Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_4_4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_4_4Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_4_10. Assigning 0 to a cell that is already null rewrites DBNull,
        ''' and the column-change events still fire.
        ''' </summary>
        Public Property X802_G2D_4_10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_4_10Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_4_10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_4_10Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_4_22. Any value other than zero, for example 12.5, is stored as is
        ''' and read back as 12.5.
        ''' </summary>
        Public Property X802_G2D_4_22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_4_22Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_4_22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_4_22Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_G2D_5, the last of the G2D group. It shares the null-as-zero reading
        ''' of the properties before it.
        ''' </summary>
        Public Property X802_G2D_5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_G2D_5Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_G2D_5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2D_5Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Starts the F group, which applies the same conversion rules to its own columns.
        ''' </summary>
        Public Property X802_F_1() As Decimal
            Get
                Try 
                    ' If the stored value lies outside the Decimal range, the resulting
                    ' OverflowException is not caught here and reaches the caller.
                    Return CType(Me(Me.dtX802Dat.X802_F_1Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_1Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_2. The getter and setter are symmetric for every value except zero,
        ''' which is stored as DBNull but read as 0.
        ''' </summary>
        Public Property X802_F_2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_2Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_2Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_3, following the same pattern as X802_F_1 and X802_F_2.
        ''' </summary>
        Public Property X802_F_3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_3Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_3Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_5_VarDetr. A negative amount such as -20 is kept as -20; only zero
        ''' is cleared.
        ''' </summary>
        Public Property X802_F_5_VarDetr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_5_VarDetrColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_5_VarDetrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_5_VarDetrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' First of the F_4 accessors, lettered A to E with suffixes c2 to c4 and E stopping at c3.
        ''' Each follows the same contract on its own column.
        ''' </summary>
        Public Property X802_F_4Ac2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ac2_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Ac2_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ac2_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Ac3_Imm. Totals across the Ac2 to Ac4 cells read empty cells as 0.
        ''' For example, 100, empty and 25 give 125.
        ''' </summary>
        Public Property X802_F_4Ac3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ac3_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Ac3_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ac3_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Ac4_Imm, the last of the A set.
        ''' </summary>
        Public Property X802_F_4Ac4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ac4_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Ac4_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ac4_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Bc2_Imm. It starts the B set, mirroring the A set on separate
        ''' columns.
        ''' </summary>
        Public Property X802_F_4Bc2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Bc2_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Bc2_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Bc2_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Bc3_Imm, with the same zero-to-DBNull write rule.
        ''' </summary>
        Public Property X802_F_4Bc3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Bc3_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Bc3_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Bc3_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Bc4_Imm. A null cell here reads as 0 just like a stored zero.
        ''' </summary>
        Public Property X802_F_4Bc4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Bc4_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Bc4_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Bc4_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Cc2_Imm. It starts the C set, with the same behaviour as the A and
        ''' B sets.
        ''' </summary>
        Public Property X802_F_4Cc2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Cc2_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Cc2_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Cc2_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Cc3_Imm. Assigning 0.000 clears the cell exactly as 0 does.
        ''' </summary>
        Public Property X802_F_4Cc3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Cc3_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Cc3_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Cc3_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Cc4_Imm, the last of the C set.
        ''' </summary>
        Public Property X802_F_4Cc4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Cc4_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Cc4_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Cc4_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Dc2_Imm. It starts the D set, again one column per property.
        ''' </summary>
        Public Property X802_F_4Dc2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Dc2_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Dc2_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Dc2_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Dc3_Imm. A value read from the Cc3 cell and assigned here carries a
        ''' null across as a null.
        ''' </summary>
        Public Property X802_F_4Dc3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Dc3_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Dc3_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Dc3_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Dc4_Imm, with the same fallback and null mapping.
        ''' </summary>
        Public Property X802_F_4Dc4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Dc4_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Dc4_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Dc4_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Ec2_Imm. The E set has only the c2 and c3 accessors.
        ''' </summary>
        Public Property X802_F_4Ec2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ec2_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Ec2_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ec2_ImmColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Accessor for X802_F_4Ec3_Imm, the last property in the row. Like every other property,
        ''' it stores zero as DBNull and reads DBNull as 0.
        ''' </summary>
        Public Property X802_F_4Ec3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ec3_ImmColumn),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0D) Then
                    Me(Me.dtX802Dat.X802_F_4Ec3_ImmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ec3_ImmColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
