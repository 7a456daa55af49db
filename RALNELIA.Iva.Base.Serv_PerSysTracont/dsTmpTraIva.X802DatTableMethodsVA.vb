' Exposes typed properties on the X802Dat row type of the dsTmpTraIva dataset, each reading and
' writing one column through the owning table's column object. Getters cast the stored value and
' fall back to a default ("", False, 0 or New Date(0)) when the cast raises InvalidCastException,
' which is what a DBNull column produces. Setters apply the inverse rule: the default value is
' written as DBNull, while other strings are first cut with Left to a fixed number of characters.
' So a null column and a default value look the same through these properties, and callers never
' see DBNull directly.
Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Only InvalidCastException is caught, so a null column reads as "". Other errors from the
        ''' row indexer, such as reading a deleted or detached row, are not handled here and reach
        ''' the caller.
        ''' </summary>
        Public Property X802_DBIVA2023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_DBIVA2023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' VB string comparison treats Nothing as equal to "", so both Nothing and "" are
                ' stored as DBNull here. The getter then turns that DBNull back into "", making
                ' empty and null indistinguishable to callers.
                If value = "" Then
                    Me(Me.dtX802Dat.X802_DBIVA2023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_DBIVA2023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The stored value keeps at most one character: assigning "SI" stores "S". Assigning ""
        ''' clears the column to DBNull rather than storing an empty string.
        ''' </summary>
        Public Property X802_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Left keeps the first two characters, so "ABC" is stored as "AB". Two inputs that share
        ''' their first two characters become equal once written, which matters if callers compare
        ''' or look rows up by this value.
        ''' </summary>
        Public Property X802_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Truncation to 16 characters is silent: a 17-character input loses its last character
        ''' with no error raised. Check the length before assigning if a cut value must be rejected
        ''' rather than stored.
        ''' </summary>
        Public Property X802_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CodFisColumn) = Left(value, 16)
                End If
            End Set
        End Property
        ''' <summary>
        ''' One-character column: assigning "AB" stores "A", and a null column reads back as "".
        ''' </summary>
        Public Property X802_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same one-character truncation and DBNull mapping as the other single-character fields;
        ''' any extra characters after the first are dropped without notice.
        ''' </summary>
        Public Property X802_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' False is never written as a value: assigning False stores DBNull, and reading DBNull
        ''' returns False. In practice the column holds either True or null, so code querying the
        ''' table directly must test for null, not False.
        ''' </summary>
        Public Property X802_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX802Dat.X802_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_SimulazioneColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Zero is written as DBNull and a null reads back as 0, so a real zero cannot be stored as
        ''' a number. Non-zero decimals are stored unchanged, without any rounding.
        ''' </summary>
        Public Property X802_TipoAtt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_TipoAttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_TipoAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_TipoAttColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Although held as a string, the value is cut to four characters: "12345" becomes "1234".
        ''' No check is made that the characters are digits.
        ''' </summary>
        Public Property X802_PrgInt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_PrgIntColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_PrgIntColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_PrgIntColumn) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Single-character field: "XY" is stored as "X"; "" or Nothing clears the column to
        ''' DBNull.
        ''' </summary>
        Public Property X802_PronSta() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_PronStaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_PronStaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_PronStaColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Assigning False clears the column to DBNull; only True is persisted as a value. Reading
        ''' null yields False through the caught InvalidCastException.
        ''' </summary>
        Public Property X802_BarAna() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_BarAnaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX802Dat.X802_BarAnaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_BarAnaColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cut to eleven characters: a twelve-character input keeps its first eleven. The content
        ''' is not otherwise validated.
        ''' </summary>
        Public Property X802_A1ParIva() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A1ParIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A1ParIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A1ParIvaColumn) = Left(value, 11)
                End If
            End Set
        End Property
        ''' <summary>
        ''' New Date(0) is the Date with zero ticks, midnight on 1 January of year 1, the same as
        ''' Date.MinValue. It serves as the null marker in both directions: a null column reads as
        ''' that date, and assigning it stores DBNull.
        ''' </summary>
        Public Property X802_DataFus() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_DataFusColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' The comparison is exact to the tick, so a time later on that same day is not
                ' equal to New Date(0) and is stored as a real value.
                If value = New Date(0) Then
                    Me(Me.dtX802Dat.X802_DataFusColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_DataFusColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same two-state behaviour as the other Boolean fields: True is stored, False becomes
        ''' DBNull and reads back as False.
        ''' </summary>
        Public Property X802_A1Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A1BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX802Dat.X802_A1BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A1BarColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Independent of X802_A1Bar: each Boolean property maps only its own column, and setting
        ''' one to False leaves the other unchanged.
        ''' </summary>
        Public Property X802_A1Bar2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A1Bar2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX802Dat.X802_A1Bar2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A1Bar2Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal amounts are stored at full precision; only exactly 0 is turned into DBNull. A
        ''' value such as 0.01 is kept as is.
        ''' </summary>
        Public Property X802_A1Cred() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A1CredColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A1CredColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A1CredColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Uses the same eleven-character limit as X802_A1ParIva. The two columns are written
        ''' separately, and nothing here keeps them consistent with each other.
        ''' </summary>
        Public Property X802_A1ParIva2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A1ParIva2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A1ParIva2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A1ParIva2Column) = Left(value, 11)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Kept to six characters, so "1234567" is stored as "123456". The shorter limit means a
        ''' longer input is silently cut.
        ''' </summary>
        Public Property X802_A2Codifica() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A2CodificaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A2CodificaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A2CodificaColumn) = Left(value, 6)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Fifty characters is the widest string limit in this row: a 60-character text keeps its
        ''' first 50. Longer text loses its tail without any error.
        ''' </summary>
        Public Property X802_A2DesAtt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A2DesAttColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A2DesAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A2DesAttColumn) = Left(value, 50)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Boolean with the usual mapping: False or an unset column both read as False, because
        ''' False is written as DBNull.
        ''' </summary>
        Public Property X802_A3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX802Dat.X802_A3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Cut to 24 characters. As with every string property here, an empty input clears the
        ''' column to DBNull rather than storing "".
        ''' </summary>
        Public Property X802_A4c1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A4c1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A4c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A4c1Column) = Left(value, 24)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Seven-character limit: "ABCDEFGH" is stored as "ABCDEFG".
        ''' </summary>
        Public Property X802_A4c2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A4c2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A4c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A4c2Column) = Left(value, 7)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Third eleven-character field, with the same truncation and null rules as X802_A1ParIva
        ''' and X802_A1ParIva2.
        ''' </summary>
        Public Property X802_A4ParIva() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A4ParIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A4ParIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A4ParIvaColumn) = Left(value, 11)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Zero maps to DBNull, so summing this property over rows gives the same total whether a
        ''' row holds null or 0.
        ''' </summary>
        Public Property X802_A5Acqc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A5Acqc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A5Acqc1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A5Acqc1Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same zero-to-null mapping as X802_A5Acqc1. Negative amounts are not equal to 0, so they
        ''' are stored as given.
        ''' </summary>
        Public Property X802_A5Acqc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A5Acqc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A5Acqc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A5Acqc2Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Non-zero values are written unchanged; reading a null column returns 0 via the
        ''' InvalidCastException path.
        ''' </summary>
        Public Property X802_A5Serc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A5Serc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A5Serc1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A5Serc1Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Behaves like the other A5 decimals: 0 clears the column to DBNull and a null reads back
        ''' as 0.
        ''' </summary>
        Public Property X802_A5Serc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A5Serc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A5Serc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A5Serc2Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal field with no range check: any non-zero Decimal is passed straight to the
        ''' column, so the column's own type and constraints decide whether it is accepted.
        ''' </summary>
        Public Property X802_A10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A10Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Single-character string; "" or Nothing stores DBNull, and anything longer is cut to its
        ''' first character.
        ''' </summary>
        Public Property X802_Filler07() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler07Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_Filler07Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler07Column) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal with the standard mapping: assigning 0 clears the column, and reading a null
        ''' gives 0.
        ''' </summary>
        Public Property X802_Filler08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_Filler08Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler08Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same handling as X802_Filler08; the two columns are independent of each other.
        ''' </summary>
        Public Property X802_Filler09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_Filler09Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler09Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Kept as a four-character string rather than a number: "20245" is stored as "2024".
        ''' Callers comparing it to a year must convert it themselves.
        ''' </summary>
        Public Property X802_A12Anno() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A12AnnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_A12AnnoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A12AnnoColumn) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Zero is stored as DBNull. An amount of 0 therefore cannot be told apart from a missing
        ''' amount once it has been written.
        ''' </summary>
        Public Property X802_A12Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A12ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A12ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A12ImpColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Last field of the row, with the same Decimal rules: non-zero values are stored unchanged
        ''' and 0 is stored as DBNull, reading back as 0.
        ''' </summary>
        Public Property X802_A13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If value = 0 Then
                    Me(Me.dtX802Dat.X802_A13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A13Column) = value
                End If
            End Set
        End Property
    End Class

End Class
