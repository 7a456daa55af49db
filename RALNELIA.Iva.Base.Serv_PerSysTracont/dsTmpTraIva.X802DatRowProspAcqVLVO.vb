Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits DataSetBase

    Partial Public Class X802DatRow
        Inherits DataRow

        ''' <summary>
        ''' This flag is stored as True or as a database null, never as False. A read cannot tell a
        ''' cleared flag from one that was never set. A query that tests the column for non-null
        ''' treats false as absent.
        ''' </summary>
        Public Property X802_X4AttSoc() As Boolean
            Get
                ' Nothing checks IsNull before this read. The code reads the cell and lets the
                ' conversion fail, so each read of an unset flag goes through the exception path
                ' instead of a branch.
                Try
                    ' An unset cell holds DBNull, and the VB conversion of DBNull to Boolean
                    ' throws InvalidCastException; the handler turns that into False. Only that
                    ' exception is caught. A deleted row or a column from another table still
                    ' throws out of the getter.
                    Return CType(Me(Me.dtX802Dat.X802_X4AttSocColumn), Boolean)
                Catch e As InvalidCastException
                    ' For example, a new row whose cell was never written reads False here. So
                    ' does a row whose flag was last set to False, since both leave DBNull in the
                    ' cell.
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Writing null instead of False keeps a single representation for "off", which the
                ' getter's fallback to False depends on.
                If (value = False) Then
                    ' Writing through the row indexer requires the column to accept DBNull.
                    ' Clearing a flag that is already null writes DBNull again rather than
                    ' skipping the write.
                    Me(Me.dtX802Dat.X802_X4AttSocColumn) = System.Convert.DBNull
                Else
                    ' Only True reaches this branch, so this setter never puts False into the
                    ' cell.
                    Me(Me.dtX802Dat.X802_X4AttSocColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This flag follows the same True-or-null rule as X802_X4AttSoc. An unset or unreadable
        ''' cell reads as False.
        ''' </summary>
        Public Property X802_X4Interpello() As Boolean
            Get
                ' A Boolean cell converts directly. Only a null cell, or one whose content cannot
                ' become a Boolean, takes the catch path.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_X4InterpelloColumn), Boolean)
                Catch e As InvalidCastException
                    ' Example: after X802_X4Interpello = False the cell is DBNull and this line
                    ' returns False. After X802_X4Interpello = True the cast succeeds and returns
                    ' True.
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Any write of False clears the cell rather than storing a value. That includes
                ' copying another row's unset flag into this one.
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_X4InterpelloColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4InterpelloColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_X4Firma keeps the True-or-null flag rule. False is written as DBNull, and a null or
        ''' unconvertible cell reads back as False.
        ''' </summary>
        Public Property X802_X4Firma() As Boolean
            Get
                Try
                    ' CType from Object uses the VB runtime conversion rather than a plain
                    ' unboxing cast. A cell holding the text "True" would therefore also convert.
                    Return CType(Me(Me.dtX802Dat.X802_X4FirmaColumn), Boolean)
                Catch e As InvalidCastException
                    ' A failed conversion is mapped to False with no rethrow. An unconvertible
                    ' cell therefore reads exactly like an unset flag.
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                ' Setting X802_X4Firma to True and then to False leaves the cell DBNull. That is
                ' the same state as a row where it was never set.
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_X4FirmaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4FirmaColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_X4a follows the True-or-null flag rule. Its getter and setter differ from
        ''' X802_X4Firma only in the column they address.
        ''' </summary>
        Public Property X802_X4a() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_X4aColumn), Boolean)
                Catch e As InvalidCastException
                    ' Returning False here does not write to the row. Reading a flag on a fresh
                    ' row leaves the cell DBNull.
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    ' Clearing uses the same row indexer as a normal write. The table's
                    ' column-change events fire for a cleared flag just as for a True write.
                    Me(Me.dtX802Dat.X802_X4aColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4aColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_X4b is the same flag pattern on its own column. Nothing in these properties links
        ''' X4a, X4b and X4c to each other.
        ''' </summary>
        Public Property X802_X4b() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_X4bColumn), Boolean)
                Catch e As InvalidCastException
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_X4bColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4bColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_X4c is another True-or-null flag. Setting it has no effect on the other X4 flags.
        ''' </summary>
        Public Property X802_X4c() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_X4cColumn), Boolean)
                Catch e As InvalidCastException
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_X4cColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4cColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_NoCreIva is a True-or-null flag with the same getter and setter shape as the X4
        ''' flags. False is never stored.
        ''' </summary>
        Public Property X802_NoCreIva() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_NoCreIvaColumn), Boolean)
                Catch e As InvalidCastException
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_NoCreIvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_NoCreIvaColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This amount is stored as a non-zero Decimal or as a database null. Reading null gives 0,
        ''' so a stored zero and a missing amount read the same.
        ''' </summary>
        Public Property X802_AcqBeniAmm() As Decimal
            Get
                ' The fallback here is 0, not False. A DBNull cell fails the Decimal conversion
                ' and the catch returns 0.
                Try
                    ' A cell value too large for Decimal raises OverflowException, which is not
                    ' caught here and reaches the caller.
                    Return CType(Me(Me.dtX802Dat.X802_AcqBeniAmmColumn), Decimal)
                Catch e As InvalidCastException
                    ' Example: a cell holding 1250.75 returns 1250.75 from the Try. A DBNull cell
                    ' returns 0 from this line, and so does a cell holding non-numeric text such
                    ' as "abc".
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality ignores scale, so 0, 0.00 and -0.0 all become null. Any other
                ' value, including a negative such as -15.30, is stored unchanged.
                If (value = 0) Then
                    ' After this line IsNull on the column returns True. Code that tests IsNull
                    ' therefore sees a zero amount as missing.
                    Me(Me.dtX802Dat.X802_AcqBeniAmmColumn) = System.Convert.DBNull
                Else
                    ' Decimal keeps its scale, so setting 10.50 stores 10.50 rather than 10.5.
                    Me(Me.dtX802Dat.X802_AcqBeniAmmColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This amount uses the same zero-to-null rule as X802_AcqBeniAmm. Setting it to 0.00
        ''' clears the column.
        ''' </summary>
        Public Property X802_AcqBeniAmmImp() As Decimal
            Get
                Try
                    ' Only InvalidCastException becomes 0 here. An OverflowException from an
                    ' out-of-range cell still propagates, as it does for X802_AcqBeniAmm.
                    Return CType(Me(Me.dtX802Dat.X802_AcqBeniAmmImpColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' For example, 0.00 equals 0 and clears the cell, while 0.001 is not zero and is
                ' stored as given.
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AcqBeniAmmImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AcqBeniAmmImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_CesBeniAmmImp keeps the zero-to-null amount rule. 0 is written as DBNull and a null
        ''' cell reads back as 0.
        ''' </summary>
        Public Property X802_CesBeniAmmImp() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_CesBeniAmmImpColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Because zero and null are merged, this property cannot record an explicit zero.
                ' A row set to 0 and a row never set hold the same DBNull.
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_CesBeniAmmImpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CesBeniAmmImpColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_OpEffNormaArt17 is a zero-to-null amount on its own column. Nothing here derives it
        ''' from the other amounts.
        ''' </summary>
        Public Property X802_OpEffNormaArt17() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_OpEffNormaArt17Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_OpEffNormaArt17Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_OpEffNormaArt17Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_ImpBeniAmmAnnua and X802_ImpBeniAmmPrec each map a separate column with the
        ''' zero-to-null rule. Neither is computed from the other, and nothing here adds them up.
        ''' </summary>
        Public Property X802_ImpBeniAmmAnnua() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_ImpBeniAmmAnnuaColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_ImpBeniAmmAnnuaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_ImpBeniAmmAnnuaColumn) = value
                End If
            End Set
        End Property

        Public Property X802_ImpBeniAmmPrec() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_ImpBeniAmmPrecColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_ImpBeniAmmPrecColumn) = System.Convert.DBNull
                Else
                    ' Negative amounts reach this branch and keep their sign. Only an exact zero
                    ' is turned into DBNull.
                    Me(Me.dtX802Dat.X802_ImpBeniAmmPrecColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_ImpBeniStudi is a zero-to-null amount. Setting 0 clears it, and a null cell reads
        ''' back as 0.
        ''' </summary>
        Public Property X802_ImpBeniStudi() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_ImpBeniStudiColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_ImpBeniStudiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_ImpBeniStudiColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_OpNoSoggEstero keeps the zero-to-null rule on its own column.
        ''' </summary>
        Public Property X802_OpNoSoggEstero() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_OpNoSoggEsteroColumn), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_OpNoSoggEsteroColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_OpNoSoggEsteroColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_IvaOpNoImpPrec keeps the zero-to-null rule. Its getter turns a DBNull cell into 0
        ''' through the InvalidCastException catch.
        ''' </summary>
        Public Property X802_IvaOpNoImpPrec() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_IvaOpNoImpPrecColumn), Decimal)
                Catch e As InvalidCastException
                    ' Example: a row where X802_IvaOpNoImpPrec was set to 0, or never set, returns
                    ' 0 here. A row set to 87.40 returns 87.40 from the Try instead.
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_IvaOpNoImpPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_IvaOpNoImpPrecColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This amount uses the same zero-to-null rule as the other amounts. A null cell reads back
        ''' as 0.
        ''' </summary>
        Public Property X802_R3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_R3Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_R3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_R3Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_R4 has the same zero-to-null rule as X802_R3, on a separate column. Setting one
        ''' does not affect the other.
        ''' </summary>
        Public Property X802_R4() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_R4Column), Decimal)
                Catch e As InvalidCastException
                    Return CType(0, Decimal)
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    ' A zero here clears only the X802_R4 column. X802_R3 keeps whatever it held.
                    Me(Me.dtX802Dat.X802_R4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_R4Column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This flag follows the True-or-null rule of the X4 flags, although it is declared after
        ''' the amounts.
        ''' </summary>
        Public Property X802_RipVO() As Boolean
            Get
                ' The read path matches the X4 flags: a Boolean conversion, with False returned
                ' when the conversion throws InvalidCastException.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_RipVOColumn), Boolean)
                Catch e As InvalidCastException
                    Return CType(False, Boolean)
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_RipVOColumn) = System.Convert.DBNull
                Else
                    ' As in every Boolean setter in this file, this branch receives only True, so
                    ' the stored value is always True or DBNull.
                    Me(Me.dtX802Dat.X802_RipVOColumn) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' This option code is stored as its first character or as a database null. Reading a null
        ''' cell returns "" rather than Nothing, so callers can compare the result to "" without a
        ''' Nothing check.
        ''' </summary>
        Public Property X802_O1Opz1() As String
            Get
                Try
                    ' The VB conversion of DBNull to String throws InvalidCastException, so this
                    ' cast fails for every unset code and the handler supplies "". A non-string
                    ' cell, such as a number, comes back as its text.
                    Return CType(Me(Me.dtX802Dat.X802_O1Opz1Column), String)
                Catch e As InvalidCastException
                    ' Example: after X802_O1Opz1 = Nothing the cell is DBNull and this line
                    ' returns "". After X802_O1Opz1 = "B" the cast succeeds and returns "B".
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                ' VB's "=" treats Nothing as equal to "", so both Nothing and an empty argument
                ' clear the column. A single space is not empty and is stored as " ".
                If (value = "") Then
                    ' Clearing to DBNull is what lets a set of "" read back as "" through the
                    ' getter's catch.
                    Me(Me.dtX802Dat.X802_O1Opz1Column) = System.Convert.DBNull
                Else
                    ' Only the first character is kept: "AB" is stored as "A" and reads back as
                    ' "A". The getter does not truncate, so a longer value placed in the cell by
                    ' other code reads back whole.
                    Me(Me.dtX802Dat.X802_O1Opz1Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This code uses the same first-character truncation and empty-to-null rule as
        ''' X802_O1Opz1.
        ''' </summary>
        Public Property X802_O2Opz1() As String
            Get
                ' The read path matches X802_O1Opz1: a String conversion, with "" returned for a
                ' null cell.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O2Opz1Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O2Opz1Column) = System.Convert.DBNull
                Else
                    ' The value is not empty in this branch, so Left returns exactly one
                    ' character. For example, "12" is stored as "1".
                    Me(Me.dtX802Dat.X802_O2Opz1Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' This code uses the same one-character, empty-to-null rule. Setting Nothing or "" clears
        ''' it, and it reads back as "".
        ''' </summary>
        Public Property X802_O2Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O2Rev2Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O2Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O2Rev2Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O3Rin1 is a one-character code. Non-empty input is cut to its first character, and
        ''' Nothing or "" clears the column.
        ''' </summary>
        Public Property X802_O3Rin1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O3Rin1Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                ' A leading space counts as content. " X" is not "", so the single character
                ' stored is the space.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O3Rin1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O3Rin1Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O3Rev2 follows the one-character, empty-to-null rule. Its setter writes only its
        ''' own column.
        ''' </summary>
        Public Property X802_O3Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O3Rev2Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O3Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O3Rev2Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O3Rin1, X802_O3Rev2, X802_O3Opz3, X802_O3Rev4, X802_O3Opz5 and X802_O3Rev6 each map
        ''' a separate column. No setter in the group reads or changes another member.
        ''' </summary>
        Public Property X802_O3Opz3() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O3Opz3Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O3Opz3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O3Opz3Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O3Rev4 keeps the first-character truncation. "YES" is stored as "Y".
        ''' </summary>
        Public Property X802_O3Rev4() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O3Rev4Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O3Rev4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O3Rev4Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O3Opz5 reads "" for a null cell and stores at most one character.
        ''' </summary>
        Public Property X802_O3Opz5() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O3Opz5Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O3Opz5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O3Opz5Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O3Rev6 uses the same empty-to-null rule. Assigning Nothing clears the cell, so a
        ''' later read returns "".
        ''' </summary>
        Public Property X802_O3Rev6() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O3Rev6Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O3Rev6Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O3Rev6Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O4Opz1 is a one-character code with the same truncation and clearing rules as the
        ''' O1 to O3 codes.
        ''' </summary>
        Public Property X802_O4Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O4Opz1Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O4Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O4Opz1Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O4Rev2 follows the one-character, empty-to-null rule on its own column.
        ''' </summary>
        Public Property X802_O4Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O4Rev2Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O4Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O4Rev2Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O5Opz1 and X802_O5Rev2 below use the same code rule. Each is set independently.
        ''' </summary>
        Public Property X802_O5Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O5Opz1Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O5Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O5Opz1Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O5Rev2 returns "" when its cell is null or cannot be converted to a String.
        ''' </summary>
        Public Property X802_O5Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O5Rev2Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O5Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O5Rev2Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O6Opz1 keeps the first-character truncation. A multi-character argument loses
        ''' everything after its first character.
        ''' </summary>
        Public Property X802_O6Opz1() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O6Opz1Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O6Opz1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O6Opz1Column) = Left(value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' X802_O6Rev2 is the last code property in this file. It has the same empty-to-null and
        ''' one-character rules as the others.
        ''' </summary>
        Public Property X802_O6Rev2() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O6Rev2Column), String)
                Catch e As InvalidCastException
                    Return CType("", String)
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O6Rev2Column) = System.Convert.DBNull
                Else
                    ' The truncation happens before the write, so this property never puts more
                    ' than one character into the column.
                    Me(Me.dtX802Dat.X802_O6Rev2Column) = Left(value, 1)
                End If
            End Set
        End Property

    End Class

End Class
