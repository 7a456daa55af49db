Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X805AERow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' X805_IV_Debiti, X805_AccDov, X805_L21, X805_L31 and X805_L23 in this class, and
        ''' X806_L30Versata further down, all share this Decimal pattern. Each is read through the
        ''' owning table's typed column property and treats a blank cell and zero as the same value
        ''' in both directions. A change to that rule has to be repeated in every one of them.
        ''' </summary>
        Public Property X805_IV_Debiti() As Decimal
            Get
                ' Only InvalidCastException is caught, which is what converting a DBNull cell
                ' raises here. Other errors from the row indexer, such as reading a deleted or
                ' detached row, still reach the caller.
                Try
                    Return CType(Me(Me.dtX805AE.X805_IV_DebitiColumn), Decimal)
                Catch e As InvalidCastException
                    ' New Decimal is 0D, so callers can add these properties together without
                    ' first testing the cell with IsNull.
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                ' Zero is stored as DBNull so the field stays blank. The getter turns DBNull back
                ' into 0 through the InvalidCastException path, so a stored 0 and a blank field
                ' cannot be told apart once written.
                If Value = 0 Then
                    ' Decimal equality ignores scale, so 0.00D also takes this branch and is
                    ' stored as DBNull, just like 0D.
                    Me(Me.dtX805AE.X805_IV_DebitiColumn) = System.Convert.DBNull
                Else
                    ' Any nonzero value is stored exactly as given, negatives included; for
                    ' example, -12.5D is written as -12.5D and reads back as -12.5D.
                    Me(Me.dtX805AE.X805_IV_DebitiColumn) = Value
                End If
            End Set
        End Property

        Public Property X805_IV_Sub() As Boolean
            Get
                Try
                    ' CType unboxes the stored Boolean. A DBNull cell cannot be converted, so it
                    ' drops to the Catch below.
                    Return CType(Me(Me.dtX805AE.X805_IV_SubColumn), Boolean)
                Catch e As InvalidCastException
                    ' Nothing converted to Boolean is False, so a blank cell reads as False.
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is stored as DBNull, mirroring the getter that reads DBNull back as False;
                ' only True is ever written as a value.
                If Value = False Then
                    Me(Me.dtX805AE.X805_IV_SubColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_IV_SubColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Uses the same convention as X805_IV_Sub. A cell left at DBNull and one set to False
        ''' through this property both read back as False.
        ''' </summary>
        Public Property X805_IV_Liq() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_IV_LiqColumn), Boolean)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX805AE.X805_IV_LiqColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_IV_LiqColumn) = Value
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same blank-as-zero pattern as X805_IV_Debiti. For example, setting 250D stores 250D,
        ''' while setting 0D clears the cell, and the cell then reads back as 0.
        ''' </summary>
        Public Property X805_AccDov() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_AccDovColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX805AE.X805_AccDovColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_AccDovColumn) = Value
                End If
            End Set
        End Property

        Public Property X805_L21() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_L21Column), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX805AE.X805_L21Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_L21Column) = Value
                End If
            End Set
        End Property

        Public Property X805_L31() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_L31Column), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX805AE.X805_L31Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_L31Column) = Value
                End If
            End Set
        End Property

        Public Property X805_Provenienza() As String
            Get
                Try
                    ' The cell is returned as it is stored. A value written through the setter has
                    ' at most one character, but a value put into the cell through the raw indexer
                    ' comes back untruncated.
                    Return CType(Me(Me.dtX805AE.X805_ProvenienzaColumn), String)
                Catch e As InvalidCastException
                    ' A blank cell reads as the empty string, which pairs with the setter storing
                    ' an empty string as DBNull.
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' With the = operator on strings, Nothing compares equal to "", so both an empty
                ' string and Nothing blank the field.
                If Value = "" Then
                    Me(Me.dtX805AE.X805_ProvenienzaColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, for example "AB" is stored as "A".
                    Me(Me.dtX805AE.X805_ProvenienzaColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X805_L23() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_L23Column), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX805AE.X805_L23Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_L23Column) = Value
                End If
            End Set
        End Property
    End Class
    '*******************************************
    '*** Definizione classe X806VLDataTable  ***
    '*******************************************
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X806VLDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the table's columns. The typed column properties return them, and the
        ''' row class indexes its cells through them, so each one must refer to a column that is
        ''' actually in this table's Columns. The DataRow indexer rejects a column that belongs to
        ''' another table.
        ''' </summary>
        Private dcX806_DBIVA2023TCO As DataColumn
        Private dcX806_FLAG As DataColumn
        Private dcX806_Chiave As DataColumn
        Private dcX806_CodFis As DataColumn
        Private dcX806_SubIns As DataColumn
        Private dcX806_TipoDich As DataColumn
        Private dcX806_Simulazione As DataColumn
        Private dcX806_L30Versata As DataColumn

        ''' <summary>
        ''' Builds an empty table named X806VL with its full column set. InitClass both creates the
        ''' columns and fills the cached fields, so this constructor needs no InitVars call
        ''' afterwards.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X806VL")
            InitClass()
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Only the name is taken from table. No columns are created here and the cached column
        ''' fields stay unset until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Columns are looked up by name, and a name not present leaves its field Nothing. The
        ''' names must match those used in InitClass.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcX806_DBIVA2023TCO = Me.Columns("X806_DBIVA2023TCO")
            Me.dcX806_FLAG = Me.Columns("X806_FLAG")
            Me.dcX806_Chiave = Me.Columns("X806_Chiave")
            Me.dcX806_CodFis = Me.Columns("X806_CodFis")
            Me.dcX806_SubIns = Me.Columns("X806_SubIns")
            Me.dcX806_TipoDich = Me.Columns("X806_TipoDich")
            Me.dcX806_Simulazione = Me.Columns("X806_Simulazione")
            Me.dcX806_L30Versata = Me.Columns("X806_L30Versata")
        End Sub

        Private Sub InitClass()
            ' This string column sets no MaxLength and has an ExtLenCampoOrg of 0, so it adds
            ' nothing to the RetLenTab total.
            Me.dcX806_DBIVA2023TCO = New DataColumn("X806_DBIVA2023TCO", GetType(System.String), Nothing, MappingType.Element)
            ' The Ext* accessors read these entries back by exact key, so a misspelt key reads as
            ' 0 or Nothing instead of failing.
            Me.dcX806_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX806_DBIVA2023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 on every column of this table, including the string and Boolean ones.
            Me.dcX806_DBIVA2023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_DBIVA2023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "VL30 IVA PERIODICA VERSATA")
            Me.Columns.Add(Me.dcX806_DBIVA2023TCO)
            Me.dcX806_FLAG = New DataColumn("X806_FLAG", GetType(System.String), Nothing, MappingType.Element)
            ' MaxLength here, ExtLenCampoOrg and the length passed to Left in the row setter are
            ' kept equal (1 for this column); changing one means changing all three.
            Me.dcX806_FLAG.MaxLength = 1
            ' ExtTipoCampoOrg is 4 on FLAG, Chiave, CodFis, SubIns and Simulazione, 2 on TipoDich
            ' and L30Versata, and 0 on DBIVA2023TCO. The code here only stores these numbers and
            ' reads them back through the ExtTipoCampoOrg property.
            Me.dcX806_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX806_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX806_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")
            Me.Columns.Add(Me.dcX806_FLAG)
            Me.dcX806_Chiave = New DataColumn("X806_Chiave", GetType(System.String), Nothing, MappingType.Element)
            ' Chiave keeps three values equal at 2: MaxLength, ExtLenCampoOrg and the length
            ' passed to Left in the X806_Chiave setter.
            Me.dcX806_Chiave.MaxLength = 2
            Me.dcX806_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX806_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX806_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(Me.dcX806_Chiave)
            Me.dcX806_CodFis = New DataColumn("X806_CodFis", GetType(System.String), Nothing, MappingType.Element)
            ' At 16 characters, CodFis is the widest fixed-length column here and accounts for 16
            ' of the 34 returned by RetLenTab.
            Me.dcX806_CodFis.MaxLength = 16
            Me.dcX806_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX806_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Me.dcX806_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE         ( CHIAVE )")
            Me.Columns.Add(Me.dcX806_CodFis)
            Me.dcX806_SubIns = New DataColumn("X806_SubIns", GetType(System.String), Nothing, MappingType.Element)
            Me.dcX806_SubIns.MaxLength = 1
            Me.dcX806_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX806_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX806_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO  ( CHIAVE )")
            Me.Columns.Add(Me.dcX806_SubIns)
            Me.dcX806_TipoDich = New DataColumn("X806_TipoDich", GetType(System.String), Nothing, MappingType.Element)
            ' TipoDich is a one-character string column, but it carries ExtTipoCampoOrg 2, the
            ' same number as the Decimal column L30Versata. That number therefore does not follow
            ' the .NET type of the column.
            Me.dcX806_TipoDich.MaxLength = 1
            Me.dcX806_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX806_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX806_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE     ( CHIAVE )")
            Me.Columns.Add(Me.dcX806_TipoDich)
            Me.dcX806_Simulazione = New DataColumn("X806_Simulazione", GetType(System.Boolean), Nothing, MappingType.Element)
            ' A new row starts with False from DefaultValue, while setting False through the
            ' property stores DBNull. Both read back as False through the property, but the raw
            ' cell differs, which matters to code that tests IsNull or reads the column directly.
            Me.dcX806_Simulazione.DefaultValue = False
            Me.dcX806_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            ' The Boolean column counts as one character in ExtLenCampoOrg, and so it adds 1 to
            ' RetLenTab.
            Me.dcX806_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX806_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX806_Simulazione)
            ' MaxLength applies only to string columns, so this Decimal column has none. Its
            ' ExtLenCampoOrg of 12 and ExtLenDec of 2 are metadata only and do not limit which
            ' values the column accepts.
            Me.dcX806_L30Versata = New DataColumn("X806_L30Versata", GetType(System.Decimal), Nothing, MappingType.Element)
            Me.dcX806_L30Versata.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX806_L30Versata.ExtendedProperties.Add("ExtLenCampoOrg", 12)
            Me.dcX806_L30Versata.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX806_L30Versata.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX806_L30Versata.ExtendedProperties.Add("ExtDescrizioneOrg", "VL30 IVA PERIODICA VERSATA")
            ' Columns get their ordinals in the order they are added, from DBIVA2023TCO at 0 to
            ' L30Versata at 7. Any access by ordinal, such as row(7) for L30Versata, depends on
            ' this order.
            Me.Columns.Add(Me.dcX806_L30Versata)
        End Sub

        ''' <summary>
        ''' The row properties pass this value straight to the DataRow indexer. If the field is
        ''' Nothing, the indexer throws ArgumentNullException, which the row getters'
        ''' InvalidCastException handlers do not catch.
        ''' </summary>
        Public ReadOnly Property X806_DBIVA2023TCOColumn() As DataColumn
            Get
                Return dcX806_DBIVA2023TCO
            End Get
        End Property

        Public ReadOnly Property X806_FLAGColumn() As DataColumn
            Get
                Return dcX806_FLAG
            End Get
        End Property

        Public ReadOnly Property X806_ChiaveColumn() As DataColumn
            Get
                Return dcX806_Chiave
            End Get
        End Property

        Public ReadOnly Property X806_CodFisColumn() As DataColumn
            Get
                Return dcX806_CodFis
            End Get
        End Property

        Public ReadOnly Property X806_SubInsColumn() As DataColumn
            Get
                Return dcX806_SubIns
            End Get
        End Property

        Public ReadOnly Property X806_TipoDichColumn() As DataColumn
            Get
                Return dcX806_TipoDich
            End Get
        End Property

        Public ReadOnly Property X806_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX806_Simulazione
            End Get
        End Property

        Public ReadOnly Property X806_L30VersataColumn() As DataColumn
            Get
                Return Me.dcX806_L30Versata
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count also counts rows that are marked Deleted but not yet accepted, so this total
        ''' can be larger than the number of live rows.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Throws if index is outside 0 to Count - 1.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X806VLRow
            Get
                ' The cast assumes every row is an X806VLRow. NewRowFromBuilder guarantees this
                ' for rows created by this table.
                Return CType(Rows(index), X806VLRow)
            End Get

        End Property

        ''' <summary>
        ''' The base Clone copies the schema into a new instance whose cached column fields are
        ''' empty. InitVars rebinds them by name so the typed column properties work on the clone.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As X806VLDataTable = CType(MyBase.Clone(), _
                X806VLDataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function NewX806VLRow() As X806VLRow
            ' NewRow returns a detached row with the column defaults applied: Simulazione is False
            ' and every other cell is DBNull. The row is not part of the table until AddX806VLRow
            ' adds it.
            Return CType(NewRow(), X806VLRow)
        End Function

        Public Sub RemoveX806VLRow(ByVal row As X806VLRow)
            ' Rows.Remove takes the row out of the collection at once, instead of marking it
            ' Deleted the way row.Delete does, so no pending deletion remains in the table's
            ' changes.
            Me.Rows.Remove(row)
        End Sub

        Public Sub AddX806VLRow(ByVal row As X806VLRow)
            ' Rows.Add throws if the row belongs to another table or is already in this one.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields each row as DataRow; callers cast to X806VLRow.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        ''' <summary>
        ''' Makes NewRow produce X806VLRow, which the casts in NewX806VLRow and Item depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X806VLRow(builder)
        End Function

        ''' <summary>
        ''' Must agree with NewRowFromBuilder; DataTable uses the row type when it creates arrays of
        ''' rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X806VLRow)
        End Function

        ''' <summary>
        ''' If the entry is missing, the cast gives 0. A Nothing dc throws.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' The stored entries are boxed Integers, so this CType simply unboxes them. An
                ' entry of a type that cannot convert to Integer throws InvalidCastException to
                ' the caller, because nothing here catches it.
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                ' Returns the lengths set in InitClass; for example, 16 for X806_CodFisColumn, 1
                ' for X806_FLAGColumn and 0 for X806_DBIVA2023TCOColumn.
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                ' Returns 2 for each column of this table, because InitClass sets ExtLenDec to 2
                ' on all eight columns.
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' Returns 0 for each column here, since 0 is the only ExtTipoValidita value that
                ' InitClass stores.
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        Public ReadOnly Property RetLenTab() As Integer
            Get
                ' 34 is the sum of ExtLenCampoOrg over the columns built in InitClass: 0 + 1 + 2 +
                ' 16 + 1 + 1 + 1 + 12 = 34. Changing a column length or adding a column means
                ' updating this total by hand, because nothing computes it from the columns.
                Return 34
            End Get
        End Property

        ''' <summary>
        ''' A missing entry gives Nothing.
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' Returns the description text exactly as InitClass stored it, including the
                ' padding spaces inside the CodFis, SubIns and TipoDich descriptions.
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property

    End Class

    '****************************************
    '*** Definizione classe X806VLRow     ***
    '****************************************
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X806VLRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' Holds the typed owner table, so each property reaches its column through a typed column
        ''' property without casting Me.Table on every access.
        ''' </summary>
        Private dtX806VL As X806VLDataTable

        ''' <summary>
        ''' Caches the owning table with its typed column properties. The cast succeeds only for
        ''' rows built by X806VLDataTable through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtX806VL = CType(Me.Table,  _
                X806VLDataTable)
        End Sub

        Public Property X806_DBIVA2023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_DBIVA2023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX806VL.X806_DBIVA2023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806VL.X806_DBIVA2023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X806_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' The setters for FLAG, Chiave, CodFis, SubIns and TipoDich all map both an empty
                ' string and Nothing to DBNull. Any other value is cut to the column's MaxLength;
                ' for FLAG that is one character, so "XY" is stored as "X".
                If Value = "" Then
                    Me(Me.dtX806VL.X806_FLAGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806VL.X806_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X806_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX806VL.X806_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' For example, "ABC" is stored as "AB". A one-character "A" is stored
                    ' unchanged, because Left returns the whole string when the string is shorter
                    ' than the length asked for.
                    Me(Me.dtX806VL.X806_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X806_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX806VL.X806_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Truncating to 16 keeps the value within MaxLength, since the column rejects
                    ' longer strings with an exception. A 20-character input keeps its first 16
                    ' characters.
                    Me(Me.dtX806VL.X806_CodFisColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X806_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX806VL.X806_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806VL.X806_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X806_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX806VL.X806_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, so "10" is stored as "1".
                    Me(Me.dtX806VL.X806_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X806_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX806VL.X806_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Passing False clears the cell to DBNull, which replaces the False that
                ' DefaultValue put into a new row. Passing True stores True.
                If Value = False Then
                    Me(Me.dtX806VL.X806_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806VL.X806_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X806_L30Versata() As Decimal
            Get
                Try
                    ' Uses the Decimal blank-as-zero convention. For example, setting 1500.00D
                    ' stores 1500.00D, while setting 0D stores DBNull, and the cell then reads
                    ' back as 0.
                    Return CType(Me(Me.dtX806VL.X806_L30VersataColumn), Decimal)
                Catch e As InvalidCastException
                    Return New Decimal
                End Try
            End Get
            Set(ByVal Value As Decimal)
                If Value = 0 Then
                    Me(Me.dtX806VL.X806_L30VersataColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX806VL.X806_L30VersataColumn) = Value
                End If
            End Set
        End Property
    End Class
    '*******************************************
    '*** Definizione classe X807VPDataTable  ***
    '*******************************************
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X807VPDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' These fields cache the X807VP columns, one for each name that InitVars binds. The first
        ''' seven names match those of X806VL apart from the X807 prefix.
        ''' </summary>
        Private dcX807_DBIVA2023TCO As DataColumn
        Private dcX807_FLAG As DataColumn
        Private dcX807_Chiave As DataColumn
        Private dcX807_CodFis As DataColumn
        Private dcX807_SubIns As DataColumn
        Private dcX807_TipoDich As DataColumn
        Private dcX807_Simulazione As DataColumn
        Private dcX807_LiPe1Mese As DataColumn
        Private dcX807_LiPe1Trimestre As DataColumn
        Private dcX807_LiPe1Subforniture As DataColumn
        Private dcX807_LiPe1LiqGruppo As DataColumn
        Private dcX807_LiPe2 As DataColumn
        Private dcX807_LiPe3 As DataColumn
        Private dcX807_LiPe4 As DataColumn
        Private dcX807_LiPe5 As DataColumn
        Private dcX807_LiPe7 As DataColumn
        Private dcX807_LiPe8 As DataColumn
        Private dcX807_LiPe9 As DataColumn
        Private dcX807_LiPe10 As DataColumn
        Private dcX807_LiPe11 As DataColumn
        Private dcX807_LiPe13c1 As DataColumn
        Private dcX807_LiPe13c2 As DataColumn

        ''' <summary>
        ''' Follows the same construction steps as X806VLDataTable: set the table name X807VP, run
        ''' InitClass, then assign the two base settings.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X807VP")
            InitClass()
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Takes only the name from table. As in X806VLDataTable, the cached column fields stay
        ''' unset until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            MyBase.NomeDatabase = ""
            MyBase.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Rebinds all twenty-two cached column fields by name. A name missing from Columns leaves
        ''' its field Nothing, and the typed properties then return Nothing for that column.
        ''' </summary>
        Friend Sub InitVars()
            Me.dcX807_DBIVA2023TCO = Me.Columns("X807_DBIVA2023TCO")
            Me.dcX807_FLAG = Me.Columns("X807_FLAG")
            Me.dcX807_Chiave = Me.Columns("X807_Chiave")
            Me.dcX807_CodFis = Me.Columns("X807_CodFis")
            Me.dcX807_SubIns = Me.Columns("X807_SubIns")
            Me.dcX807_TipoDich = Me.Columns("X807_TipoDich")
            Me.dcX807_Simulazione = Me.Columns("X807_Simulazione")
            Me.dcX807_LiPe1Mese = Me.Columns("X807_LiPe1Mese")
            Me.dcX807_LiPe1Trimestre = Me.Columns("X807_LiPe1Trimestre")
            Me.dcX807_LiPe1Subforniture = Me.Columns("X807_LiPe1Subforniture")
            Me.dcX807_LiPe1LiqGruppo = Me.Columns("X807_LiPe1LiqGruppo")
            Me.dcX807_LiPe2 = Me.Columns("X807_LiPe2")
            Me.dcX807_LiPe3 = Me.Columns("X807_LiPe3")
            Me.dcX807_LiPe4 = Me.Columns("X807_LiPe4")
            Me.dcX807_LiPe5 = Me.Columns("X807_LiPe5")
            Me.dcX807_LiPe7 = Me.Columns("X807_LiPe7")
            Me.dcX807_LiPe8 = Me.Columns("X807_LiPe8")
            Me.dcX807_LiPe9 = Me.Columns("X807_LiPe9")
            Me.dcX807_LiPe10 = Me.Columns("X807_LiPe10")
            Me.dcX807_LiPe11 = Me.Columns("X807_LiPe11")
            Me.dcX807_LiPe13c1 = Me.Columns("X807_LiPe13c1")
            Me.dcX807_LiPe13c2 = Me.Columns("X807_LiPe13c2")
        End Sub


    End Class

    
End Class
