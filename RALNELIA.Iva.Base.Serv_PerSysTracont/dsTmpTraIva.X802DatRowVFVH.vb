' Typed accessors for one row of a DataSet table, exposing each numeric column as a Decimal
' property. Every property maps values both ways: a cell holding DBNull (or anything that cannot
' convert) reads as 0, and writing 0 stores DBNull instead of a number. Through these properties
' zero and null are therefore one state, but the underlying DataRow still keeps them apart for any
' code that reads the cells directly, filters the table or serializes it. Every column lookup goes
' through dtX802Dat, so each access depends on that reference naming the table the row belongs to.
Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the X802_Gen_Crediti column. Every other property below repeats this
        ''' pattern unchanged and differs only in the column object it uses.
        ''' </summary>
        Public Property X802_Gen_Crediti() As Decimal
            Get
                ' Only InvalidCastException is trapped. Any other failure still reaches the
                ' caller, such as DeletedRowInaccessibleException when the row has been deleted,
                ' or ArgumentException when the column does not belong to this row's table.
                Try 
                    ' The indexer returns Object. A boxed Decimal unboxes directly, but
                    ' DBNull.Value cannot be converted to Decimal and throws, which sends null
                    ' cells to the fallback below.
                    Return CType(Me(Me.dtX802Dat.X802_Gen_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Null or unconvertible contents read as zero, so callers never see DBNull and
                    ' cannot tell an empty cell from one that held 0.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Decimal equality ignores scale, so 0, 0.00 and 0.0000 all take this branch,
                ' while -0.01 does not and is stored as written.
                If (value = CType(0,Decimal)) Then
                    ' Zero is kept as DBNull rather than as a number. A later IsNull check on this
                    ' column returns True, and reading the value back goes through the cast
                    ' failure above, which returns 0 again.
                    Me(Me.dtX802Dat.X802_Gen_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    ' Non-zero values keep their scale. Assigning 150.50 stores 150.50, and the
                    ' getter returns that same Decimal.
                    Me(Me.dtX802Dat.X802_Gen_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Worked round trip: set 75.3, the cell holds 75.3, and the getter returns 75.3. Set 0,
        ''' the cell holds DBNull, CType throws, and the getter returns 0.
        ''' </summary>
        Public Property X802_Feb_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Feb_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Feb_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Feb_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A newly added row that never had this property assigned holds the column's DefaultValue.
        ''' For a DataColumn that is DBNull unless configured otherwise, so the getter reports 0
        ''' before any write.
        ''' </summary>
        Public Property X802_Mar_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Mar_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Mar_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Mar_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Zero is stored as null, so a DataTable.Select filter such as X802_I_Crediti = 0 does not
        ''' match rows set to 0 through this setter. A filter using X802_I_Crediti IS NULL does
        ''' match them.
        ''' </summary>
        Public Property X802_I_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_I_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_I_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_I_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Adding up these getters in code never fails on empty cells, because each one returns 0.
        ''' The total equals the sum of the non-null cells in the table.
        ''' </summary>
        Public Property X802_Apr_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Apr_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Apr_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Apr_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With Option Strict Off, a caller may assign a Double to this property, and the
        ''' conversion to Decimal happens implicitly at the call site. A value such as 1E+30 exceeds
        ''' the Decimal range and raises OverflowException there, before the setter runs.
        ''' </summary>
        Public Property X802_Mag_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Mag_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Mag_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Mag_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A write through this setter moves an Unchanged row to Modified even when the new value
        ''' is 0, because the cell then receives DBNull through the indexer.
        ''' </summary>
        Public Property X802_Giu_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Giu_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Giu_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Giu_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' ColumnChanging and ColumnChanged handlers on the table receive DBNull.Value as the
        ''' proposed value for a zero assignment, not 0. Validation attached there sees null
        ''' wherever callers meant zero.
        ''' </summary>
        Public Property X802_II_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_II_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_II_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_II_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' DataSet.WriteXml omits columns that hold DBNull from a row's element. A zero assigned
        ''' here is absent from the XML, comes back as null on reload, and only then reads as 0
        ''' through the getter.
        ''' </summary>
        Public Property X802_Lug_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Lug_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Lug_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Lug_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Copying rows with ItemArray or ImportRow carries the DBNull across unchanged. The zero
        ''' appears only when the copy is read through one of these getters.
        ''' </summary>
        Public Property X802_Ago_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ago_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Ago_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ago_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Negative amounts pass through untouched. Setting -42.10 stores -42.10, because only an
        ''' exact match with zero is redirected to DBNull.
        ''' </summary>
        Public Property X802_Set_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Set_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Set_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Set_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_III_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_III_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_III_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_III_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads the row's default version through the one-argument indexer. After a
        ''' zero is assigned, an earlier non-zero value can be reached only by indexing with
        ''' DataRowVersion.Original, and only until AcceptChanges runs.
        ''' </summary>
        Public Property X802_Ott_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ott_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Ott_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ott_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning one row's getter result to another row's setter preserves the combined
        ''' null/zero state. A null source yields a null target, and a non-zero source yields the
        ''' same value.
        ''' </summary>
        Public Property X802_Nov_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Nov_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Nov_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Nov_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Dic_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Dic_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Dic_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Dic_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IV_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_IV_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_IV_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_IV_CreditiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The _Debiti properties from here on repeat the _Crediti pattern column for column. A
        ''' change to the null-for-zero rule must be made in each of them to keep the two groups
        ''' consistent.
        ''' </summary>
        Public Property X802_Gen_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Gen_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Gen_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Gen_DebitiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting X802_Feb_Debiti to 12 and X802_Feb_Crediti to 0 leaves one cell holding
        ''' 12 and the other holding DBNull. Both still read without checks, returning 12 and 0.
        ''' </summary>
        Public Property X802_Feb_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Feb_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Feb_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Feb_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Mar_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Mar_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Mar_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Mar_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_I_Debiti() As Decimal
            Get
                Try 
                    ' A cell holding a non-numeric string would also fail this conversion with
                    ' InvalidCastException and read as 0, just like a null cell.
                    Return CType(Me(Me.dtX802Dat.X802_I_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    ' Clearing a value to null is done only by assigning 0. No separate method in
                    ' this class sets a cell to DBNull.
                    Me(Me.dtX802Dat.X802_I_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_I_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Apr_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Apr_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Apr_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Apr_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Mag_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Mag_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Mag_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Mag_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Giu_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Giu_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Giu_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Giu_DebitiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this property on a row that was removed with Delete but not yet accepted throws,
        ''' because the current version no longer exists. That exception is not an
        ''' InvalidCastException, so the Try block lets it through.
        ''' </summary>
        Public Property X802_II_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_II_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_II_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_II_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Lug_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Lug_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Lug_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Lug_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ago_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ago_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Ago_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ago_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Set_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Set_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Set_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Set_DebitiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Equality with zero is tested before any write, so assigning 0 to a cell that already
        ''' holds DBNull writes DBNull again rather than skipping the assignment.
        ''' </summary>
        Public Property X802_III_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_III_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_III_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_III_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ott_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ott_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Ott_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ott_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Nov_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Nov_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Nov_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Nov_DebitiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Values read from this property can be used directly in arithmetic: a null cell
        ''' contributes 0 to any total without extra checks at the call site.
        ''' </summary>
        Public Property X802_Dic_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Dic_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Dic_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Dic_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_IV_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_IV_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_IV_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_IV_DebitiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X802_Filler01 is handled exactly like the paired columns above: 0 in, DBNull stored, 0
        ''' out.
        ''' </summary>
        Public Property X802_Filler01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Filler01Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler01Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X802_AccDov is the last accessor and uses the identical mapping. Like every property
        ''' here, it cannot store an explicit 0, so code reading the cell directly must treat DBNull
        ''' as zero to agree with the getter.
        ''' </summary>
        Public Property X802_AccDov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AccDovColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_AccDovColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AccDovColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
