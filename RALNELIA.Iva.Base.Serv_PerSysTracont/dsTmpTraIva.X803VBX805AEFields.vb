' Declares part of the typed dataset dsTmpTraIva: the X803VB table, its typed row, and the column
' fields and constructors of the X805AE table. For X803VB, InitClass builds twelve columns, eleven
' String and one Boolean, and tags each one with five extended properties that the
' ExtTipoCampoOrg, ExtLenCampoOrg, ExtLenDec, ExtTipoValidita and ExtDescrizioneOrg accessors read
' back. NewRowFromBuilder makes every row the table creates an X803VBRow. That row's constructor
' caches the owning table, so each property can reach its column through the table's ...Column
' accessors. Row getters turn a value that cannot be cast, such as DBNull, into an empty string or
' False; the setters store DBNull for empty text or False, and the setters of columns with a
' MaxLength cut the text to that length before writing it.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits DataSetBase

#Region " Classi di gestione delle singole tabelle associate "

    Partial Public Class X803VBDataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Membri Dati "

        'Campi della tabella

#End Region

#Region " Init "

        ''' <summary>
        ''' Creates the X803VB columns and adds them to Columns in this order, which also sets each
        ''' column's ordinal position. Where a column has a MaxLength, it equals that column's
        ''' ExtLenCampoOrg value. The matching row setter truncates to the same length, so a value
        ''' written through a row property never exceeds MaxLength.
        ''' </summary>
        Private Sub InitClass()
            ' This column has no MaxLength, and both its ExtTipoCampoOrg and its ExtLenCampoOrg
            ' are 0; every other column here has nonzero values for both.
            Me.dcX803_DBIVA2023TCO = New DataColumn("X803_DBIVA2023TCO", GetType(String), Nothing, MappingType.Element)
            ' Extended properties are stored as boxed values in the column's PropertyCollection,
            ' and the Ext accessors below convert them back with CInt or CStr. ExtLenDec is 2 on
            ' every column, whatever the column's type.
            Me.dcX803_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            Me.dcX803_DBIVA2023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            Me.dcX803_DBIVA2023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_DBIVA2023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "ESTREMI IDENT. RAPPORTI FINANZIARI")
            Me.Columns.Add(Me.dcX803_DBIVA2023TCO)

            Me.dcX803_FLAG = New DataColumn("X803_FLAG", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_FLAG.MaxLength = 1
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")
            Me.Columns.Add(Me.dcX803_FLAG)

            Me.dcX803_Chiave = New DataColumn("X803_Chiave", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_Chiave.MaxLength = 2
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(Me.dcX803_Chiave)

            Me.dcX803_CodFis = New DataColumn("X803_CodFis", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_CodFis.MaxLength = 16
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE         ( CHIAVE )")
            Me.Columns.Add(Me.dcX803_CodFis)

            Me.dcX803_SubIns = New DataColumn("X803_SubIns", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_SubIns.MaxLength = 1
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO  ( CHIAVE )")
            Me.Columns.Add(Me.dcX803_SubIns)

            Me.dcX803_TipoDich = New DataColumn("X803_TipoDich", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_TipoDich.MaxLength = 1
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE     ( CHIAVE )")
            Me.Columns.Add(Me.dcX803_TipoDich)

            ' This is the only Boolean column. Its DefaultValue is False, so a new row starts with
            ' False here rather than DBNull, whereas the row setter writes DBNull whenever False
            ' is assigned.
            Me.dcX803_Simulazione = New DataColumn("X803_Simulazione", GetType(Boolean), Nothing, MappingType.Element)
            Me.dcX803_Simulazione.DefaultValue = False
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(Me.dcX803_Simulazione)

            Me.dcX803_CodFiscale = New DataColumn("X803_CodFiscale", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_CodFiscale.MaxLength = 16
            Me.dcX803_CodFiscale.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_CodFiscale.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            Me.dcX803_CodFiscale.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CodFiscale.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CodFiscale.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE")
            Me.Columns.Add(Me.dcX803_CodFiscale)

            Me.dcX803_FisEst = New DataColumn("X803_FisEst", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_FisEst.MaxLength = 20
            Me.dcX803_FisEst.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_FisEst.ExtendedProperties.Add("ExtLenCampoOrg", 20)
            Me.dcX803_FisEst.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_FisEst.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_FisEst.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE DI IDENT. FISCALE ESTERO")
            Me.Columns.Add(Me.dcX803_FisEst)

            Me.dcX803_Denom1 = New DataColumn("X803_Denom1", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_Denom1.MaxLength = 60
            Me.dcX803_Denom1.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_Denom1.ExtendedProperties.Add("ExtLenCampoOrg", 60)
            Me.dcX803_Denom1.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_Denom1.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_Denom1.ExtendedProperties.Add("ExtDescrizioneOrg", "DENOMINAZIONE OPERATORE FINANZIARIO")
            Me.Columns.Add(Me.dcX803_Denom1)

            Me.dcX803_CodRapp = New DataColumn("X803_CodRapp", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_CodRapp.MaxLength = 2
            Me.dcX803_CodRapp.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            Me.dcX803_CodRapp.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            Me.dcX803_CodRapp.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_CodRapp.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_CodRapp.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DI RAPPORTO")
            Me.Columns.Add(Me.dcX803_CodRapp)

            Me.dcX803_DesRapp = New DataColumn("X803_DesRapp", GetType(String), Nothing, MappingType.Element)
            Me.dcX803_DesRapp.MaxLength = 60
            Me.dcX803_DesRapp.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            Me.dcX803_DesRapp.ExtendedProperties.Add("ExtLenCampoOrg", 60)
            Me.dcX803_DesRapp.ExtendedProperties.Add("ExtLenDec", 2)
            Me.dcX803_DesRapp.ExtendedProperties.Add("ExtTipoValidita", 0)
            Me.dcX803_DesRapp.ExtendedProperties.Add("ExtDescrizioneOrg", "DESCRIZIONE RAPPORTO")
            Me.Columns.Add(Me.dcX803_DesRapp)
        End Sub

#End Region

#Region " Proprietà "

        ''' <summary>
        ''' Each ...Column property returns the DataColumn field assigned in InitClass; X803VBRow
        ''' passes these columns to the row indexer to read and write its values.
        ''' </summary>
        Public ReadOnly Property X803_DBIVA2023TCOColumn() As DataColumn
            Get
                Return Me.dcX803_DBIVA2023TCO
            End Get
        End Property

        Public ReadOnly Property X803_FLAGColumn() As DataColumn
            Get
                Return Me.dcX803_FLAG
            End Get
        End Property

        Public ReadOnly Property X803_ChiaveColumn() As DataColumn
            Get
                Return Me.dcX803_Chiave
            End Get
        End Property

        Public ReadOnly Property X803_CodFisColumn() As DataColumn
            Get
                Return Me.dcX803_CodFis
            End Get
        End Property

        Public ReadOnly Property X803_SubInsColumn() As DataColumn
            Get
                Return Me.dcX803_SubIns
            End Get
        End Property

        Public ReadOnly Property X803_TipoDichColumn() As DataColumn
            Get
                Return Me.dcX803_TipoDich
            End Get
        End Property

        Public ReadOnly Property X803_SimulazioneColumn() As DataColumn
            Get
                Return Me.dcX803_Simulazione
            End Get
        End Property

        Public ReadOnly Property X803_CodFiscaleColumn() As DataColumn
            Get
                Return Me.dcX803_CodFiscale
            End Get
        End Property

        Public ReadOnly Property X803_FisEstColumn() As DataColumn
            Get
                Return Me.dcX803_FisEst
            End Get
        End Property

        Public ReadOnly Property X803_Denom1Column() As DataColumn
            Get
                Return Me.dcX803_Denom1
            End Get
        End Property

        Public ReadOnly Property X803_CodRappColumn() As DataColumn
            Get
                Return Me.dcX803_CodRapp
            End Get
        End Property

        Public ReadOnly Property X803_DesRappColumn() As DataColumn
            Get
                Return Me.dcX803_DesRapp
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, so rows that are marked Deleted but not yet accepted are still
        ''' counted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to X803VBRow. The cast holds for rows this table
        ''' built through NewRowFromBuilder, and an index outside 0 to Count - 1 makes Rows(index)
        ''' throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As X803VBRow
            Get
                Return CType(Me.Rows(index), X803VBRow)
            End Get
        End Property

#End Region

#Region " New, Init, Clone, Add, GetEnumerator "

        ''' <summary>
        ''' Clone copies the schema without the data. The cast relies on the base clone returning an
        ''' instance of this same type, and InitVars is called on the copy before it is handed back.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As X803VBDataTable = CType(MyBase.Clone(), X803VBDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast to X803VBRow holds. The new row stays
        ''' detached, outside Rows, until it is passed to AddX803VBRow.
        ''' </summary>
        Public Function NewX803VBRow() As X803VBRow
            Return CType(Me.NewRow(), X803VBRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, so the row does not stay in
        ''' Rows as a Deleted row.
        ''' </summary>
        Public Sub RemoveX803VBRow(ByVal row As X803VBRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add appends the row and checks the table's constraints; a row that already belongs
        ''' to a table is rejected with an exception.
        ''' </summary>
        Public Sub AddX803VBRow(ByVal row As X803VBRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so a For Each over the table yields each row as Object, which
        ''' the caller casts to X803VBRow. Deleted rows are included; reading their properties
        ''' throws DeletedRowInaccessibleException, which the row getters do not catch.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' The DataTable calls this each time it creates a row, which is what makes every row of
        ''' this table an X803VBRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X803VBRow(builder)
        End Function

        ''' <summary>
        ''' Tells the DataTable which row type to use when it builds typed row arrays, such as the
        ''' array returned by Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X803VBRow)
        End Function

#End Region

#Region " ExtendedProperties Section "

        ''' <summary>
        ''' Reads the value stored under this key in InitClass and accepts any DataColumn, not only
        ''' this table's. If the column lacks the key, the lookup gives Nothing and CInt turns it
        ''' into 0; a Nothing column throws NullReferenceException. Example:
        ''' ExtTipoCampoOrg(X803_TipoDichColumn) returns 2.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property

        ''' <summary>
        ''' Same lookup as ExtTipoCampoOrg; for example, X803_Denom1Column gives 60, which equals
        ''' that column's MaxLength.
        ''' </summary>
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property

        ''' <summary>
        ''' Returns 2 for every column created in InitClass, since InitClass stores 2 in each of
        ''' them.
        ''' </summary>
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property

        ''' <summary>
        ''' Returns 0 for every column created in InitClass.
        ''' </summary>
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoValidita"))
            End Get
        End Property

        ''' <summary>
        ''' 180 equals the sum of the ExtLenCampoOrg values set in InitClass:
        ''' 0+1+2+16+1+1+1+16+20+60+2+60. It is a constant, so it does not follow later changes to
        ''' those lengths.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return (180)
            End Get
        End Property

        ''' <summary>
        ''' For a column without the key, CStr returns Nothing. Texts such as those of the key
        ''' columns are returned exactly as stored, including the spaces before "( CHIAVE )".
        ''' </summary>
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Typed row for X803VB; each property reaches its column through the owning table's accessors.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <DebuggerStepThrough()> Public Class X803VBRow
        Inherits DataRow

#Region " Membri Dati "

        ''' <summary>
        ''' Set once in the constructor, then used by every property to find its column.
        ''' </summary>
        Private dtX803VB As X803VBDataTable

#End Region

#Region " Costruttori "

        ''' <summary>
        ''' Friend, so only code in this assembly can create these rows; within this class, only
        ''' NewRowFromBuilder calls this constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)

            ' The builder has already tied the row to its table, so Me.Table is the
            ' X803VBDataTable that created it. If the table were of another type, this cast would
            ' throw InvalidCastException.
            Me.dtX803VB = CType(Me.Table, X803VBDataTable)
        End Sub

#End Region

#Region " Proprietà "

        Public Property X803_DBIVA2023TCO() As String
            Get
                ' DBNull cannot be cast to String, so a null field reads as an empty string. Other
                ' errors, such as reading a Deleted row, are not caught here.
                Try
                    Return (CType(Me(Me.dtX803VB.X803_DBIVA2023TCOColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_DBIVA2023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803VB.X803_DBIVA2023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X803_FLAG() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_FLAGColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' In Visual Basic, Nothing also compares equal to "", so both Nothing and an empty
                ' string store DBNull, and reading the field back gives "".
                If Value = "" Then
                    Me(Me.dtX803VB.X803_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most one character to match MaxLength 1; for example, "AB" is
                    ' stored as "A".
                    Me(Me.dtX803VB.X803_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X803_Chiave() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_ChiaveColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Truncates to 2, the column's MaxLength, so "ABC" becomes "AB" instead of
                    ' raising the ArgumentException a DataColumn gives for an over-long value.
                    Me(Me.dtX803VB.X803_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X803_CodFis() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_CodFisColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_CodFisColumn) = System.Convert.DBNull
                Else
                    ' Keeps 16 characters, the MaxLength and ExtLenCampoOrg of X803_CodFis; any
                    ' longer input loses its tail without an error.
                    Me(Me.dtX803VB.X803_CodFisColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X803_SubIns() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_SubInsColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803VB.X803_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X803_TipoDich() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_TipoDichColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803VB.X803_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Boolean form of the same pattern: DBNull fails the cast to Boolean, so a null field
        ''' reads as False.
        ''' </summary>
        Public Property X803_Simulazione() As Boolean
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_SimulazioneColumn), Boolean))
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' False is stored as DBNull, not as False, so reading the row back cannot tell an
                ' explicit False from a missing value. True is stored as given.
                If Value = False Then
                    Me(Me.dtX803VB.X803_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803VB.X803_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X803_CodFiscale() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_CodFiscaleColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_CodFiscaleColumn) = System.Convert.DBNull
                Else
                    ' X803_CodFiscale is a separate column from X803_CodFis, although both are
                    ' limited to 16 characters, and this setter truncates to that same length.
                    Me(Me.dtX803VB.X803_CodFiscaleColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X803_FisEst() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_FisEstColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_FisEstColumn) = System.Convert.DBNull
                Else
                    ' Truncates to 20; for example, a 25-character input keeps only its first 20
                    ' characters.
                    Me(Me.dtX803VB.X803_FisEstColumn) = Left(Value, 20)
                End If
            End Set
        End Property

        Public Property X803_Denom1() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_Denom1Column), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_Denom1Column) = System.Convert.DBNull
                Else
                    ' 60 characters is the largest limit in this table, shared with X803_DesRapp.
                    Me(Me.dtX803VB.X803_Denom1Column) = Left(Value, 60)
                End If
            End Set
        End Property

        Public Property X803_CodRapp() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_CodRappColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_CodRappColumn) = System.Convert.DBNull
                Else
                    ' Keeps 2 characters. This column's ExtTipoCampoOrg is 2, like X803_TipoDich,
                    ' while the other limited columns use 4.
                    Me(Me.dtX803VB.X803_CodRappColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X803_DesRapp() As String
            Get
                Try
                    Return (CType(Me(Me.dtX803VB.X803_DesRappColumn), String))
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX803VB.X803_DesRappColumn) = System.Convert.DBNull
                Else
                    ' Same 60-character cut as X803_Denom1.
                    Me(Me.dtX803VB.X803_DesRappColumn) = Left(Value, 60)
                End If
            End Set
        End Property

#End Region

    End Class

    <DebuggerStepThrough()> Partial Public Class X805AEDataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Membri Dati "

        'Campi della tabella
        Private dcX805_DBIVA2023TCO As DataColumn
        ''' <summary>
        ''' Together with dcX805_DBIVA2023TCO above, this field and the next five repeat the first
        ''' seven X803VB column names under the X805 prefix.
        ''' </summary>
        Private dcX805_FLAG As DataColumn
        Private dcX805_Chiave As DataColumn
        Private dcX805_CodFis As DataColumn
        Private dcX805_SubIns As DataColumn
        Private dcX805_TipoDich As DataColumn
        Private dcX805_Simulazione As DataColumn
        Private dcX805_PronSta As DataColumn
        ''' <summary>
        ''' From here the fields come in month-named groups of _Crediti, _Debiti and _Sub. After
        ''' every third month, a group named with a Roman numeral adds a fourth field, _Liq, giving
        ''' twelve month groups and four numeral groups.
        ''' </summary>
        Private dcX805_Gen_Crediti As DataColumn
        Private dcX805_Gen_Debiti As DataColumn
        Private dcX805_Gen_Sub As DataColumn
        Private dcX805_Feb_Crediti As DataColumn
        Private dcX805_Feb_Debiti As DataColumn
        Private dcX805_Feb_Sub As DataColumn
        Private dcX805_Mar_Crediti As DataColumn
        Private dcX805_Mar_Debiti As DataColumn
        Private dcX805_Mar_Sub As DataColumn
        Private dcX805_I_Crediti As DataColumn
        Private dcX805_I_Debiti As DataColumn
        Private dcX805_I_Sub As DataColumn
        Private dcX805_I_Liq As DataColumn
        Private dcX805_Apr_Crediti As DataColumn
        Private dcX805_Apr_Debiti As DataColumn
        Private dcX805_Apr_Sub As DataColumn
        Private dcX805_Mag_Crediti As DataColumn
        Private dcX805_Mag_Debiti As DataColumn
        Private dcX805_Mag_Sub As DataColumn
        Private dcX805_Giu_Crediti As DataColumn
        Private dcX805_Giu_Debiti As DataColumn
        Private dcX805_Giu_Sub As DataColumn
        Private dcX805_II_Crediti As DataColumn
        Private dcX805_II_Debiti As DataColumn
        Private dcX805_II_Sub As DataColumn
        Private dcX805_II_Liq As DataColumn
        Private dcX805_Lug_Crediti As DataColumn
        Private dcX805_Lug_Debiti As DataColumn
        Private dcX805_Lug_Sub As DataColumn
        Private dcX805_Ago_Crediti As DataColumn
        Private dcX805_Ago_Debiti As DataColumn
        Private dcX805_Ago_Sub As DataColumn
        Private dcX805_Set_Crediti As DataColumn
        Private dcX805_Set_Debiti As DataColumn
        Private dcX805_Set_Sub As DataColumn
        Private dcX805_III_Crediti As DataColumn
        Private dcX805_III_Debiti As DataColumn
        Private dcX805_III_Sub As DataColumn
        Private dcX805_III_Liq As DataColumn
        Private dcX805_Ott_Crediti As DataColumn
        Private dcX805_Ott_Debiti As DataColumn
        Private dcX805_Ott_Sub As DataColumn
        Private dcX805_Nov_Crediti As DataColumn
        Private dcX805_Nov_Debiti As DataColumn
        Private dcX805_Nov_Sub As DataColumn
        Private dcX805_Dic_Crediti As DataColumn
        Private dcX805_Dic_Debiti As DataColumn
        Private dcX805_Dic_Sub As DataColumn
        Private dcX805_IV_Crediti As DataColumn
        Private dcX805_IV_Debiti As DataColumn
        Private dcX805_IV_Sub As DataColumn
        Private dcX805_IV_Liq As DataColumn
        ''' <summary>
        ''' The last five fields follow neither the month nor the numeral naming pattern.
        ''' </summary>
        Private dcX805_AccDov As DataColumn
        Private dcX805_L21 As DataColumn
        Private dcX805_L31 As DataColumn
        Private dcX805_Provenienza As DataColumn
        Private dcX805_L23 As DataColumn

#End Region

#Region " Costruttori "

        ''' <summary>
        ''' Names the table X805AE and builds its columns through InitClass before setting
        ''' NomeDatabase and OrdineAggiornamento; the second constructor sets these two to the same
        ''' values.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X805AE")

            Me.InitClass()
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

        ''' <summary>
        ''' Reads only table.TableName from the argument and copies neither its columns nor its
        ''' rows. Unlike the parameterless constructor, it does not call InitClass, and a Nothing
        ''' table throws NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub

#End Region

    End Class

#End Region

End Class
