Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits DataSetBase


    Partial Public Class X801AnagraRow
        Inherits DataRow

        ''' <summary>
        ''' Every property in this class uses the same pair of rules. The getter turns a null cell
        ''' into a typed empty value, and the setter turns that same empty value back into DBNull.
        ''' Reading a property and assigning the result back therefore keeps a null cell null. It
        ''' also keeps any stored text that already fits the width, here 5 characters.
        ''' </summary>
        Public Property X801_CapResInc2() As String
            Get
                ' The cell is chosen by the DataColumn object that dtX801Anagra exposes, not by a
                ' column name, so renaming the column's caption or name string does not affect
                ' this lookup.
                Try
                    ' Reading a null cell makes the cast throw InvalidCastException, which is
                    ' caught so that a null reads back as "". Any other exception raised by the
                    ' row access is not caught and reaches the caller.
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc2Column),String)
                Catch e As InvalidCastException
                    ' The getter returns "", and "" is also the value the setter tests for. That
                    ' makes "" the one text value that means null in both directions, so callers
                    ' can test for emptiness without touching DBNull.
                    Return ""
                End Try
            End Get
            Set
                ' In Visual Basic, comparing Nothing with "" gives True, so both Nothing and an
                ' empty string are stored as DBNull, and the getter returns "" for either.
                If value = "" Then
                    ' Convert.DBNull is the same object as DBNull.Value, the marker a DataRow uses
                    ' for a null cell. Writing it is how the row records that the field is empty,
                    ' and a later IsNull check on this column sees it.
                    Me(Me.dtX801Anagra.X801_CapResInc2Column) = System.Convert.DBNull
                Else
                    ' Left keeps at most the field width and returns shorter text whole. A
                    ' 7-character value is stored as its first 5 characters, and "123" stays
                    ' "123". Over-long text is cut without any error, so length checks have to
                    ' happen before assignment.
                    Me(Me.dtX801Anagra.X801_CapResInc2Column) = Left(value, 5)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is the 30-character text field of the Inc2 set. It shares its width with IndResInc3
        ''' and IndResInc4, so a value moved between those sets is never cut differently.
        ''' </summary>
        Public Property X801_IndResInc2() As String
            Get
                ' The same Try shape appears in every getter. The only exception it absorbs is the
                ' failed cast from a null cell.
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc2Column),String)
                Catch e As InvalidCastException
                    ' For example, after X801_IndResInc2 = "" the cell holds DBNull, the cast
                    ' throws, and this line returns "" again.
                    Return ""
                End Try
            End Get
            Set
                ' Only the exact empty string clears the cell. A value made only of spaces is
                ' kept, cut to 30 characters, and not stored as null.
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResInc2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndResInc2Column) = Left(value, 30)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Filler09 (4 characters) and Filler10 (10 characters) close the Inc2 set. The same
        ''' 4-then-10 pair reappears as Filler11 and Filler12 after the Inc3 fields, and as Filler13
        ''' and Filler14 after the Inc4 fields.
        ''' </summary>
        Public Property X801_Filler09() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler09Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                ' The filler is tested for "" before Left, so an empty filler is never stored as
                ' an empty string.
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler09Column) = System.Convert.DBNull
                Else
                    ' Filler columns follow the same rule as data fields: empty text becomes null,
                    ' and anything else keeps at most 4 characters.
                    Me(Me.dtX801Anagra.X801_Filler09Column) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is the last property of the Inc2 set. The next property, a Boolean flag, starts the
        ''' Inc3 set.
        ''' </summary>
        Public Property X801_Filler10() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler10Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler10Column) = System.Convert.DBNull
                Else
                    ' A 12-character filler value keeps its first 10 characters. A shorter one is
                    ' stored unchanged, with no padding to the width.
                    Me(Me.dtX801Anagra.X801_Filler10Column) = Left(value, 10)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The flag and fields of the third representative start here. The fourth repeats the same
        ''' pattern from VarResI4 on.
        ''' </summary>
        Public Property X801_VarResI3() As Boolean
            Get
                ' When the flag cell is null, CType to Boolean throws InvalidCastException, and
                ' the handler below turns that into False.
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI3Column),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                ' False is stored as null, so a stored False and a flag that was never set both
                ' read back as False. This setter never writes False into the column.
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarResI3Column) = System.Convert.DBNull
                Else
                    ' Only True reaches this assignment, so any non-null value this setter writes
                    ' into the flag column is True.
                    Me(Me.dtX801Anagra.X801_VarResI3Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The code is neither trimmed nor changed to upper case. Leading spaces therefore use part
        ''' of the 16-character width: "  ABC" is stored with its two spaces.
        ''' </summary>
        Public Property X801_CodFisInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodFisInc3Column) = System.Convert.DBNull
                Else
                    ' The width is 16, so a 17-character value loses its last character with no
                    ' error.
                    Me(Me.dtX801Anagra.X801_CodFisInc3Column) = Left(value, 16)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The surname field is 38 characters wide. A 40-character input keeps characters 1 through
        ''' 38 and silently drops the last two.
        ''' </summary>
        Public Property X801_CognomeInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeInc3Column) = Left(value, 38)
                End If
            End Set
        End Property
        ''' <summary>
        ''' NomeInc4 and NomeInc5 also use a width of 20, so the first-name field behaves the same
        ''' in every set.
        ''' </summary>
        Public Property X801_NomeInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeInc3Column) = Left(value, 20)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Any first character is accepted, because no list of allowed letters is checked. An input
        ''' of " F" is stored as a single space, not as "F".
        ''' </summary>
        Public Property X801_SessoInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoInc3Column) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, so a value such as "FX" is stored as "F".
                    Me(Me.dtX801Anagra.X801_SessoInc3Column) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Date fields have no width limit. The stored value keeps any time part it carries, so a
        ''' birth date set to 10:30 on some day reads back with 10:30, not midnight.
        ''' </summary>
        Public Property X801_DatNasInc3() As Date
            Get
                ' A null cell makes CType to Date throw InvalidCastException, which the handler
                ' below catches.
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc3Column),Date)
                Catch e As InvalidCastException
                    ' The getter returns the same marker the setter treats as empty, so writing
                    ' back a value that was just read keeps a null cell null.
                    Return New Date(0)
                End Try
            End Get
            Set
                ' New Date(0) is the minimum Date, midnight on January 1 of year 1, and serves as
                ' the "no date" marker. Only that exact value clears the cell. Any other time on
                ' the same day is stored as a real date.
                If value = New Date(0) Then
                    Me(Me.dtX801Anagra.X801_DatNasInc3Column) = System.Convert.DBNull
                Else
                    ' DateTime equality compares ticks only, not Kind. A Date built from tick 0
                    ' with any Kind therefore also counts as the empty marker and never reaches
                    ' this line.
                    Me(Me.dtX801Anagra.X801_DatNasInc3Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' CodComNasInc3 and CodComResInc3 both use a width of 4. A 5-character input to either
        ''' keeps its first 4 characters.
        ''' </summary>
        Public Property X801_CodComNasInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasInc3Column) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The text is cut to 28 characters, the same width ComResInc3 uses.
        ''' </summary>
        Public Property X801_ComNasInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasInc3Column) = Left(value, 28)
                End If
            End Set
        End Property
        ''' <summary>
        ''' ProResInc3 uses the same 2-character width.
        ''' </summary>
        Public Property X801_ProNasInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasInc3Column) = System.Convert.DBNull
                Else
                    ' A longer value keeps only its first two characters instead of being
                    ' rejected.
                    Me(Me.dtX801Anagra.X801_ProNasInc3Column) = Left(value, 2)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Decimal equality ignores scale, so 0.00 and 0 compare equal. Setting 0.00 therefore
        ''' clears the cell just as 0 does.
        ''' </summary>
        Public Property X801_TipoSoggInc3() As Decimal
            Get
                Try
                    ' A null cell fails CType to Decimal and is read back as 0 by the handler
                    ' below.
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc3Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Zero is the "no value" marker here. Setting 0 clears the cell, so the column can
                ' never hold a real 0, and a null cell reads back as 0.
                If value = CType(0,Decimal) Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc3Column) = System.Convert.DBNull
                Else
                    ' Unlike the text fields, numbers are stored without any width or range limit.
                    Me(Me.dtX801Anagra.X801_TipoSoggInc3Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This 4-character code field for residence sits between TipoSoggInc3 and ComResInc3,
        ''' matching the birth-side order CodComNas, ComNas, ProNas.
        ''' </summary>
        Public Property X801_CodComResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComResInc3Column) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The text is cut to 28 characters. A 31-character value loses its last 3 characters.
        ''' </summary>
        Public Property X801_ComResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComResInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ComResInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComResInc3Column) = Left(value, 28)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The text is cut to 2 characters. For example, "ABC" is stored as "AB".
        ''' </summary>
        Public Property X801_ProResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProResInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ProResInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProResInc3Column) = Left(value, 2)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The 5-character field of the Inc3 set keeps its value as text, so leading zeros are
        ''' preserved: "00123" reads back as "00123".
        ''' </summary>
        Public Property X801_CapResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapResInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CapResInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CapResInc3Column) = Left(value, 5)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The 30-character field of the Inc3 set. Only an exact "" clears it.
        ''' </summary>
        Public Property X801_IndResInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndResInc3Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_IndResInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndResInc3Column) = Left(value, 30)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This 4-character filler is the first of the pair that closes the Inc3 set.
        ''' </summary>
        Public Property X801_Filler11() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler11Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler11Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler11Column) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' This 10-character filler is the last property of the Inc3 set. The next property is the
        ''' flag that opens the Inc4 set.
        ''' </summary>
        Public Property X801_Filler12() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Filler12Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_Filler12Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler12Column) = Left(value, 10)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The Inc4 flag follows the same False-as-null rule as VarResI3. After setting it True and
        ''' then False, the cell ends up null.
        ''' </summary>
        Public Property X801_VarResI4() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarResI4Column),Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarResI4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarResI4Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' The fourth representative's text widths match the third's: 16, 38, 20, 1, 4, 28, 2 and 4
        ''' characters, in property order from CodFis to CodComRes.
        ''' </summary>
        Public Property X801_CodFisInc4() As String
            Get
                ' The getter shape here is the same as in the Inc3 fields, so a null cell in any
                ' Inc4 text column reads back as "".
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodFisInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisInc4Column) = Left(value, 16)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The surname field is 38 characters wide, as in the Inc3 and Inc5 sets.
        ''' </summary>
        Public Property X801_CognomeInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CognomeInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeInc4Column) = Left(value, 38)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The first-name field is 20 characters wide. A 25-character value loses its last 5
        ''' characters.
        ''' </summary>
        Public Property X801_NomeInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_NomeInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeInc4Column) = Left(value, 20)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Only the first character is kept. An input of "M" is stored unchanged.
        ''' </summary>
        Public Property X801_SessoInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_SessoInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoInc4Column) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The Inc4 birth date is read with the same cast-and-catch pattern as DatNasInc3.
        ''' </summary>
        Public Property X801_DatNasInc4() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasInc4Column),Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                ' This uses the same New Date(0) marker as the third representative's birth date,
                ' so both read back identically when unset.
                If value = New Date(0) Then
                    Me(Me.dtX801Anagra.X801_DatNasInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasInc4Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This 4-character code field is checked for "" first, so assigning Nothing also leaves
        ''' the cell null.
        ''' </summary>
        Public Property X801_CodComNasInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComNasInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasInc4Column) = Left(value, 4)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The text is cut to 28 characters, like ComNasInc3.
        ''' </summary>
        Public Property X801_ComNasInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ComNasInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasInc4Column) = Left(value, 28)
                End If
            End Set
        End Property
        ''' <summary>
        ''' The text is cut to 2 characters. A single-character input is stored unchanged, with no
        ''' padding.
        ''' </summary>
        Public Property X801_ProNasInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_ProNasInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasInc4Column) = Left(value, 2)
                End If
            End Set
        End Property
        ''' <summary>
        ''' For example, setting 3 stores 3. Setting 0 afterwards clears the cell, and the getter
        ''' then returns 0 again.
        ''' </summary>
        Public Property X801_TipoSoggInc4() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TipoSoggInc4Column),Decimal)
                Catch e As InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The literal CType(0, Decimal) is compared by value, so any Decimal zero,
                ' whatever its scale, takes the DBNull branch.
                If value = CType(0,Decimal) Then
                    Me(Me.dtX801Anagra.X801_TipoSoggInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoSoggInc4Column) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' This is the last property of the Inc4 set in this partial file. The set continues with
        ''' X801_ComResInc4 in the other partial declaration of this class shown in the document.
        ''' </summary>
        Public Property X801_CodComResInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComResInc4Column),String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX801Anagra.X801_CodComResInc4Column) = System.Convert.DBNull
                Else
                    ' The text is cut to 4 characters, the same width CodComNasInc4 uses.
                    Me(Me.dtX801Anagra.X801_CodComResInc4Column) = Left(value, 4)
                End If
            End Set
        End Property
    End Class

End Class
