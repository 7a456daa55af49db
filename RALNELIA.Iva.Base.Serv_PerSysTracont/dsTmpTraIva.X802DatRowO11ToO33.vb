' Exposes a set of one-character text columns of the X802Dat table as typed String properties on
' its row class, nested inside the partial dataset class derived from DataSetBase. Every property
' applies the same two-way mapping. Reading turns a null cell into an empty string, and writing
' turns an empty string or Nothing into DBNull and otherwise keeps only the first character. Each
' column object comes from the row's dtX802Dat member, and the values live only in the underlying
' DataRow, so no state is kept here and the properties can be called in any order.
Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802DatRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Typed accessor for the O11RevHR column. As with every property in this class, at most
        ''' one character is stored, and a null cell reads back as an empty string, so callers never
        ''' receive DBNull.
        ''' </summary>
        Public Property X802_O11RevHR() As String
            Get
                ' The Try is the null guard. The DataRow indexer returns DBNull.Value for a null
                ' cell, and the String cast below throws InvalidCastException on that value
                ' instead of yielding Nothing.
                Try
                    ' When the cell holds a string such as "S", that string comes back as is; only
                    ' a value that CType cannot turn into a String reaches the Catch.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevHRColumn), String)
                Catch e As InvalidCastException
                    ' An empty string stands for null, so a read cannot tell a null cell from a
                    ' stored empty string. Other exceptions, such as one raised by the indexer for
                    ' a deleted row, are not caught and still propagate.
                    Return ""
                End Try
            End Get
            Set(Value As String)
                ' VB string equality treats Nothing as equal to "", so both take this branch. A
                ' single space " " does not, and is stored as a space.
                If Value = "" Then
                    ' Storing DBNull makes the cell null. The getter reads it back as "", so
                    ' assigning "" and reading again returns "".
                    Me(Me.dtX802Dat.X802_O11RevHRColumn) = System.Convert.DBNull
                Else
                    ' Left keeps only the first character, so assigning "AB" stores "A" and a
                    ' later read returns "A". A one-character value is stored whole, and the CType
                    ' to String leaves the result unchanged.
                    Me(Me.dtX802Dat.X802_O11RevHRColumn) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same one-character, null-as-empty mapping, applied to the O12Opz1 column. Only this one
        ''' cell of the row is read or written.
        ''' </summary>
        Public Property X802_O12Opz1() As String
            Get
                Try
                    ' The column object, not a name string, selects the cell, so the lookup does
                    ' not depend on how the column is spelled in the table.
                    Return CType(Me(Me.dtX802Dat.X802_O12Opz1Column), String)
                Catch e As InvalidCastException
                    ' A null O12Opz1 cell gives "" here, matching what the setter writes for "".
                    Return ""
                End Try
            End Get
            Set(Value As String)
                ' Comparing with "" instead of checking Length also catches Nothing, which would
                ' otherwise reach Left.
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O12Opz1Column) = System.Convert.DBNull
                Else
                    ' Assigning through the indexer marks an Unchanged row as Modified, so even a
                    ' truncated value counts as a change when the dataset is saved or its changes
                    ' are read.
                    Me(Me.dtX802Dat.X802_O12Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O12Rev2, kept to the same shape as O12Opz1 so that both cells of the O12
        ''' pair behave the same on null and on long input.
        ''' </summary>
        Public Property X802_O12Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O12Rev2Column), String)
                Catch e As InvalidCastException
                    ' Returning "" instead of rethrowing lets callers bind or compare this
                    ' property without a separate null test.
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O12Rev2Column) = System.Convert.DBNull
                Else
                    ' For example, "XYZ" stores "X" in O12Rev2; the remaining characters are
                    ' dropped without any error.
                    Me(Me.dtX802Dat.X802_O12Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O13Opz1, the first of four O13 cells, each mapped independently by its own
        ''' property.
        ''' </summary>
        Public Property X802_O13Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O13Opz1Column), String)
                Catch e As InvalidCastException
                    ' Any cast failure, not only DBNull, ends here, so a non-string value that
                    ' cannot convert also reads as "".
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    ' A null here is what the other O13 properties also write for empty input, so
                    ' clearing all four means assigning "" to each.
                    Me(Me.dtX802Dat.X802_O13Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O13Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O13Opz2, with the same rules as the other O13 cells: "" or Nothing writes
        ''' null, and anything longer keeps its first character.
        ''' </summary>
        Public Property X802_O13Opz2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O13Opz2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O13Opz2Column) = System.Convert.DBNull
                Else
                    ' Left(Value, 1) on a one-character value such as "N" returns it whole, so
                    ' single-character input is stored exactly as given.
                    Me(Me.dtX802Dat.X802_O13Opz2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O13Rev3. A read of a null cell returns "", and a write of "" sets the cell
        ''' back to null.
        ''' </summary>
        Public Property X802_O13Rev3() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O13Rev3Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    ' Writing DBNull here instead of "" keeps an empty value stored as null, so a
                    ' database null and an empty input end up in the same state.
                    Me(Me.dtX802Dat.X802_O13Rev3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O13Rev3Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O13Opz4, the last cell of the O13 group.
        ''' </summary>
        Public Property X802_O13Opz4() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O13Opz4Column), String)
                Catch e As InvalidCastException
                    ' Returning "" on a cast failure keeps this getter from throwing on a null
                    ' cell, so calling code can read the row without checking the cell first.
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O13Opz4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O13Opz4Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O14Opz1, first cell of the O14 pair, with the same one-character mapping.
        ''' </summary>
        Public Property X802_O14Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O14Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    ' Each setter changes only its own column, so clearing O14Opz1 leaves O14Rev2
                    ' untouched.
                    Me(Me.dtX802Dat.X802_O14Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O14Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O14Rev2, the second O14 cell.
        ''' </summary>
        Public Property X802_O14Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O14Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O14Rev2Column) = System.Convert.DBNull
                Else
                    ' Input "12" stores "1". A numeric string is still stored as text, because the
                    ' value goes in as a String.
                    Me(Me.dtX802Dat.X802_O14Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O15Opz1. As everywhere in this class, a read never returns Nothing.
        ''' </summary>
        Public Property X802_O15Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O15Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O15Opz1Column) = System.Convert.DBNull
                Else
                    ' A leading space counts as the first character, so " Y" stores " " and the Y
                    ' is lost.
                    Me(Me.dtX802Dat.X802_O15Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O15Rev2, paired with O15Opz1.
        ''' </summary>
        Public Property X802_O15Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O15Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O15Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O15Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O20Opz1, first of the O20 pair. The property list jumps from O15 to O20,
        ''' and each cell is still reached only through its own column object.
        ''' </summary>
        Public Property X802_O20Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O20Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    ' Null written on empty input, so a later read of O20Opz1 returns "".
                    Me(Me.dtX802Dat.X802_O20Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O20Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O20Rev2, with the same rules as O20Opz1.
        ''' </summary>
        Public Property X802_O20Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O20Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O20Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O20Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O21Opz1. A null cell reads as "" and a long input is cut to one character.
        ''' </summary>
        Public Property X802_O21Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O21Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O21Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O21Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O21Rev2, the second O21 cell.
        ''' </summary>
        Public Property X802_O21Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O21Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O21Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O21Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O22Opz1, first of the O22 pair.
        ''' </summary>
        Public Property X802_O22Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O22Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O22Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O22Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O22Rev2. The getter swallows only InvalidCastException, so a missing or
        ''' deleted row still fails loudly.
        ''' </summary>
        Public Property X802_O22Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O22Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O22Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O22Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O23Opz1, first of the O23 pair.
        ''' </summary>
        Public Property X802_O23Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O23Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O23Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O23Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O23Rev2, the second O23 cell.
        ''' </summary>
        Public Property X802_O23Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O23Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O23Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O23Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O24Opz1, first of the O24 pair.
        ''' </summary>
        Public Property X802_O24Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O24Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O24Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O24Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O24Rev2. Empty input and Nothing both clear the cell.
        ''' </summary>
        Public Property X802_O24Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O24Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O24Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O24Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O25Opz1, first of the O25 pair.
        ''' </summary>
        Public Property X802_O25Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O25Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O25Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O25Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O25Rev2, paired with O25Opz1.
        ''' </summary>
        Public Property X802_O25Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O25Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O25Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O25Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O26Opz1, which has no Rev2 partner in this class.
        ''' </summary>
        Public Property X802_O26Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O26Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O26Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O26Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O30Opz1, the first of the O30 to O33 pairs that close the class.
        ''' </summary>
        Public Property X802_O30Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O30Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O30Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O30Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O30Rev2, the second O30 cell.
        ''' </summary>
        Public Property X802_O30Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O30Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O30Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O30Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O31Opz1, first of the O31 pair.
        ''' </summary>
        Public Property X802_O31Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O31Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O31Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O31Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O31Rev2, paired with O31Opz1.
        ''' </summary>
        Public Property X802_O31Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O31Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O31Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O31Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O32Opz1, first of the O32 pair.
        ''' </summary>
        Public Property X802_O32Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O32Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O32Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O32Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O32Rev2, the second O32 cell.
        ''' </summary>
        Public Property X802_O32Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O32Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O32Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O32Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O33Opz1, first of the final pair.
        ''' </summary>
        Public Property X802_O33Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O33Opz1Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O33Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O33Opz1Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Accessor for O33Rev2, the last property of the row class, with the same null-as-empty
        ''' and first-character rules.
        ''' </summary>
        Public Property X802_O33Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O33Rev2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(Value As String)
                If Value = "" Then
                    Me(Me.dtX802Dat.X802_O33Rev2Column) = System.Convert.DBNull
                Else
                    ' For example, "Sì" stores "S" in O33Rev2, so a read returns "S".
                    Me(Me.dtX802Dat.X802_O33Rev2Column) = CType(Left(Value, 1), String)
                End If
            End Set
        End Property
    End Class

End Class
