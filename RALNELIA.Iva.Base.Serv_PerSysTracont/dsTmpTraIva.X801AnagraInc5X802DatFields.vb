' Adds read/write properties to a typed DataSet row, each bound to one column that is looked up
' through the row's dtX801Anagra table reference. Every getter casts the stored cell to the
' property's type; when that cast throws InvalidCastException, as it does for a DBNull cell, the
' getter returns the type's default instead: empty string, False, 0 or the zero date. Every setter
' maps that same default back to DBNull, so a default value round-trips as null. String setters
' cut their input to a fixed maximum length with Left before storing it. No property reads or
' writes another, so callers may set them in any order.
Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Pattern shared by every string property below: the getter turns a null cell into "", and
        ''' the setter turns "" into DBNull. Only the length passed to Left differs from one
        ''' property to the next.
        ''' </summary>
        Public Property X801_ComResInc4() As String
            Get
                ' Only InvalidCastException is caught. Any other exception raised while reading
                ' the cell still reaches the caller.
                Try
                    ' VB's CType on a DBNull cell throws InvalidCastException rather than
                    ' returning Nothing. That exception is what routes unset columns to the catch
                    ' branch.
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc4Column), String)
                Catch e As Global.System.InvalidCastException
                    ' A null cell and a cell holding an empty string both read back as "". Callers
                    ' cannot tell the two apart through this property.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In VB, a Nothing string compares equal to "". A Nothing value therefore also
                ' clears the column instead of storing a null reference.
                If value = "" Then
                    ' Storing DBNull keeps the column null, not an empty string. The getter then
                    ' reports it as "" again through the cast failure.
                    Me(Me.dtX801Anagra.X801_ComResInc4Column) = Global.System.Convert.DBNull
                    ' Exit Property skips the truncating assignment, so Left is never reached with
                    ' an empty value.
                    Exit Property
                End If
                ' Left keeps at most 28 characters. A 35-character value is stored as its first 28
                ' characters, while a 10-character value is stored unchanged.
                Me(Me.dtX801Anagra.X801_ComResInc4Column) = Left(value, 28)
            End Set
        End Property

        ''' <summary>
        ''' Same null and empty mapping as above, with a two-character limit.
        ''' </summary>
        Public Property X801_ProResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc4Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResInc4Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Left(value, 2) cuts "ROMA" to "RO". Anything longer than two characters loses
                ' its tail silently, with no error raised.
                Me(Me.dtX801Anagra.X801_ProResInc4Column) = Left(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Five-character cap. A longer input such as "001234" is stored as "00123".
        ''' </summary>
        Public Property X801_CapResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc4Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CapResInc4Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Extra characters are dropped from the right, never from the left. Leading zeros
                ' survive, trailing digits do not.
                Me(Me.dtX801Anagra.X801_CapResInc4Column) = Left(value, 5)
            End Set
        End Property

        ''' <summary>
        ''' Thirty-character cap, the longest limit among the strings in this block apart from the
        ''' 38-character one below.
        ''' </summary>
        Public Property X801_IndResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc4Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResInc4Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' A 45-character input keeps only characters 1 to 30. Nothing signals to the
                ' caller that text was cut.
                Me(Me.dtX801Anagra.X801_IndResInc4Column) = Left(value, 30)
            End Set
        End Property

        ''' <summary>
        ''' Four-character cap, following the same null and empty mapping as every other string
        ''' property here.
        ''' </summary>
        Public Property X801_Filler13() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler13Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler13Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Left(value, 4) leaves inputs of up to four characters intact and truncates
                ' anything longer.
                Me(Me.dtX801Anagra.X801_Filler13Column) = Left(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Ten-character cap, under the same null and empty rule.
        ''' </summary>
        Public Property X801_Filler14() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler14Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler14Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' An input of exactly 10 characters is stored whole. An 11th character would be
                ' dropped.
                Me(Me.dtX801Anagra.X801_Filler14Column) = Left(value, 10)
            End Set
        End Property

        ''' <summary>
        ''' Boolean variant of the pattern: a null cell reads as False, and False is written as
        ''' DBNull. Only True is ever stored as a real value in this column.
        ''' </summary>
        Public Property X801_VarResI5() As Boolean
            Get
                Try
                    ' A DBNull cell makes CType to Boolean throw InvalidCastException, which the
                    ' catch turns into False.
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI5Column), Boolean)
                Catch e As Global.System.InvalidCastException
                    ' An explicit False and an unset column look the same to callers: both read
                    ' back as False.
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Setting False clears the column to DBNull. Code that counts non-null cells in
                ' this column therefore counts only the True values.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarResI5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Reached only when value is True, so this line always stores True.
                Me(Me.dtX801Anagra.X801_VarResI5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Sixteen-character cap, under the same null and empty mapping.
        ''' </summary>
        Public Property X801_CodFisInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodFisInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' A 20-character input keeps its first 16 characters. A 16-character input is
                ' stored unchanged.
                Me(Me.dtX801Anagra.X801_CodFisInc5Column) = Left(value, 16)
            End Set
        End Property

        ''' <summary>
        ''' Thirty-eight-character cap, the largest length limit in this file.
        ''' </summary>
        Public Property X801_CognomeInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Text beyond 38 characters is discarded on assignment. Reading the property back
                ' returns the shortened value, not the input.
                Me(Me.dtX801Anagra.X801_CognomeInc5Column) = Left(value, 38)
            End Set
        End Property

        ''' <summary>
        ''' Twenty-character cap.
        ''' </summary>
        Public Property X801_NomeInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' A 25-character input is stored as its first 20 characters.
                Me(Me.dtX801Anagra.X801_NomeInc5Column) = Left(value, 20)
            End Set
        End Property

        ''' <summary>
        ''' One-character cap, so only the first character of the input is kept.
        ''' </summary>
        Public Property X801_SessoInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Left(value, 1) stores "M" for the input "MALE". Callers that pass whole words
                ' lose every character after the first.
                Me(Me.dtX801Anagra.X801_SessoInc5Column) = Left(value, 1)
            End Set
        End Property

        ''' <summary>
        ''' Date variant of the pattern: #12:00:00 AM# is midnight of the default date, the zero
        ''' value of VB's Date type, and it stands for null in both directions.
        ''' </summary>
        Public Property X801_DatNasInc5() As Date
            Get
                Try
                    ' CType of a DBNull cell to Date throws InvalidCastException. An unset column
                    ' therefore lands in the catch branch.
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc5Column), Date)
                Catch e As Global.System.InvalidCastException
                    ' Returns the zero date instead of Nothing. Callers should compare against
                    ' #12:00:00 AM# to detect a missing value.
                    Return #12:00:00 AM#
                End Try
            End Get
            Set(ByVal value As Date)
                ' Only the exact zero date clears the column. Midnight on any other day is stored
                ' as a real date.
                If value = #12:00:00 AM# Then
                    Me(Me.dtX801Anagra.X801_DatNasInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_DatNasInc5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Four-character cap, under the same null and empty rule as the other strings.
        ''' </summary>
        Public Property X801_CodComNasInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' A five-character input loses its last character. A four-character input is kept
                ' whole.
                Me(Me.dtX801Anagra.X801_CodComNasInc5Column) = Left(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Twenty-eight-character cap, matching the earlier property with the same limit.
        ''' </summary>
        Public Property X801_ComNasInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Left keeps at most 28 characters and drops the rest without raising an error.
                Me(Me.dtX801Anagra.X801_ComNasInc5Column) = Left(value, 28)
            End Set
        End Property

        ''' <summary>
        ''' Two-character cap.
        ''' </summary>
        Public Property X801_ProNasInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' "ABC" is stored as "AB".
                Me(Me.dtX801Anagra.X801_ProNasInc5Column) = Left(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Decimal variant of the pattern: 0 stands for null, so a stored zero can never be told
        ''' apart from an unset column.
        ''' </summary>
        Public Property X801_TipoSoggInc5() As Decimal
            Get
                Try
                    ' A DBNull cell throws InvalidCastException on the cast and reads back as 0.
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc5Column), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' The check is exact. A value of 0.0 equals 0 and clears the column, while 0.01 is
                ' stored as given.
                If value = 0 Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Decimals are stored without any range or scale check, unlike strings, which are
                ' cut by length.
                Me(Me.dtX801Anagra.X801_TipoSoggInc5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Four-character cap, same null and empty mapping.
        ''' </summary>
        Public Property X801_CodComResInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Left(value, 4) keeps at most four characters.
                Me(Me.dtX801Anagra.X801_CodComResInc5Column) = Left(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Twenty-eight-character cap.
        ''' </summary>
        Public Property X801_ComResInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ComResInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_ComResInc5Column) = Left(value, 28)
            End Set
        End Property

        ''' <summary>
        ''' Two-character cap.
        ''' </summary>
        Public Property X801_ProResInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_ProResInc5Column) = Left(value, 2)
            End Set
        End Property

        ''' <summary>
        ''' Five-character cap. A longer input keeps only its first five characters.
        ''' </summary>
        Public Property X801_CapResInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CapResInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_CapResInc5Column) = Left(value, 5)
            End Set
        End Property

        ''' <summary>
        ''' Thirty-character cap.
        ''' </summary>
        Public Property X801_IndResInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc5Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResInc5Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_IndResInc5Column) = Left(value, 30)
            End Set
        End Property

        ''' <summary>
        ''' Four-character cap, same null and empty mapping as the earlier four-character property.
        ''' </summary>
        Public Property X801_Filler15() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler15Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler15Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_Filler15Column) = Left(value, 4)
            End Set
        End Property

        ''' <summary>
        ''' Ten-character cap.
        ''' </summary>
        Public Property X801_Filler16() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler16Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler16Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_Filler16Column) = Left(value, 10)
            End Set
        End Property

        ''' <summary>
        ''' Boolean column with the same rule as above: False and null both read as False, and False
        ''' is written as DBNull.
        ''' </summary>
        Public Property X801_RipParVer() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_RipParVerColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Clearing rather than storing False means the stored column only ever holds True
                ' or DBNull.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_RipParVerColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_RipParVerColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column where 0 both reads from and writes to null.
        ''' </summary>
        Public Property X801_VersTrimMen() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VersTrimMenColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Zero is never stored here. Assigning 0 turns the cell into DBNull.
                If value = 0 Then
                    Me(Me.dtX801Anagra.X801_VersTrimMenColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_VersTrimMenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column following the same True-only storage rule.
        ''' </summary>
        Public Property X801_RipTipoSog() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_RipTipoSogColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' False clears the cell, so reading the property back after setting False still
                ' gives False through the cast failure.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_RipTipoSogColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_RipTipoSogColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal column using the same zero-means-null rule.
        ''' </summary>
        Public Property X801_TipoPred() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoPredColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Any nonzero value, negative ones included, passes this check and is stored
                ' unchanged.
                If value = 0 Then
                    Me(Me.dtX801Anagra.X801_TipoPredColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_TipoPredColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fourteen-character cap. This limit and the same null and empty mapping repeat in the
        ''' four string properties that follow.
        ''' </summary>
        Public Property X801_Telefono() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' A 16-character input keeps its first 14 characters.
                Me(Me.dtX801Anagra.X801_TelefonoColumn) = Left(value, 14)
            End Set
        End Property

        ''' <summary>
        ''' Fourteen-character cap, same rule as above.
        ''' </summary>
        Public Property X801_Fax() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_FaxColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_FaxColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_FaxColumn) = Left(value, 14)
            End Set
        End Property

        ''' <summary>
        ''' Fourteen-character cap.
        ''' </summary>
        Public Property X801_TelefonoD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoDColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_TelefonoDColumn) = Left(value, 14)
            End Set
        End Property

        ''' <summary>
        ''' Fourteen-character cap.
        ''' </summary>
        Public Property X801_TelefonoInc() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoIncColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoIncColumn) = Global.System.Convert.DBNull
                    Exit Property
                End If
                Me(Me.dtX801Anagra.X801_TelefonoIncColumn) = Left(value, 14)
            End Set
        End Property

        ''' <summary>
        ''' Fourteen-character cap, the last property in this row class.
        ''' </summary>
        Public Property X801_TelefonoInc2() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc2Column), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoInc2Column) = Global.System.Convert.DBNull
                    Exit Property
                End If
                ' Left(value, 14) stores at most 14 characters. Input longer than that loses its
                ' tail silently.
                Me(Me.dtX801Anagra.X801_TelefonoInc2Column) = Left(value, 14)
            End Set
        End Property

    End Class

End Class
