' Wraps one row of the X807VP table so that callers read and write its columns as typed String and
' Decimal properties instead of raw objects. Each getter converts the stored cell and turns a
' failed conversion, as happens for DBNull, into an empty string or zero. Each setter does the
' reverse and stores DBNull for an empty string or a zero amount. The three text properties also
' cut the value to the column width noted beside them. A blank or zero written here reads back
' unchanged, but a NULL cell and a stored zero look the same to callers.
Imports System.Data.SqlClient
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits DataSetBase

    Partial Public Class X807VPRow
        Inherits DataRow

        ''' <summary>
        ''' Every property resolves its column through this table reference, so it must refer to the
        ''' owning table before any property is used; a Nothing here raises NullReferenceException,
        ''' which the getters do not catch.
        ''' </summary>
        Private dtX807VP As X807VPDataTable

        ' Gestione del campo X807_LiPe1Trimestre(CHA 2)
        Public Property X807_LiPe1Trimestre() As String
            Get
                ' The Try wraps only the conversion: a DBNull cell makes CType throw
                ' InvalidCastException, so an unset value reads as "" instead of failing.
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe1TrimestreColumn), String)
                Catch e As InvalidCastException
                    ' Only InvalidCastException is caught; any other exception raised while
                    ' reading the cell still reaches the caller.
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In VB a Nothing string compares equal to "", so both Nothing and "" clear the
                ' cell to DBNull rather than storing an empty string.
                If Value = "" Then
                    Me(Me.dtX807VP.X807_LiPe1TrimestreColumn) = Convert.DBNull
                Else
                    ' Left keeps at most two characters to fit the CHA 2 column: "123" is stored
                    ' as "12", while "4" is stored as "4".
                    Me(Me.dtX807VP.X807_LiPe1TrimestreColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe1Subforniture(CHA 1)
        Public Property X807_LiPe1Subforniture() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe1SubfornitureColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_LiPe1SubfornitureColumn) = Convert.DBNull
                Else
                    ' Left(Value, 1) keeps only the first character, so "SI" is stored as "S"; the
                    ' character itself is not checked.
                    Me(Me.dtX807VP.X807_LiPe1SubfornitureColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe1LiqGruppo(CHA 1)
        Public Property X807_LiPe1LiqGruppo() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe1LiqGruppoColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' As with the other text fields, clearing writes DBNull, so a later read goes
                ' through the catch and returns "".
                If Value = "" Then
                    Me(Me.dtX807VP.X807_LiPe1LiqGruppoColumn) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe1LiqGruppoColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe2(IMP 15)
        Public Property X807_LiPe2() As Decimal
            Get
                ' For amounts the DBNull cast failure yields 0, so a missing amount reads the same
                ' as a stored zero.
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe2Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is written as DBNull so that empty amounts stay NULL, and 0.00D also equals
                ' 0 and is cleared. Nonzero values, negatives included, are stored unchanged, with
                ' no rounding and no check against the 15-digit width.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe2Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe2Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe3(IMP 15)
        Public Property X807_LiPe3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe3Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' A cell that already holds 0 reads as 0 here, but writing that 0 back through
                ' this setter replaces it with DBNull.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe3Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe3Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe4(IMP 15)
        Public Property X807_LiPe4() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe4Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe4Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe4Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe5(IMP 15)
        Public Property X807_LiPe5() As Decimal
            Get
                ' Worked case: setting 1250.5 stores 1250.5 and reads back 1250.5; setting 0
                ' stores DBNull and reads back 0.
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe5Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe5Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe5Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe7(IMP 15)
        Public Property X807_LiPe7() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe7Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal setters all follow one rule: zero clears the cell and any other
                ' value overwrites it.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe7Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe7Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe8(IMP 15)
        Public Property X807_LiPe8() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe8Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Because zero is never stored, code that needs to tell "not entered" from
                ' "entered as zero" cannot do so through this property.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe8Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe8Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe9(IMP 15)
        Public Property X807_LiPe9() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe9Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe9Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe9Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe10(IMP 15)
        Public Property X807_LiPe10() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe10Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Assigning a nonzero value to a column that is DBNull simply replaces it; no
                ' prior state is checked.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe10Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe10Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe11(IMP 15)
        Public Property X807_LiPe11() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe11Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The value is assigned as a Decimal, so the column's own DataType decides how it
                ' is held in the table.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe11Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe11Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe13c1(IMP 15)
        Public Property X807_LiPe13c1() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe13c1Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' The two X807_LiPe13 amounts are handled independently; clearing one leaves the
                ' other untouched.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe13c1Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe13c1Column) = Value
                End If
            End Set
        End Property

        ' Gestione del campo X807_LiPe13c2(IMP 15)
        Public Property X807_LiPe13c2() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe13c2Column), Decimal)
                Catch e As InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Same zero-to-DBNull rule as every amount above, so a blank second value reads
                ' back as 0.
                If Value = 0 Then
                    Me(Me.dtX807VP.X807_LiPe13c2Column) = Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_LiPe13c2Column) = Value
                End If
            End Set
        End Property

    End Class

End Class
