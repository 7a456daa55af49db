' Adds strongly typed accessors for a further block of columns to the X802Dat row class of the
' dsTmpTraIva dataset. Each property reads and writes its cell through the DataRow indexer, using
' the column object exposed by dtX802Dat, so all state stays in the underlying row and nothing
' here keeps fields of its own. Reads turn a DBNull cell into a neutral default: an empty string,
' False or zero. Writes do the reverse, storing that default as DBNull. Every text setter keeps
' only the first character, so each string column handled here holds at most one character or
' nothing.
Imports Bridator.Framework.Base.Serv_DefBase
Imports System
Imports System.Data

Partial Public Class dsTmpTraIva
    Inherits DataSetBase

    Partial Public Class X802DatRow
        Inherits DataRow

        ''' <summary>
        ''' Single-character text column. The getter and setter agree that an empty string and
        ''' DBNull are the same state: writing "" and reading it back gives "", while the row itself
        ''' holds DBNull. Because of this, a caller cannot use the property to tell a cell that was
        ''' never set from one that was cleared.
        ''' </summary>
        Public Property X802_O16OpzIe() As String
            Get
                ' Only InvalidCastException is caught. CType raises it when the cell holds DBNull,
                ' so an unset column reads as "" and does not fail. Any other exception from the
                ' row indexer still reaches the caller.
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzIeColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                ' In Visual Basic, comparing with "" is also true when value is Nothing, so both
                ' Nothing and an empty string clear the cell to DBNull.
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzIeColumn) = System.Convert.DBNull
                Else 
                    ' Left keeps only the first character. Setting "XY" stores "X", and setting "
                    ' Z" stores a single space, because only an exact empty string clears the cell
                    ' and whitespace does not.
                    Me(Me.dtX802Dat.X802_O16OpzIeColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Follows the same one-character, empty-means-DBNull contract as X802_O16OpzIe.
        ''' </summary>
        Public Property X802_O16OpzLu() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzLuColumn),String)
                Catch e As InvalidCastException
                    ' An empty result here means the cell is DBNull, not that an empty string is
                    ' stored, because the setter never writes "".
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzLuColumn) = System.Convert.DBNull
                Else 
                    ' Truncation happens silently, so a longer code passed in loses every
                    ' character after the first, with no error.
                    Me(Me.dtX802Dat.X802_O16OpzLuColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same contract: reading gives "" or one character, and writing "" clears the cell.
        ''' </summary>
        Public Property X802_O16OpzNl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzNlColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzNlColumn) = System.Convert.DBNull
                Else 
                    ' For example, setting "1" stores "1", and setting "10" also stores "1".
                    Me(Me.dtX802Dat.X802_O16OpzNlColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column, with DBNull shown to callers as "".
        ''' </summary>
        Public Property X802_O16OpzPt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzPtColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzPtColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzPtColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Filler column with the same handling as the option columns: at most one stored
        ''' character, and DBNull for empty.
        ''' </summary>
        Public Property X802_Filler15() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler15Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_Filler15Column) = System.Convert.DBNull
                Else 
                    ' Even for this filler, a value longer than one character is cut to its first
                    ' character before it is stored.
                    Me(Me.dtX802Dat.X802_Filler15Column) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column that reads DBNull as "".
        ''' </summary>
        Public Property X802_O16OpzAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzAtColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzAtColumn) = System.Convert.DBNull
                Else 
                    ' Only the first character of value reaches the row.
                    Me(Me.dtX802Dat.X802_O16OpzAtColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same read and write rules as the other single-character text columns in this class.
        ''' </summary>
        Public Property X802_O16OpzFi() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzFiColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzFiColumn) = System.Convert.DBNull
                Else 
                    ' As elsewhere, "AB" is stored as "A".
                    Me(Me.dtX802Dat.X802_O16OpzFiColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. Assigning Nothing clears it just as "" does.
        ''' </summary>
        Public Property X802_O16OpzSe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzSeColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzSeColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzSeColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column with the shared DBNull-to-empty mapping.
        ''' </summary>
        Public Property X802_O16OpzCy() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzCyColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzCyColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzCyColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same pattern: the getter swallows the DBNull cast failure and the setter truncates.
        ''' </summary>
        Public Property X802_O16OpzEe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzEeColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzEeColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzEeColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. Reading after writing "" returns "".
        ''' </summary>
        Public Property X802_O16OpzLv() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzLvColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzLvColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzLvColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same single-character contract as the neighbouring option columns.
        ''' </summary>
        Public Property X802_O16OpzLt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzLtColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzLtColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzLtColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. An unset cell reads as "".
        ''' </summary>
        Public Property X802_O16OpzMt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzMtColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzMtColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzMtColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same rules: at most one character is stored, and empty becomes DBNull.
        ''' </summary>
        Public Property X802_O16OpzPl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzPlColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzPlColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzPlColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column following the shared pattern.
        ''' </summary>
        Public Property X802_O16OpzCz() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzCzColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzCzColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzCzColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same single-character, empty-as-null handling.
        ''' </summary>
        Public Property X802_O16OpzSk() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzSkColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzSkColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzSkColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. Writing "" or Nothing stores DBNull.
        ''' </summary>
        Public Property X802_O16OpzSi() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzSiColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzSiColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzSiColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same pattern as the other option columns.
        ''' </summary>
        Public Property X802_O16OpzHu() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzHuColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzHuColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzHuColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. The two-letter uppercase suffix changes nothing in how it is
        ''' handled.
        ''' </summary>
        Public Property X802_O16OpzBG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzBGColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzBGColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzBGColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same read default and write truncation as the columns above.
        ''' </summary>
        Public Property X802_O16OpzRO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzROColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzROColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzROColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Last column in the O16 group. It is handled exactly like the others.
        ''' </summary>
        Public Property X802_O16OpzHR() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzHRColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O16OpzHRColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O16OpzHRColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column with the shared rules. Its value is independent of
        ''' X802_O36Rev2, which has its own column.
        ''' </summary>
        Public Property X802_O26Rev2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O26Rev2Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O26Rev2Column) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O26Rev2Column) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. Only the first character of the assigned text is kept.
        ''' </summary>
        Public Property X802_O36Opz1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O36Opz1Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O36Opz1Column) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O36Opz1Column) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Separate column from X802_O26Rev2, with the same one-character contract.
        ''' </summary>
        Public Property X802_O36Rev2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O36Rev2Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O36Rev2Column) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O36Rev2Column) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Boolean column in which False and DBNull are one state. Setting False stores DBNull, and
        ''' the getter maps DBNull back to False, so the only value ever written into the cell is
        ''' True.
        ''' </summary>
        Public Property X802_VersAccTrasf() As Boolean
            Get
                Try 
                    ' CType cannot turn DBNull into a Boolean and raises InvalidCastException,
                    ' which is caught below to give False.
                    Return CType(Me(Me.dtX802Dat.X802_VersAccTrasfColumn),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set 
                If value = False Then 
                    Me(Me.dtX802Dat.X802_VersAccTrasfColumn) = System.Convert.DBNull
                Else 
                    ' At this point value can only be True, because False took the DBNull branch
                    ' above.
                    Me(Me.dtX802Dat.X802_VersAccTrasfColumn) = value
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Decimal amount column in which zero means no value. Setting 0 stores DBNull and reads
        ''' back as 0. Any other amount, including a negative one, is stored unchanged: setting
        ''' -3.50 stores -3.50 and reads back as -3.50.
        ''' </summary>
        Public Property X802_X4ImpArt17ter_daCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4ImpArt17ter_daContColumn),Decimal)
                Catch e As InvalidCastException
                    ' The fallback is a Decimal zero, so callers summing these properties can add
                    ' unset cells without checking for null.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set 
                ' The comparison is numeric, so 0.00 also counts as zero and clears the cell.
                If value = 0 Then 
                    Me(Me.dtX802Dat.X802_X4ImpArt17ter_daContColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_X4ImpArt17ter_daContColumn) = value
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Decimal column with the same zero-as-DBNull contract as X802_X4ImpArt17ter_daCont.
        ''' </summary>
        Public Property X802_CalSez10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CalSez10Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set 
                If value = 0 Then 
                    Me(Me.dtX802Dat.X802_CalSez10Column) = System.Convert.DBNull
                Else 
                    ' Values are stored at full precision. Unlike the text setters, nothing is
                    ' truncated here.
                    Me(Me.dtX802Dat.X802_CalSez10Column) = value
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Filler column. One character at most is stored, and "" becomes DBNull.
        ''' </summary>
        Public Property X802_Filler16() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler16Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_Filler16Column) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_Filler16Column) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Second filler in this block, with identical handling.
        ''' </summary>
        Public Property X802_Filler17() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler17Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_Filler17Column) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_Filler17Column) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column. An unset cell reads as "".
        ''' </summary>
        Public Property X802_O17RevBe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O17RevBeColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O17RevBeColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O17RevBeColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Same single-character contract as X802_O17RevBe.
        ''' </summary>
        Public Property X802_O17RevDe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O17RevDeColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O17RevDeColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O17RevDeColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' One-character text column following the shared pattern.
        ''' </summary>
        Public Property X802_O17RevDk() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O17RevDkColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O17RevDkColumn) = System.Convert.DBNull
                Else 
                    Me(Me.dtX802Dat.X802_O17RevDkColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

        ''' <summary>
        ''' Last accessor in this part of the row class. It applies the same rules: DBNull reads as
        ''' "", "" writes as DBNull, and longer text keeps its first character.
        ''' </summary>
        Public Property X802_O17RevEl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O17RevElColumn),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set 
                If value = "" Then 
                    Me(Me.dtX802Dat.X802_O17RevElColumn) = System.Convert.DBNull
                Else 
                    ' For example, setting "EL" stores "E", which then reads back as "E".
                    Me(Me.dtX802Dat.X802_O17RevElColumn) = Left(value, 1)
                End If 
            End Set 
        End Property 

    End Class

End Class
