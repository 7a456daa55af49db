' Adds to the X802DatRow row class of the dsTmpTraIva dataset a set of typed properties, each of
' which reads and writes one column of the row through a column object reached via dtX802Dat.
' Every getter converts the stored object with CDec or CBool and turns an InvalidCastException,
' which DBNull raises among other values, into the type's default value. Every setter does the
' reverse: it writes DBNull when the incoming value equals that default and writes the value
' itself otherwise. So to callers, zero (or False) and a missing value look the same. No property
' depends on another, so they can be read and written in any order.
Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class X802DatRow
        Inherits DataRow

        ''' <summary>
        ''' Values pass through unchanged except for exact zero. Setting 12.5 stores 12.5 and reads
        ''' back as 12.5. Setting 0 stores DBNull, and the getter's catch turns that back into 0. So
        ''' the pair round-trips every Decimal, even though the column never holds a literal zero
        ''' written here.
        ''' </summary>
        Public Property X802_G1_3Cos As Decimal
            Get
                ' The Try wraps only the conversion. An OverflowException from CDec, or an
                ' exception from the row indexer itself, is not an InvalidCastException and
                ' reaches the caller.
                Try
                    ' The indexer returns Object, so CDec does the unboxing or conversion. A
                    ' stored numeric value of another type is converted, and DBNull or a
                    ' non-numeric value raises InvalidCastException.
                    Return CDec(Me(Me.dtX802Dat.X802_G1_3CosColumn))
                Catch e As InvalidCastException
                    ' Nothing for a Decimal is 0D, so a DBNull column reads as zero. A caller that
                    ' must tell null from a real zero has to check the raw column with the row's
                    ' IsNull instead of this property.
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                ' For a value type, comparing with Nothing compares with its default, so this is
                ' true exactly when value is 0D. Decimal equality ignores scale and sign, so 0.00
                ' and -0 also take this branch and are stored as DBNull.
                If value = Nothing Then
                    ' Convert.DBNull is the DBNull value the DataRow uses to mark a column as
                    ' null. Whether the column accepts it depends on that column's AllowDBNull
                    ' setting, which this class does not set.
                    Me(Me.dtX802Dat.X802_G1_3CosColumn) = System.Convert.DBNull
                Else
                    ' Assigning through the DataRow indexer uses the row's normal edit path.
                    ' Column change events fire, and an attached row that was Unchanged becomes
                    ' Modified, even when the new value equals the old one.
                    Me(Me.dtX802Dat.X802_G1_3CosColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same read and write rules as the properties above. Only the column taken from dtX802Dat
        ''' differs, so copying this block for a new column needs both the getter and the setter
        ''' pointed at the same column object.
        ''' </summary>
        Public Property X802_G1_4DiCui As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G1_4DiCuiColumn))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                ' A value loaded from the database as 0, read through the getter and written
                ' straight back, is stored as DBNull. A read-modify-write pass therefore changes
                ' stored zeros into nulls for this column.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_4DiCuiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_4DiCuiColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Very small non-zero amounts are kept. For example, 0.0000000000000000000000000001 is not
        ''' equal to 0D, so it is written as is rather than as DBNull.
        ''' </summary>
        Public Property X802_G1_4DiCuiArt1 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G1_4DiCuiArt1Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_4DiCuiArt1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_4DiCuiArt1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Negative values follow the else branch like positive ones. Setting -7.25 stores -7.25,
        ''' because only an exact zero is turned into DBNull.
        ''' </summary>
        Public Property X802_G1_6 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G1_6Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_6Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_6Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter never raises for a null column, so reading this property on a freshly added
        ''' row whose column is still DBNull returns 0.
        ''' </summary>
        Public Property X802_G1_12 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G1_12Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G1_12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G1_12Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The one Boolean property in the class. It applies the same null-equals-default rule,
        ''' with False in the role that zero plays for the Decimal properties.
        ''' </summary>
        Public Property X802_TipoReg As Boolean
            Get
                Try
                    ' CBool accepts numeric and string representations as well as Boolean. A
                    ' stored 1 reads as True and a stored 0 as False, while DBNull raises
                    ' InvalidCastException.
                    Return CBool(Me(Me.dtX802Dat.X802_TipoRegColumn))
                Catch e As InvalidCastException
                    ' Nothing for a Boolean is False, so a DBNull column reads as False and is
                    ' indistinguishable from a stored False.
                    Return Nothing
                End Try
            End Get
            Set(value As Boolean)
                ' True only when value is False, so writing False always clears the column to
                ' DBNull. Only True is ever stored as a literal Boolean.
                If value = Nothing Then
                    ' After this write, the getter still returns False through its catch, so
                    ' callers of the property see the value they set.
                    Me(Me.dtX802Dat.X802_TipoRegColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_TipoRegColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as the other Decimal properties. A value set to 0 and then checked with
        ''' IsNull on this column reports null, not zero.
        ''' </summary>
        Public Property X802_G2_1 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_1Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the first of three sibling properties (Ali4, Ali10, Ali22) that differ only in
        ''' the column they address. Each one keeps its own null state, so clearing one to zero
        ''' leaves the others untouched.
        ''' </summary>
        Public Property X802_G2_2Ali4 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_2Ali4Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_2Ali4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_2Ali4Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Writing 0 here stores DBNull only in the Ali10 column of this row. Other rows and other
        ''' columns are not affected.
        ''' </summary>
        Public Property X802_G2_2Ali10 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_2Ali10Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_2Ali10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_2Ali10Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_2Ali22 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_2Ali22Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_2Ali22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_2Ali22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The getter's Try/Catch costs an exception for every read of a null column. Code that
        ''' reads many rows where this column is usually empty pays that cost on each read.
        ''' </summary>
        Public Property X802_G2_3 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_3Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_3Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_5 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_5Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_5Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The _DiCui column follows the same zero-to-DBNull mapping as its base X802_G2_5 column.
        ''' Nothing here keeps the two in step, so each must be set separately.
        ''' </summary>
        Public Property X802_G2_5_DiCui As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_5_DiCuiColumn))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_5_DiCuiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_5_DiCuiColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Setting 3.10 stores the Decimal with its scale. Whether that scale survives depends on
        ''' the DataType of the column, which is not set in this class.
        ''' </summary>
        Public Property X802_G2_5_DiCuiArt1 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_5_DiCuiArt1Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_5_DiCuiArt1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_5_DiCuiArt1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for the Ali4 column of the G2_10 group. A value of 0.000 is equal to 0D and
        ''' so is stored as DBNull.
        ''' </summary>
        Public Property X802_G2_10Ali4 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_10Ali4Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_10Ali4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_10Ali4Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_10Ali10 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_10Ali10Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_10Ali10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_10Ali10Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_10Ali22 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_10Ali22Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_10Ali22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_10Ali22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reads never modify the row. Only the setter changes row state, so inspecting this
        ''' property does not mark the row as Modified.
        ''' </summary>
        Public Property X802_G2_11 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_11Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_11Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_11Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_12 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_12Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_12Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same conversions as X802_G2_12. A caller that copies values between the two by
        ''' assignment carries zeros across as DBNull on the target column.
        ''' </summary>
        Public Property X802_G2_12_DiCui As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_12_DiCuiColumn))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_12_DiCuiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_12_DiCuiColumn) = value
                End If
            End Set
        End Property

        Public Property X802_G2_12_DiCuiArt1 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_12_DiCuiArt1Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_12_DiCuiArt1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_12_DiCuiArt1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' If the column holds a value CDec cannot convert, such as non-numeric text, the getter
        ''' also returns 0. A bad value and a null both look like zero here.
        ''' </summary>
        Public Property X802_G2_13 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_13Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_13Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_13Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This is the first of the G2_16 trio. Like the G2_2 and G2_10 trios, each member has its
        ''' own getter and setter with identical logic.
        ''' </summary>
        Public Property X802_G2_16Ali4 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_16Ali4Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_16Ali4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_16Ali4Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_16Ali10 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_16Ali10Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_16Ali10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_16Ali10Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_16Ali22 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_16Ali22Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_16Ali22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_16Ali22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern. Assigning Nothing from calling code passes 0D into the setter, so the
        ''' column ends up as DBNull.
        ''' </summary>
        Public Property X802_G2_17 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_17Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_17Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_17Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The G2_20 trio repeats the per-column rules of the earlier trios. Setting 0 in any of
        ''' them clears that column to DBNull.
        ''' </summary>
        Public Property X802_G2_20Ali4 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_20Ali4Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_20Ali4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_20Ali4Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_20Ali10 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_20Ali10Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_20Ali10Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_20Ali10Column) = value
                End If
            End Set
        End Property

        Public Property X802_G2_20Ali22 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_20Ali22Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_20Ali22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_20Ali22Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same read and write rules. Reading an unset column yields 0, and setting 0 yields
        ''' DBNull.
        ''' </summary>
        Public Property X802_G2_21 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_G2_21Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_G2_21Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_G2_21Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' The X1c1 through X1c3 and X2c1 properties use the same Decimal mapping as the G1 and G2
        ''' properties. The getter and setter of each one use the same column from dtX802Dat.
        ''' </summary>
        Public Property X802_X1c1 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_X1c1Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_X1c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X1c1Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Setting 100 then 0 leaves the column as DBNull, not 0. A later IsNull check therefore
        ''' reports true even though a numeric value was assigned last.
        ''' </summary>
        Public Property X802_X1c2 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_X1c2Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_X1c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X1c2Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern. Exceptions other than InvalidCastException raised by the indexer, for
        ''' example for a column not in this row's table, propagate to the caller.
        ''' </summary>
        Public Property X802_X1c3 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_X1c3Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_X1c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X1c3Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like every property in this class, this one keeps no state of its own. Each read and
        ''' write goes straight to the row's column, so values always reflect the current row
        ''' contents.
        ''' </summary>
        Public Property X802_X2c1 As Decimal
            Get
                Try
                    Return CDec(Me(Me.dtX802Dat.X802_X2c1Column))
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(value As Decimal)
                ' Reached only for an exact zero. An already-null column stays DBNull, but the
                ' assignment still goes through the row's edit path.
                If value = Nothing Then
                    Me(Me.dtX802Dat.X802_X2c1Column) = System.Convert.DBNull
                Else
                    ' Non-zero values are boxed and stored directly. The DataRow converts or
                    ' rejects them according to the column's DataType.
                    Me(Me.dtX802Dat.X802_X2c1Column) = value
                End If
            End Set
        End Property

    End Class

End Class
