Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X801AnagraRow
        Inherits DataRow

        Public Property X801_Filler05 As String
            Get
                Try
                    ' Casting DBNull to String raises InvalidCastException, and catching it is
                    ' what turns a null field into "". Only that exception is caught. Any other
                    ' error from the row indexer still propagates, such as reading a row that has
                    ' been deleted.
                    Return CType(Me(Me.dtX801Anagra.X801_Filler05Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, comparing Nothing with "" gives True, so both Nothing and an
                ' empty string are stored as database null. A string of blanks is not empty, so it
                ' is stored as given and cut to the width.
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler05Column) = System.Convert.DBNull
                Else
                    ' Left keeps at most the first 4 characters and never pads. A 2-character
                    ' value stays 2 characters long, so any fixed-width padding must happen
                    ' wherever the record is laid out.
                    Me(Me.dtX801Anagra.X801_Filler05Column) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X801_Filler06 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler06Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler06Column) = System.Convert.DBNull
                Else
                    ' Width 10: a 12-character value keeps its first 10 characters and drops the
                    ' last 2.
                    Me(Me.dtX801Anagra.X801_Filler06Column) = Left(Value, 10)
                End If
            End Set
        End Property

        Public Property X801_VarResI As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarResIColumn), Boolean)
                Catch e As InvalidCastException
                    ' Nothing converted to Boolean is False, so a null flag reads as False.
                    Return Nothing
                End Try
            End Get
            Set
                ' False is never written as a value, because it clears the column to null. A False
                ' loaded from the data source still reads back as False, so readers cannot see a
                ' difference between the two.
                If Value = False Then
                    Me(Me.dtX801Anagra.X801_VarResIColumn) = System.Convert.DBNull
                Else
                    ' Value can only be True on this branch, so this setter never stores False in
                    ' the column.
                    Me(Me.dtX801Anagra.X801_VarResIColumn) = Value
                End If
            End Set
        End Property

        Public Property X801_CodFisInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodFisIncColumn) = System.Convert.DBNull
                Else
                    ' A longer value is cut silently, with no error raised. A 20-character input
                    ' keeps its first 16 characters, so the caller must check the length if it
                    ' matters.
                    Me(Me.dtX801Anagra.X801_CodFisIncColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X801_CognomeInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeIncColumn) = System.Convert.DBNull
                Else
                    ' Width 38: a 45-character value keeps its first 38 characters.
                    Me(Me.dtX801Anagra.X801_CognomeIncColumn) = Left(Value, 38)
                End If
            End Set
        End Property

        Public Property X801_NomeInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeIncColumn) = System.Convert.DBNull
                Else
                    ' Width 20: a 25-character value keeps its first 20 characters.
                    Me(Me.dtX801Anagra.X801_NomeIncColumn) = Left(Value, 20)
                End If
            End Set
        End Property

        Public Property X801_SessoInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoIncColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, so a longer input is reduced to its first
                    ' letter.
                    Me(Me.dtX801Anagra.X801_SessoIncColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X801_DatNasInc As Date
            Get
                Try
                    ' A null date fails the cast and reads back as Date.MinValue, not as a missing
                    ' date. Callers must test for that value themselves.
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasIncColumn), Date)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Value = Nothing holds only for Date.MinValue, so that date alone is stored as
                ' null. Any other Date is stored unchanged, including its time of day.
                If Value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatNasIncColumn) = System.Convert.DBNull
                Else
                    ' The whole Date value is stored, including any time of day. Nothing here
                    ' removes the time part.
                    Me(Me.dtX801Anagra.X801_DatNasIncColumn) = Value
                End If
            End Set
        End Property

        Public Property X801_CodComNasInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasIncColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasIncColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X801_ComNasInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasIncColumn) = System.Convert.DBNull
                Else
                    ' Width 28, the same as X801_ComResInc and the matching columns for the second
                    ' person.
                    Me(Me.dtX801Anagra.X801_ComNasIncColumn) = Left(Value, 28)
                End If
            End Set
        End Property

        Public Property X801_ProNasInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasIncColumn) = System.Convert.DBNull
                Else
                    ' Width 2: only the first two characters of a longer value are kept.
                    Me(Me.dtX801Anagra.X801_ProNasIncColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X801_TipoSoggInc As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggIncColumn), Decimal)
                Catch e As InvalidCastException
                    ' A null reads back as 0, the same as a stored zero.
                    Return Nothing
                End Try
            End Get
            Set
                ' For a Decimal, Value = Nothing means Value = 0. Zero is therefore stored as
                ' null, and a numeric 0 never reaches the column.
                If Value = Nothing Then
                    Me(Me.dtX801Anagra.X801_TipoSoggIncColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggIncColumn) = Value
                End If
            End Set
        End Property

        Public Property X801_CodComResInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResIncColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComResIncColumn) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X801_ComResInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComResIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComResIncColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComResIncColumn) = Left(Value, 28)
                End If
            End Set
        End Property

        Public Property X801_ProResInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResIncColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProResIncColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X801_CapResInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CapResIncColumn) = System.Convert.DBNull
                Else
                    ' Width 5, the only column of this width in the row.
                    Me(Me.dtX801Anagra.X801_CapResIncColumn) = Left(Value, 5)
                End If
            End Set
        End Property

        Public Property X801_IndResInc As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResIncColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResIncColumn) = System.Convert.DBNull
                Else
                    ' Width 30, the widest text column after the 38-character ones. A 35-character
                    ' value keeps its first 30 characters.
                    Me(Me.dtX801Anagra.X801_IndResIncColumn) = Left(Value, 30)
                End If
            End Set
        End Property

        Public Property X801_Filler07 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler07Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler07Column) = System.Convert.DBNull
                Else
                    ' Width 4, the same as X801_Filler05.
                    Me(Me.dtX801Anagra.X801_Filler07Column) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X801_Filler08 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler08Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler08Column) = System.Convert.DBNull
                Else
                    ' Width 10, the same as X801_Filler06.
                    Me(Me.dtX801Anagra.X801_Filler08Column) = Left(Value, 10)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This follows the same rule as X801_VarResI: False is stored as null and reads back as
        ''' False.
        ''' </summary>
        Public Property X801_VarResI2 As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI2Column), Boolean)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If Value = False Then
                    Me(Me.dtX801Anagra.X801_VarResI2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResI2Column) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' From here the first block repeats for the second person, with the same widths in the
        ''' same order: 16, 38, 20, 1, date, 4, 28, 2, decimal, 4, 28, 2. The second block ends at
        ''' X801_ProResInc2 and has no counterpart of X801_CapResInc or X801_IndResInc. When either
        ''' block's widths change, keep the other block matching.
        ''' </summary>
        Public Property X801_CodFisInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodFisInc2Column) = System.Convert.DBNull
                Else
                    ' Width 16, the same as X801_CodFisInc. A longer value is cut silently here
                    ' too.
                    Me(Me.dtX801Anagra.X801_CodFisInc2Column) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X801_CognomeInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeInc2Column) = Left(Value, 38)
                End If
            End Set
        End Property

        Public Property X801_NomeInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeInc2Column) = Left(Value, 20)
                End If
            End Set
        End Property

        Public Property X801_SessoInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoInc2Column) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, as for X801_SessoInc.
                    Me(Me.dtX801Anagra.X801_SessoInc2Column) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X801_DatNasInc2 As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc2Column), Date)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Only Date.MinValue is stored as null, as for X801_DatNasInc.
                If Value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatNasInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasInc2Column) = Value
                End If
            End Set
        End Property

        Public Property X801_CodComNasInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasInc2Column) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X801_ComNasInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasInc2Column) = Left(Value, 28)
                End If
            End Set
        End Property

        Public Property X801_ProNasInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasInc2Column) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X801_TipoSoggInc2 As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc2Column), Decimal)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                ' Zero is stored as null, as for X801_TipoSoggInc.
                If Value = Nothing Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggInc2Column) = Value
                End If
            End Set
        End Property

        Public Property X801_CodComResInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComResInc2Column) = Left(Value, 4)
                End If
            End Set
        End Property

        Public Property X801_ComResInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ComResInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComResInc2Column) = Left(Value, 28)
                End If
            End Set
        End Property

        Public Property X801_ProResInc2 As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc2Column), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProResInc2Column) = Left(Value, 2)
                End If
            End Set
        End Property

    End Class

End Class
