Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_Interface
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X802DatRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Reverse-charge flag for one member state, held as a single character; a null cell
        ''' reads back as "".
        ''' </summary>
        Public Property X802_O17RevEs() As String
            Get
                ' Only InvalidCastException is caught. Other failures of the row indexer still
                ' reach the caller, such as DeletedRowInaccessibleException when the row has been
                ' deleted. A missing flag is therefore never mixed up with a row that can't be
                ' read.
                Try
                    ' Converting a DBNull cell to String raises InvalidCastException, so a
                    ' null cell ends in the Catch below and is never returned as Nothing.
                    Return CType(Me(Me.dtX802Dat.X802_O17RevEsColumn), String)
                Catch e As System.InvalidCastException
                    ' An empty string is also the value the setter treats as "no flag", so
                    ' reading a null and writing it back leaves the cell null.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' In Visual Basic, Nothing compares equal to "", so both Nothing and "" clear
                ' the cell to DBNull.
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevEsColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is stored: "SI" is written as "S". A single
                    ' space is not equal to "", so it is stored rather than cleared.
                    Me(Me.dtX802Dat.X802_O17RevEsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same read and write rules as X802_O17RevEs; every flag property from here through
        ''' X802_O35Rev2 follows them.
        ''' </summary>
        Public Property X802_O17RevFr() As String
            Get
                ' The getter returns whatever text the cell holds and does not truncate it, so a
                ' value put into the row without this setter still reads back whole. For example,
                ' "NO" loaded straight into the cell reads back as "NO", not "N".
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevFrColumn), String)
                Catch e As System.InvalidCastException
                    ' Reading never writes to the row. The catch only supplies the default, so a
                    ' null cell stays null and a read does not change the row's state.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                ' The empty test has to come before Left. Left("", 1) gives "", so without this
                ' branch an empty input would be stored as an empty string, which the row keeps
                ' apart from DBNull.
                If (value = "") Then
                    ' Writing through the row indexer raises the table's ColumnChanging and
                    ' ColumnChanged events, so handlers see a cleared flag as a change to DBNull.
                    Me(Me.dtX802Dat.X802_O17RevFrColumn) = System.Convert.DBNull
                Else
                    ' A one-letter input such as "S" passes through Left unchanged, so
                    ' single-letter flags are stored exactly as given and only longer text is
                    ' shortened.
                    Me(Me.dtX802Dat.X802_O17RevFrColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Round trip for this flag and the ones after it: set "N" and read "N"; set "No" and read
        ''' "N"; set Nothing and read "".
        ''' </summary>
        Public Property X802_O17RevIe() As String
            Get
                Try
                    ' Under Option Strict Off, CType turns a non-null cell of another type into
                    ' its text instead of throwing, so a numeric cell holding 1 comes back as "1"
                    ' and only DBNull reaches the catch.
                    Return CType(Me(Me.dtX802Dat.X802_O17RevIeColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevIeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevIeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevLu() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevLuColumn), String)
                Catch e As System.InvalidCastException
                    ' Callers get "" rather than Nothing for an unset flag, so string members such
                    ' as Length or ToUpper can be called on the result without a null check.
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevLuColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevLuColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevNl() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevNlColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevNlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevNlColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevPt() As String
            Get
                Try
                    ' The indexer reads the row's default version. During an edit begun with
                    ' BeginEdit, the getter therefore already returns the value just given to the
                    ' setter, before EndEdit commits it.
                    Return CType(Me(Me.dtX802Dat.X802_O17RevPtColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevPtColumn) = System.Convert.DBNull
                Else
                    ' Inside an edit begun with BeginEdit, the stored character is only proposed:
                    ' CancelEdit discards it and EndEdit commits it.
                    Me(Me.dtX802Dat.X802_O17RevPtColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevAt() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevAtColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevAtColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevAtColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevFi() As String
            Get
                Try
                    ' After RejectChanges on a modified row, the getter reports the restored
                    ' earlier value, and a null restored that way reads as "" again.
                    Return CType(Me(Me.dtX802Dat.X802_O17RevFiColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevFiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevFiColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevSe() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevSeColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevSeColumn) = System.Convert.DBNull
                Else
                    ' Whitespace is not trimmed before Left, so " S" is stored as a single space
                    ' and not as "S".
                    Me(Me.dtX802Dat.X802_O17RevSeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevCy() As String
            Get
                Try
                    ' Setting a flag to the value it already holds still writes the cell, because
                    ' the setter does not compare with the old value first.
                    Return CType(Me(Me.dtX802Dat.X802_O17RevCyColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevCyColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevCyColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevEe() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevEeColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevEeColumn) = System.Convert.DBNull
                Else
                    ' Neither accessor changes letter case: "s" is stored and read back as "s", so
                    ' a caller comparing with "S" must match case itself.
                    Me(Me.dtX802Dat.X802_O17RevEeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevLv() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevLvColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevLvColumn) = System.Convert.DBNull
                Else
                    ' Left is the Visual Basic string function, which returns the whole string
                    ' when it is shorter than the length asked for, so no length check is needed
                    ' before the cut.
                    Me(Me.dtX802Dat.X802_O17RevLvColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevLt() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevLtColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevLtColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevLtColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevMt() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevMtColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevMtColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevMtColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevPl() As String
            Get
                Try
                    ' The getter reads the column on every call, so a change made to this cell
                    ' through the row by any other code shows up at once.
                    Return CType(Me(Me.dtX802Dat.X802_O17RevPlColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevPlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevPlColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevCz() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevCzColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    ' Outside BeginEdit, a write to an Unchanged row that belongs to a table moves
                    ' its RowState to Modified, whether the flag is being set or cleared.
                    Me(Me.dtX802Dat.X802_O17RevCzColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevCzColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevSk() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevSkColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevSkColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevSkColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevSi() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevSiColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevSiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevSiColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevHu() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevHuColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevHuColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevHuColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevBG() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevBGColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevBGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevBGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevRO() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevROColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevROColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevROColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X802_O17RevHR() As String
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O17RevHRColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O17RevHRColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O17RevHRColumn) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Also a one-character flag, with the same null and truncation rules as the
        ''' member-state flags above.
        ''' </summary>
        Public Property X802_O35Rev2() As String
            Get
                ' The catch is what lets this flag read as "" on any row whose cell holds DBNull,
                ' for example a row added without a value in this column.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_O35Rev2Column), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    ' Each property touches only its own column, so clearing this flag leaves the
                    ' member-state flags of the row as they are.
                    Me(Me.dtX802Dat.X802_O35Rev2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O35Rev2Column) = Left(value, 1)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Amount column where zero and null are the same value: a null cell reads as 0, and
        ''' writing 0 stores null.
        ''' </summary>
        Public Property X802_F24_Studi() As Decimal
            Get
                ' Under Option Strict Off the cast also accepts cells of other numeric types, so
                ' an Integer cell holding 12 reads as 12D instead of falling into the catch.
                Try
                    ' A DBNull cell, or any value the Decimal cast rejects, raises
                    ' InvalidCastException and falls through to the default below.
                    Return CType(Me(Me.dtX802Dat.X802_F24_StudiColumn), Decimal)
                Catch e As System.InvalidCastException
                    ' Nothing for a Decimal is 0D, so a null cell reads back as 0.
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Comparing with Nothing compares with 0D, so 0, 0.00 and -0 all clear the
                ' cell. A stored zero therefore can't be told apart from an empty one.
                ' Non-zero values, negative ones included (for example -12.50), are stored as
                ' given.
                If (value = Nothing) Then
                    ' Because a zero is stored as null, copying an amount with
                    ' target.X802_F24_Studi = source.X802_F24_Studi leaves the target null
                    ' whenever the source holds 0 or is null.
                    Me(Me.dtX802Dat.X802_F24_StudiColumn) = System.Convert.DBNull
                Else
                    ' Any non-zero Decimal takes this branch, however small: 0.01 is stored as
                    ' 0.01 and reads back as 0.01.
                    Me(Me.dtX802Dat.X802_F24_StudiColumn) = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Same null and zero rules as X802_F24_Studi; every amount property from here through
        ''' X802_F29c4Man follows them.
        ''' </summary>
        Public Property X802_F25_Studi_c1() As Decimal
            Get
                ' Adding X802_F25_Studi_c1, c2 and c3 through these getters counts a null cell as
                ' 0: cells of 10.50, null and 2.00 add up to 12.50.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_F25_Studi_c1Column), Decimal)
                Catch e As System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX802Dat.X802_F25_Studi_c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F25_Studi_c1Column) = value
                End If
            End Set
        End Property
        Public Property X802_F25_Studi_c2() As Decimal
            Get
                ' Reading a null amount returns 0 without writing it back, so the cell stays
                ' DBNull until a non-zero value is assigned.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_F25_Studi_c2Column), Decimal)
                Catch e As System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX802Dat.X802_F25_Studi_c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F25_Studi_c2Column) = value
                End If
            End Set
        End Property
        Public Property X802_F25_Studi_c3() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX802Dat.X802_F25_Studi_c3Column), Decimal)
                Catch e As System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX802Dat.X802_F25_Studi_c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F25_Studi_c3Column) = value
                End If
            End Set
        End Property
        Public Property X802_F26_Studi() As Decimal
            Get
                ' The Try guards only the read. The setter has no handler, so any error raised
                ' while storing a value reaches the caller as it is.
                Try
                    Return CType(Me(Me.dtX802Dat.X802_F26_StudiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX802Dat.X802_F26_StudiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F26_StudiColumn) = value
                End If
            End Set
        End Property
        Public Property X802_F27_Studi() As Decimal
            Get
                Try
                    ' A cell of another numeric type is converted. A Double too large for Decimal,
                    ' such as 1E+30, raises OverflowException, which is not caught here.
                    Return CType(Me(Me.dtX802Dat.X802_F27_StudiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX802Dat.X802_F27_StudiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F27_StudiColumn) = value
                End If
            End Set
        End Property
        Public Property X802_F29c4Man() As Decimal
            Get
                Try
                    ' This property can't show whether the cell is null, since it returns 0 both
                    ' for a null cell and after 0 was written. DataRow.IsNull on the column tells
                    ' the two apart.
                    Return CType(Me(Me.dtX802Dat.X802_F29c4ManColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = Nothing) Then
                    Me(Me.dtX802Dat.X802_F29c4ManColumn) = System.Convert.DBNull
                Else
                    ' After this write, the getter returns the same amount: set 250.00 and get
                    ' 250.00. Only zero changes on the round trip, coming back as 0 from a null
                    ' cell.
                    Me(Me.dtX802Dat.X802_F29c4ManColumn) = value
                End If
            End Set
        End Property
    End Class


    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X803VBDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


        ''' <summary>
        ''' Column references for the X803VB table. They stay Nothing until InitVars runs, and
        ''' every lookup through them depends on that call.
        ''' </summary>
        Private dcX803_DBIVA2023TCO As System.Data.DataColumn
        ''' <summary>
        ''' InitVars fills each of these references from the column with the same name.
        ''' </summary>
        Private dcX803_FLAG As System.Data.DataColumn
        Private dcX803_Chiave As System.Data.DataColumn
        Private dcX803_CodFis As System.Data.DataColumn
        Private dcX803_SubIns As System.Data.DataColumn
        Private dcX803_TipoDich As System.Data.DataColumn
        Private dcX803_Simulazione As System.Data.DataColumn
        Private dcX803_CodFiscale As System.Data.DataColumn
        Private dcX803_FisEst As System.Data.DataColumn
        Private dcX803_Denom1 As System.Data.DataColumn
        Private dcX803_CodRapp As System.Data.DataColumn
        Private dcX803_DesRapp As System.Data.DataColumn

        ''' <summary>
        ''' Builds the table under the name "X803VB" and creates its columns through InitClass.
        ''' </summary>
        Friend Sub New()
            ' The name is given before InitClass runs, so the columns InitClass works with belong
            ' to a table already named X803VB.
            MyBase.New("X803VB")
            ' InitClass runs before the two assignments below. While it runs, NomeDatabase and
            ' OrdineAggiornamento still hold whatever the base constructor left in them.
            Me.InitClass()
            Me.NomeDatabase = ""
            ' Both constructors set NomeDatabase and OrdineAggiornamento to the same values,
            ' so a table starts with the same settings whichever path built it.
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Takes only the name of the given table. No columns or rows are copied and InitClass
        ''' is not run, so the column fields hold nothing until InitVars runs on a table that
        ''' already has these columns.
        ''' </summary>
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' TableName is read while the base-constructor argument is built, so a Nothing table
            ' fails here with NullReferenceException before this table is set up.
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Looks up each column by name. The DataColumnCollection indexer returns Nothing for a
        ''' name it doesn't hold, so a missing column leaves its field Nothing without raising
        ''' an error. The call must come after the columns have been added.
        ''' </summary>
        Friend Sub InitVars()
            ' DataColumnCollection name lookup falls back to a case-insensitive match, so a column
            ' named x803_dbiva2023tco would still be picked up for this field.
            Me.dcX803_DBIVA2023TCO = MyBase.Columns("X803_DBIVA2023TCO")
            Me.dcX803_FLAG = MyBase.Columns("X803_FLAG")
            Me.dcX803_Chiave = MyBase.Columns("X803_Chiave")
            ' InitVars does not check what the lookups return. A field left Nothing causes no
            ' error here, only later when something uses it.
            Me.dcX803_CodFis = MyBase.Columns("X803_CodFis")
            Me.dcX803_SubIns = MyBase.Columns("X803_SubIns")
            Me.dcX803_TipoDich = MyBase.Columns("X803_TipoDich")
            Me.dcX803_Simulazione = MyBase.Columns("X803_Simulazione")
            Me.dcX803_CodFiscale = MyBase.Columns("X803_CodFiscale")
            Me.dcX803_FisEst = MyBase.Columns("X803_FisEst")
            Me.dcX803_Denom1 = MyBase.Columns("X803_Denom1")
            Me.dcX803_CodRapp = MyBase.Columns("X803_CodRapp")
            ' Every field is reassigned on each call. Running InitVars again after columns are
            ' added or removed refreshes all twelve references, and a field whose column is gone
            ' goes back to Nothing.
            Me.dcX803_DesRapp = MyBase.Columns("X803_DesRapp")
        End Sub


    End Class


End Class
