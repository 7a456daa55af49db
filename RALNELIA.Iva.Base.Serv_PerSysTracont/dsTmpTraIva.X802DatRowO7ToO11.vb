Imports System
Imports System.Data


Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Single-character option flag. Every String property in this row keeps the same rules: ""
        ''' or Nothing is stored as DBNull, other input is cut to its first character, and a null
        ''' column reads back as "".
        ''' </summary>
        Public Property X802_O10OpzSi() As String
            Get
                ' The Try covers only the read and the cast, so the getter never writes to the
                ' row. Reading an unset column returns "" and leaves the stored value as DBNull,
                ' and reading does not change the row's state.
                Try 
                    ' A DBNull value cannot be cast to String and raises InvalidCastException,
                    ' which the Catch below turns into "". Other exceptions are not caught and
                    ' reach the caller, such as reading a row that has been deleted.
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzSiColumn),String)
                Catch e As System.InvalidCastException
                    ' "" stands for a null column and for a cleared value alike. Setting "" and
                    ' then reading gives "" back, and the getter cannot show which case applied.
                    Return ""
                End Try
            End Get
            Set
                ' VB string equality treats Nothing as equal to "", so both Nothing and "" clear
                ' the column to DBNull instead of storing an empty string. Whitespace such as " "
                ' is not empty, so its first character is stored.
                If (value = "") Then
                    ' If the column is set to disallow nulls, ADO.NET throws
                    ' NoNullAllowedException here instead of clearing the value.
                    Me(Me.dtX802Dat.X802_O10OpzSiColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, e.g. "SI" is stored as "S". Longer input
                    ' is cut without any error, so callers cannot tell that characters were
                    ' dropped.
                    Me(Me.dtX802Dat.X802_O10OpzSiColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as X802_O10OpzSi. A change to the empty, null or truncation rules has to be
        ''' made in every property, or the flags will behave differently from one another.
        ''' </summary>
        Public Property X802_O10OpzHu() As String
            Get
                ' The getter does not truncate anything; only the setter cuts input to one
                ' character. A longer value that reaches this column other than through this
                ' setter is read back in full, so callers cannot assume every read is one
                ' character long.
                Try 
                    ' Me(...) reads the row's default version. While the row is in an edit begun
                    ' with BeginEdit, that version is the proposed value the setter has just
                    ' written, not the value from before the edit.
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzHuColumn),String)
                Catch e As System.InvalidCastException
                    ' Worked case: on a new row where this column was never assigned and its
                    ' default is DBNull, the cast throws and this line returns "". That is the
                    ' same result as after the setter was given Nothing.
                    Return ""
                End Try
            End Get
            Set
                ' Trace for this flag: "Hu" is not equal to "", so the Else branch stores "H".
                ' Nothing compares equal to "" and takes this branch, so assigning Nothing clears
                ' the column instead of raising an error.
                If (value = "") Then
                    ' Clearing writes DBNull through the same row indexer as any other value. It
                    ' therefore counts as an ordinary change to the row and raises the table's
                    ' column change events in the same way.
                    Me(Me.dtX802Dat.X802_O10OpzHuColumn) = System.Convert.DBNull
                Else
                    ' Left counts UTF-16 code units, not visible characters. Input whose first
                    ' character lies outside the Basic Multilingual Plane is stored as half of a
                    ' surrogate pair, and a letter followed by a combining accent keeps only the
                    ' base letter.
                    Me(Me.dtX802Dat.X802_O10OpzHuColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each property reads and writes only its own column, and none of them looks at another.
        ''' The flags of a row can be set in any order, and setting one flag never changes another.
        ''' </summary>
        Public Property X802_O10OpzBG() As String
            Get
                Try 
                    ' Case is not changed on either side: "b" is stored and read as "b", not "B".
                    ' Callers that compare flag values must use the same case as the writer or a
                    ' case-insensitive test.
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzBGColumn),String)
                Catch e As System.InvalidCastException
                    ' Any stored value that the cast cannot convert to String also ends up here. A
                    ' result of "" can therefore mean a value of another type as well as a null
                    ' column.
                    Return ""
                End Try
            End Get
            Set
                ' Leading whitespace is kept: " B" stores " ", which reads back as " " rather than
                ' "". A caller that treats only "" as unset will see this flag as set.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzBGColumn) = System.Convert.DBNull
                Else
                    ' Round trip example: assigning "BG" and then reading gives "B". Code that
                    ' compares what it read with what it assigned finds a mismatch whenever the
                    ' input was longer than one character.
                    Me(Me.dtX802Dat.X802_O10OpzBGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzRO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzROColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' The setter does not check the character against any set of allowed codes. "1",
                ' "?" and "x" are all stored as given, so any check of allowed values is up to the
                ' caller.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzROColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzROColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzHR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzHRColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzHRColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzHRColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The O11 revision flags follow the same storage rules as the O10 option flags. The one
        ''' exception is X802_O11RevXi, which is Boolean.
        ''' </summary>
        Public Property X802_O11RevBe() As String
            Get
                ' Each read of a null flag throws and catches an InvalidCastException. A loop that
                ' reads many unset flags across many rows pays for one exception per null column.
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevBeColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' The strings are compared by value, not by reference. An empty string built at
                ' run time, such as the result of Trim on "   ", therefore clears the column just
                ' as a literal "" does.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevBeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevBeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevDe() As String
            Get
                Try 
                    ' The getter and both setter branches each name the column. When copying a
                    ' property, all three must be changed together; if one is missed, two
                    ' properties read or write the same column.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevDeColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevDeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevDeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevDk() As String
            Get
                Try 
                    ' The cast runs on every call and nothing is cached, so the next read sees a
                    ' value written to this row by any other code.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevDkColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevDkColumn) = System.Convert.DBNull
                Else
                    ' The setter does not compare the new value with the stored one before
                    ' writing. Assigning the character already stored still goes through the
                    ' indexer and raises the change events.
                    Me(Me.dtX802Dat.X802_O11RevDkColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevEl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevElColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    ' The setter takes no lock. DataRow and DataTable do not support concurrent
                    ' writes, so callers must serialize writes to rows of the same table
                    ' themselves.
                    Me(Me.dtX802Dat.X802_O11RevElColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevElColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevEs() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevEsColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevEsColumn) = System.Convert.DBNull
                Else
                    ' Worked sequence: assigning "E" stores "E"; assigning "" then stores DBNull
                    ' and a read gives ""; assigning "Ex" then stores "E" again.
                    Me(Me.dtX802Dat.X802_O11RevEsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevFr() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevFrColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    ' If the column's data type cannot take a one-character String, ADO.NET raises
                    ' an ArgumentException here and the value is not stored.
                    Me(Me.dtX802Dat.X802_O11RevFrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevFrColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The only Boolean property in the row. It has no empty text, and False takes the place
        ''' that "" has in the String flags, both on write and on read.
        ''' </summary>
        Public Property X802_O11RevXi() As Boolean
            Get
                ' The cast to Boolean also converts numbers and strings such as "True" or "False",
                ' so such stored values are read normally. Only a value it cannot convert, or
                ' DBNull, goes to the Catch.
                Try 
                    ' CType of DBNull to Boolean raises InvalidCastException, so an unset or
                    ' cleared flag reads as False. A reader cannot tell it apart from one that was
                    ' set to False.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevXiColumn),Boolean)
                Catch e As System.InvalidCastException
                    ' Worked case: setting True, then False, then True leaves the column as True,
                    ' DBNull, True in turn. Reads give True, False, True, so callers of this
                    ' property never see the null in the middle.
                    Return false
                End Try
            End Get
            Set
                ' False is never stored: it becomes DBNull, so this column holds only True or
                ' null. A filter or query that tests this column for False finds none of the rows
                ' written here, so test for null instead.
                If (value = false) Then
                    ' As with the String flags, a column that disallows nulls makes this line
                    ' throw NoNullAllowedException. False then cannot be set through this property
                    ' at all.
                    Me(Me.dtX802Dat.X802_O11RevXiColumn) = System.Convert.DBNull
                Else
                    ' Only True reaches this branch, so the value written here is always True.
                    Me(Me.dtX802Dat.X802_O11RevXiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The String pattern resumes after the Boolean X802_O11RevXi. When adding a flag, copy
        ''' from a String property rather than from the one above, or the truncation and "" handling
        ''' will be lost.
        ''' </summary>
        Public Property X802_O11RevIe() As String
            Get
                ' These getters return "" where X802_O11RevXi returns False. Code that handles
                ' every flag the same way must test for "" here and for False there.
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevIeColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevIeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevIeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevLu() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevLuColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevLuColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevLuColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevNl() As String
            Get
                Try 
                    ' This setter never stores "", so a stored "" can only come from another path.
                    ' Such a value reads back as "", just like DBNull, so the two cannot be told
                    ' apart here.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevNlColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevNlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevNlColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevPt() As String
            Get
                Try 
                    ' A DataView RowFilter or a Select expression of the form column = '' matches
                    ' none of the cleared rows, because they hold DBNull. Use IS NULL or IsNull in
                    ' the expression instead.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevPtColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevPtColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevPtColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevSm() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevSmColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevSmColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevSmColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevAtColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevAtColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevAtColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevFi() As String
            Get
                Try 
                    ' Clearing is recorded as an ordinary change. After RejectChanges on a row
                    ' that has an original version, the earlier character comes back and the
                    ' getter returns it again.
                    Return CType(Me(Me.dtX802Dat.X802_O11RevFiColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevFiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevFiColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevSe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevSeColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevSeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevSeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevCY() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevCYColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevCYColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevCYColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevEE() As String
            Get
                Try 
                    ' DataSet.WriteXml leaves out elements for DBNull values, so a cleared flag is
                    ' absent from the row's XML. After reloading, it is DBNull again and reads
                    ' back as "".
                    Return CType(Me(Me.dtX802Dat.X802_O11RevEEColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevEEColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevEEColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevLV() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevLVColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevLVColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevLVColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevLT() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevLTColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevLTColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevLTColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevMT() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevMTColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevMTColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevMTColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevPL() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevPLColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevPLColumn) = System.Convert.DBNull
                Else
                    ' Left is given a positive length, so it does not throw for any non-empty
                    ' input. Input of one character is stored unchanged, and longer input is cut
                    ' to one character.
                    Me(Me.dtX802Dat.X802_O11RevPLColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevCZ() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevCZColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevCZColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevCZColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevSK() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevSKColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevSKColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevSKColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevSI() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevSIColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevSIColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevSIColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevHU() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevHUColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevHUColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevHUColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevBG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevBGColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevBGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O11RevBGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O11RevRO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O11RevROColumn),String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O11RevROColumn) = System.Convert.DBNull
                Else
                    ' Rows where this flag is unset hold DBNull and never "", so a search for
                    ' unset rows must test the column for null.
                    Me(Me.dtX802Dat.X802_O11RevROColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
    End Class
    
End Class
