' Defines a typed in-memory dataset holding one table, IVA_054, whose rows expose each column as a
' typed property. The table builds its columns and a five-column primary key when it is created.
' Row properties reach their columns through fields that the table caches, so InitVars must rebind
' those fields whenever a table gets its columns some other way, as in the clone and
' deserialization paths. Reads and writes go through the base row's GetField and SetField helpers
' along with the column name. Each decimal column also has a read-only overload that forwards a
' negative-value flag to the read helper. When serialized, the dataset carries its schema as an
' XML string and rebuilds the typed table from it.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

''' <summary>
''' Typed dataset wrapper whose single table is reached through the _IVA_054 property. Both
''' construction paths end with dtIVA_054 pointing at the table registered under the name "IVA_054",
''' and every accessor below depends on that.
''' </summary>
<DebuggerStepThrough(),
Serializable()> Public Class dsIVA_054
    Inherits DataSetBase

#Region "rowclass"

    '<generatedcode/>
    <DebuggerStepThrough(), _
    Serializable()> Public Class _IVA_054Row
        Inherits DataRowBase

#Region "variabili mappate sui campi"

        ''' <summary>
        ''' Typed reference to the owning table, cached once at construction so each property can
        ''' reach its column objects without casting Table on every access.
        ''' </summary>
        Private dtIVA_054 As _IVA_054DataTable

        ''' <summary>
        ''' Rows are built by the table's NewRowFromBuilder override, so Table is always an
        ''' _IVA_054DataTable here. The cast would throw if this row type were ever created for a
        ''' plain DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            dtIVA_054 = CType(Table, _IVA_054DataTable)
        End Sub

        ''' <summary>
        ''' Each string property reads and writes through the base helpers, passing the column value
        ''' and the column name. The column's MaxLength, which InitClass sets to 1 for FLAG, bounds
        ''' what the table can store in it.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.FLAGColumn), dtIVA_054.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.FLAGColumn), Value, dtIVA_054.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar is stored as text limited to 6 characters, per its column definition in
        ''' InitClass. No date conversion happens here; callers must supply an already formatted
        ''' string.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.DatVarColumn), dtIVA_054.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.DatVarColumn), Value, dtIVA_054.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OraVar is plain text limited to 4 characters; like DatVar it is not parsed or validated
        ''' by this property.
        ''' </summary>
        Public Property OraVar() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.OraVarColumn), dtIVA_054.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.OraVarColumn), Value, dtIVA_054.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.FlagEditColumn), dtIVA_054.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.FlagEditColumn), Value, dtIVA_054.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadreDic is the first of the five columns in the table's unique key. Changing it
        ''' on a row already in the table changes that row's key, and can raise a constraint
        ''' violation if another row already has the same combination.
        ''' </summary>
        Public Property ChiavePadreDic() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.ChiavePadreDicColumn), dtIVA_054.ChiavePadreDicColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.ChiavePadreDicColumn), Value, dtIVA_054.ChiavePadreDicColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second key column, limited to 7 characters.
        ''' </summary>
        Public Property ChiavePadreCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.ChiavePadreCustomColumn), dtIVA_054.ChiavePadreCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.ChiavePadreCustomColumn), Value, dtIVA_054.ChiavePadreCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Third key column, limited to 3 characters.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.ChiaveCustomColumn), dtIVA_054.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.ChiaveCustomColumn), Value, dtIVA_054.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The four LiPe1 text columns hold short codes of 2, 2, 1 and 1 characters respectively,
        ''' per InitClass.
        ''' </summary>
        Public Property LiPe1Mese() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.LiPe1MeseColumn), dtIVA_054.LiPe1MeseColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.LiPe1MeseColumn), Value, dtIVA_054.LiPe1MeseColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1Trimestre() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.LiPe1TrimestreColumn), dtIVA_054.LiPe1TrimestreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.LiPe1TrimestreColumn), Value, dtIVA_054.LiPe1TrimestreColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1Subforniture() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.LiPe1SubfornitureColumn), dtIVA_054.LiPe1SubfornitureColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.LiPe1SubfornitureColumn), Value, dtIVA_054.LiPe1SubfornitureColumn.ColumnName)
            End Set
        End Property

        Public Property LiPe1LiqGruppo() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.LiPe1LiqGruppoColumn), dtIVA_054.LiPe1LiqGruppoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.LiPe1LiqGruppoColumn), Value, dtIVA_054.LiPe1LiqGruppoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The plain decimal getter always passes False as the third argument to GetFieldDec, so it
        ''' reads the value the same way as calling LiPe2(False).
        ''' </summary>
        Public Property LiPe2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe2Column), dtIVA_054.LiPe2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the decimal unchanged; any sign handling applies only on the
                ' read side, through the overload below.
                MyBase.SetField(Me(dtIVA_054.LiPe2Column), Value, dtIVA_054.LiPe2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe2(ByVal bolNegative As Boolean) As Decimal
            Get
                ' The only difference from the plain getter is that the caller's bolNegative flag
                ' is forwarded to GetFieldDec instead of the fixed False. There is no matching
                ' setter, so values are always written through the plain property.
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe2Column), dtIVA_054.LiPe2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe3() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe3Column), dtIVA_054.LiPe3Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe3Column), Value, dtIVA_054.LiPe3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe3(ByVal bolNegative As Boolean) As Decimal
            Get
                ' Same forwarding pattern as LiPe2: the flag goes straight to GetFieldDec with
                ' this column's name.
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe3Column), dtIVA_054.LiPe3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe4() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe4Column), dtIVA_054.LiPe4Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe4Column), Value, dtIVA_054.LiPe4Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe4(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe4Column), dtIVA_054.LiPe4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe5() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe5Column), dtIVA_054.LiPe5Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe5Column), Value, dtIVA_054.LiPe5Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe5(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe5Column), dtIVA_054.LiPe5Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The c1/c2 pairs (LiPe6, LiPe13, LiPe14) are separate decimal columns, each with its own
        ''' getter, setter and flag overload.
        ''' </summary>
        Public Property LiPe6c1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe6c1Column), dtIVA_054.LiPe6c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe6c1Column), Value, dtIVA_054.LiPe6c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe6c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe6c1Column), dtIVA_054.LiPe6c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe6c2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe6c2Column), dtIVA_054.LiPe6c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe6c2Column), Value, dtIVA_054.LiPe6c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe6c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe6c2Column), dtIVA_054.LiPe6c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe7() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe7Column), dtIVA_054.LiPe7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe7Column), Value, dtIVA_054.LiPe7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe7(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe7Column), dtIVA_054.LiPe7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe8() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe8Column), dtIVA_054.LiPe8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe8Column), Value, dtIVA_054.LiPe8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe8(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe8Column), dtIVA_054.LiPe8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe9() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe9Column), dtIVA_054.LiPe9Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe9Column), Value, dtIVA_054.LiPe9Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe9(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe9Column), dtIVA_054.LiPe9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe10() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe10Column), dtIVA_054.LiPe10Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe10Column), Value, dtIVA_054.LiPe10Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe10(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe10Column), dtIVA_054.LiPe10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe11() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe11Column), dtIVA_054.LiPe11Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe11Column), Value, dtIVA_054.LiPe11Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe11(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe11Column), dtIVA_054.LiPe11Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' LiPe13c1 is the only Short column and the only property whose setter validates its
        ''' input.
        ''' </summary>
        Public Property LiPe13c1() As Short
            Get
                ' Reads through GetFieldShort, matching the Int16 column type declared in
                ' InitClass.
                Return MyBase.GetFieldShort(Me(dtIVA_054.LiPe13c1Column), dtIVA_054.LiPe13c1Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The value's text is searched as a substring of the allowed list. For example, 3
                ' gives "3", which is found, so it is stored; 7 gives "7", which is not found; -1
                ' gives "-1", which is also absent. For a Short this accepts exactly 0 to 4.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    ' A rejected value shows a message box rather than throwing, so the caller
                    ' gets no exception.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna LiPe13c1 della tabella IVA_054", Value.ToString))
                    ' Returning here leaves the field at its previous value; the row is not
                    ' modified for a rejected value.
                    Return
                End If
                MyBase.SetField(Me(dtIVA_054.LiPe13c1Column), Value, dtIVA_054.LiPe13c1Column.ColumnName)
            End Set
        End Property

        Public Property LiPe13c2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe13c2Column), dtIVA_054.LiPe13c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe13c2Column), Value, dtIVA_054.LiPe13c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe13c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe13c2Column), dtIVA_054.LiPe13c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe14c1() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe14c1Column), dtIVA_054.LiPe14c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe14c1Column), Value, dtIVA_054.LiPe14c1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe14c1(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe14c1Column), dtIVA_054.LiPe14c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property LiPe14c2() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe14c2Column), dtIVA_054.LiPe14c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                MyBase.SetField(Me(dtIVA_054.LiPe14c2Column), Value, dtIVA_054.LiPe14c2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Accetta un parametro aggiuntivo se il valore deve essere negativo
        ''' </summary>
        ''' <param name="bolNegative">se true restituisce un valore negativo se false negativo</param>
        Public ReadOnly Property LiPe14c2(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(dtIVA_054.LiPe14c2Column), dtIVA_054.LiPe14c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the fourth column of the unique key and is limited to 3 characters.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return MyBase.GetFieldString(Me(dtIVA_054.Sys_NumArcColumn), dtIVA_054.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Me(dtIVA_054.Sys_NumArcColumn), Value, dtIVA_054.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_Identity is an auto-increment column and the last key column. Assigning it by hand
        ''' overrides the generated number and must not collide with another row's key.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_054.Sys_IdentityColumn), dtIVA_054.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtIVA_054.Sys_IdentityColumn), Value, dtIVA_054.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Sys_NumDic does not allow DBNull and has no default value, so it must be set before the
        ''' row is added to the table; otherwise adding the row fails.
        ''' </summary>
        Public Property Sys_NumDic() As Integer
            Get
                Return MyBase.GetFieldInt(Me(dtIVA_054.Sys_NumDicColumn), dtIVA_054.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal Value As Integer)
                MyBase.SetField(Me(dtIVA_054.Sys_NumDicColumn), Value, dtIVA_054.Sys_NumDicColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class
#End Region

#Region "datatableclass"

    '<generatedcode/>
    <DebuggerStepThrough()> Public Class _IVA_054DataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column objects, one per table column. They are filled by InitClass when the
        ''' columns are created, or by InitVars when the columns already exist.
        ''' </summary>
        Private dcFLAG As DataColumn
        Private dcDatVar As DataColumn
        Private dcOraVar As DataColumn
        Private dcFlagEdit As DataColumn
        Private dcChiavePadreDic As DataColumn
        Private dcChiavePadreCustom As DataColumn
        Private dcChiaveCustom As DataColumn
        Private dcLiPe1Mese As DataColumn
        Private dcLiPe1Trimestre As DataColumn
        Private dcLiPe1Subforniture As DataColumn
        Private dcLiPe1LiqGruppo As DataColumn
        Private dcLiPe2 As DataColumn
        Private dcLiPe3 As DataColumn
        Private dcLiPe4 As DataColumn
        Private dcLiPe5 As DataColumn
        Private dcLiPe6c1 As DataColumn
        Private dcLiPe6c2 As DataColumn
        Private dcLiPe7 As DataColumn
        Private dcLiPe8 As DataColumn
        Private dcLiPe9 As DataColumn
        Private dcLiPe10 As DataColumn
        Private dcLiPe11 As DataColumn
        Private dcLiPe13c1 As DataColumn
        Private dcLiPe13c2 As DataColumn
        Private dcLiPe14c1 As DataColumn
        Private dcLiPe14c2 As DataColumn
        Private dcSys_NumArc As DataColumn
        Private dcSys_Identity As DataColumn
        Private dcSys_NumDic As DataColumn

        ''' <summary>
        ''' Used when the dataset builds a fresh table: InitClass creates all columns and the key
        ''' before the base settings are assigned.
        ''' </summary>
        Friend Sub New()
            MyBase.New("IVA_054")
            InitClass()
            ' Assigns fixed literals to the base table properties NomeDatabase, YearForDbUnico,
            ' Schema, OrdineAggiornamento and ProgramNs. The same literals are repeated in the
            ' other constructor, so a change to one must be made in both.
            NomeDatabase = "TELROTRO-2025" : YearForDbUnico = "2025" : Schema = "" : OrdineAggiornamento = 0 : ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Copies only the table name and does not create any columns. The caller must add the
        ''' columns afterwards, as the deserialization path does through Merge, and then call
        ''' InitVars before any row property is used.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = "TELROTRO-2025" : YearForDbUnico = "2025" : Schema = "" : OrdineAggiornamento = 0 : ProgramNs = "Iva"
        End Sub

        ''' <summary>
        ''' Binds each cached field to an existing column by name. If a column with that name is
        ''' missing, the lookup returns Nothing, and the matching row property fails when it is
        ''' used.
        ''' </summary>
        Friend Sub InitVars()
            dcFLAG = MyBase.Columns("FLAG")
            dcDatVar = MyBase.Columns("DatVar")
            dcOraVar = MyBase.Columns("OraVar")
            dcFlagEdit = MyBase.Columns("FlagEdit")
            dcChiavePadreDic = MyBase.Columns("ChiavePadreDic")
            dcChiavePadreCustom = MyBase.Columns("ChiavePadreCustom")
            dcChiaveCustom = MyBase.Columns("ChiaveCustom")
            dcLiPe1Mese = MyBase.Columns("LiPe1Mese")
            dcLiPe1Trimestre = MyBase.Columns("LiPe1Trimestre")
            dcLiPe1Subforniture = MyBase.Columns("LiPe1Subforniture")
            dcLiPe1LiqGruppo = MyBase.Columns("LiPe1LiqGruppo")
            dcLiPe2 = MyBase.Columns("LiPe2")
            dcLiPe3 = MyBase.Columns("LiPe3")
            dcLiPe4 = MyBase.Columns("LiPe4")
            dcLiPe5 = MyBase.Columns("LiPe5")
            dcLiPe6c1 = MyBase.Columns("LiPe6c1")
            dcLiPe6c2 = MyBase.Columns("LiPe6c2")
            dcLiPe7 = MyBase.Columns("LiPe7")
            dcLiPe8 = MyBase.Columns("LiPe8")
            dcLiPe9 = MyBase.Columns("LiPe9")
            dcLiPe10 = MyBase.Columns("LiPe10")
            dcLiPe11 = MyBase.Columns("LiPe11")
            dcLiPe13c1 = MyBase.Columns("LiPe13c1")
            dcLiPe13c2 = MyBase.Columns("LiPe13c2")
            dcLiPe14c1 = MyBase.Columns("LiPe14c1")
            dcLiPe14c2 = MyBase.Columns("LiPe14c2")
            dcSys_NumArc = MyBase.Columns("Sys_NumArc")
            dcSys_Identity = MyBase.Columns("Sys_Identity")
            dcSys_NumDic = MyBase.Columns("Sys_NumDic")
        End Sub

        ''' <summary>
        ''' Creates the columns in a fixed order and adds each to the table, then adds the key
        ''' constraint last, because the constraint can only reference columns that are already in
        ''' the collection.
        ''' </summary>
        Private Sub InitClass()
            dcFLAG = New DataColumn("FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcFLAG.MaxLength = 1 : MyBase.Columns.Add(dcFLAG)
            dcDatVar = New DataColumn("DatVar", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcDatVar.MaxLength = 6 : MyBase.Columns.Add(dcDatVar)
            dcOraVar = New DataColumn("OraVar", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcOraVar.MaxLength = 4 : MyBase.Columns.Add(dcOraVar)
            dcFlagEdit = New DataColumn("FlagEdit", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcFlagEdit.MaxLength = 1 : MyBase.Columns.Add(dcFlagEdit)
            ' The three key text columns are marked with a "PK" extended property. The unique
            ' constraint at the end of this method also includes Sys_NumArc and Sys_Identity, so
            ' the actual key has five columns.
            dcChiavePadreDic = New DataColumn("ChiavePadreDic", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiavePadreDic.MaxLength = 4 : dcChiavePadreDic.ExtendedProperties.Add("PK", True) : MyBase.Columns.Add(dcChiavePadreDic)
            dcChiavePadreCustom = New DataColumn("ChiavePadreCustom", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiavePadreCustom.MaxLength = 7 : dcChiavePadreCustom.ExtendedProperties.Add("PK", True) : MyBase.Columns.Add(dcChiavePadreCustom)
            dcChiaveCustom = New DataColumn("ChiaveCustom", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcChiaveCustom.MaxLength = 3 : dcChiaveCustom.ExtendedProperties.Add("PK", True) : MyBase.Columns.Add(dcChiaveCustom)
            dcLiPe1Mese = New DataColumn("LiPe1Mese", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcLiPe1Mese.MaxLength = 2 : MyBase.Columns.Add(dcLiPe1Mese)
            dcLiPe1Trimestre = New DataColumn("LiPe1Trimestre", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcLiPe1Trimestre.MaxLength = 2 : MyBase.Columns.Add(dcLiPe1Trimestre)
            dcLiPe1Subforniture = New DataColumn("LiPe1Subforniture", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcLiPe1Subforniture.MaxLength = 1 : MyBase.Columns.Add(dcLiPe1Subforniture)
            dcLiPe1LiqGruppo = New DataColumn("LiPe1LiqGruppo", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcLiPe1LiqGruppo.MaxLength = 1 : MyBase.Columns.Add(dcLiPe1LiqGruppo)
            dcLiPe2 = New DataColumn("LiPe2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe2)
            dcLiPe3 = New DataColumn("LiPe3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe3)
            dcLiPe4 = New DataColumn("LiPe4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe4)
            dcLiPe5 = New DataColumn("LiPe5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe5)
            dcLiPe6c1 = New DataColumn("LiPe6c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe6c1)
            dcLiPe6c2 = New DataColumn("LiPe6c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe6c2)
            dcLiPe7 = New DataColumn("LiPe7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe7)
            dcLiPe8 = New DataColumn("LiPe8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe8)
            dcLiPe9 = New DataColumn("LiPe9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe9)
            dcLiPe10 = New DataColumn("LiPe10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe10)
            dcLiPe11 = New DataColumn("LiPe11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe11)
            ' LiPe13c1 is typed Int16, which is why its row property uses Short and GetFieldShort
            ' rather than the decimal helpers.
            dcLiPe13c1 = New DataColumn("LiPe13c1", GetType(System.Int16), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe13c1)
            dcLiPe13c2 = New DataColumn("LiPe13c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe13c2)
            dcLiPe14c1 = New DataColumn("LiPe14c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe14c1)
            dcLiPe14c2 = New DataColumn("LiPe14c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element) : MyBase.Columns.Add(dcLiPe14c2)
            dcSys_NumArc = New DataColumn("Sys_NumArc", GetType(System.String), Nothing, System.Data.MappingType.Element) : dcSys_NumArc.MaxLength = 3 : MyBase.Columns.Add(dcSys_NumArc)
            ' In each table instance the first added row gets Sys_Identity 1, the next 2, and so
            ' on in steps of 1, unless a value is assigned explicitly.
            dcSys_Identity = New DataColumn("Sys_Identity", GetType(System.Int32), Nothing, System.Data.MappingType.Element) : dcSys_Identity.AllowDBNull = False : dcSys_Identity.AutoIncrement = True : dcSys_Identity.AutoIncrementSeed = 1 : dcSys_Identity.AutoIncrementStep = 1 : MyBase.Columns.Add(dcSys_Identity)
            dcSys_NumDic = New DataColumn("Sys_NumDic", GetType(System.Int32), Nothing, System.Data.MappingType.Element) : dcSys_NumDic.AllowDBNull = False : MyBase.Columns.Add(dcSys_NumDic)
            ' Passing True makes this constraint the table's primary key, which is what allows
            ' Rows.Find in FindByKey to work. A row whose five values equal another row's raises a
            ' ConstraintException when it is added, as long as constraints are enforced.
            MyBase.Constraints.Add(New System.Data.UniqueConstraint("UqcIVA_054", New System.Data.DataColumn() {dcChiavePadreDic, dcChiavePadreCustom, dcChiaveCustom, dcSys_NumArc, dcSys_Identity}, True))
        End Sub

        ''' <summary>
        ''' The column accessors return the cached fields, so they return Nothing until InitClass or
        ''' InitVars has run on this instance.
        ''' </summary>
        Public ReadOnly Property FLAGColumn() As DataColumn
            Get
                Return dcFLAG
            End Get
        End Property

        Public ReadOnly Property DatVarColumn() As DataColumn
            Get
                Return dcDatVar
            End Get
        End Property

        Public ReadOnly Property OraVarColumn() As DataColumn
            Get
                Return dcOraVar
            End Get
        End Property

        Public ReadOnly Property FlagEditColumn() As DataColumn
            Get
                Return dcFlagEdit
            End Get
        End Property

        Public ReadOnly Property ChiavePadreDicColumn() As DataColumn
            Get
                Return dcChiavePadreDic
            End Get
        End Property

        Public ReadOnly Property ChiavePadreCustomColumn() As DataColumn
            Get
                Return dcChiavePadreCustom
            End Get
        End Property

        Public ReadOnly Property ChiaveCustomColumn() As DataColumn
            Get
                Return dcChiaveCustom
            End Get
        End Property

        Public ReadOnly Property LiPe1MeseColumn() As DataColumn
            Get
                Return dcLiPe1Mese
            End Get
        End Property

        Public ReadOnly Property LiPe1TrimestreColumn() As DataColumn
            Get
                Return dcLiPe1Trimestre
            End Get
        End Property

        Public ReadOnly Property LiPe1SubfornitureColumn() As DataColumn
            Get
                Return dcLiPe1Subforniture
            End Get
        End Property

        Public ReadOnly Property LiPe1LiqGruppoColumn() As DataColumn
            Get
                Return dcLiPe1LiqGruppo
            End Get
        End Property

        Public ReadOnly Property LiPe2Column() As DataColumn
            Get
                Return dcLiPe2
            End Get
        End Property

        Public ReadOnly Property LiPe3Column() As DataColumn
            Get
                Return dcLiPe3
            End Get
        End Property

        Public ReadOnly Property LiPe4Column() As DataColumn
            Get
                Return dcLiPe4
            End Get
        End Property

        Public ReadOnly Property LiPe5Column() As DataColumn
            Get
                Return dcLiPe5
            End Get
        End Property

        Public ReadOnly Property LiPe6c1Column() As DataColumn
            Get
                Return dcLiPe6c1
            End Get
        End Property

        Public ReadOnly Property LiPe6c2Column() As DataColumn
            Get
                Return dcLiPe6c2
            End Get
        End Property

        Public ReadOnly Property LiPe7Column() As DataColumn
            Get
                Return dcLiPe7
            End Get
        End Property

        Public ReadOnly Property LiPe8Column() As DataColumn
            Get
                Return dcLiPe8
            End Get
        End Property

        Public ReadOnly Property LiPe9Column() As DataColumn
            Get
                Return dcLiPe9
            End Get
        End Property

        Public ReadOnly Property LiPe10Column() As DataColumn
            Get
                Return dcLiPe10
            End Get
        End Property

        Public ReadOnly Property LiPe11Column() As DataColumn
            Get
                Return dcLiPe11
            End Get
        End Property

        Public ReadOnly Property LiPe13c1Column() As DataColumn
            Get
                Return dcLiPe13c1
            End Get
        End Property

        Public ReadOnly Property LiPe13c2Column() As DataColumn
            Get
                Return dcLiPe13c2
            End Get
        End Property

        Public ReadOnly Property LiPe14c1Column() As DataColumn
            Get
                Return dcLiPe14c1
            End Get
        End Property

        Public ReadOnly Property LiPe14c2Column() As DataColumn
            Get
                Return dcLiPe14c2
            End Get
        End Property

        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted that have not yet been
        ''' accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based index into Rows. An index outside 0 to Count-1 throws, and the cast holds
        ''' because every row is created by NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As _IVA_054Row
            Get
                Return CType(MyBase.Rows(index), _IVA_054Row)
            End Get
        End Property

        ''' <summary>
        ''' The base Clone copies the structure without data. InitVars then rebinds the cached
        ''' column fields to the clone's own columns, so the clone's rows and accessors do not use
        ''' the original table's columns.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim cln As _IVA_054DataTable = CType(MyBase.Clone, _IVA_054DataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Returns a detached typed row with auto-increment and default values filled in. It is not
        ''' part of the table until it is passed to Add_IVA_054Row.
        ''' </summary>
        Public Function New_IVA_054Row() As _IVA_054Row
            Return CType(MyBase.NewRow, _IVA_054Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection completely instead of marking it
        ''' Deleted, so change tracking does not report it as a deletion to be saved.
        ''' </summary>
        Public Sub Remove_IVA_054Row(ByVal row As _IVA_054Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding checks the unique key and the non-null Sys_Identity and Sys_NumDic columns, and
        ''' throws when one of them fails. The row must come from this table's New_IVA_054Row.
        ''' </summary>
        Public Sub Add_IVA_054Row(ByVal row As _IVA_054Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates the underlying row collection; each item is an _IVA_054Row, but it is
        ''' returned as Object.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' NewRow goes through this override, so every row in the table is an _IVA_054Row whose
        ''' constructor caches the typed table.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_054Row(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type it holds, consistent with NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_054Row)
        End Function

        ''' <summary>
        ''' The values must follow the constraint's column order: ChiavePadreDic, ChiavePadreCustom,
        ''' ChiaveCustom, Sys_NumArc, Sys_Identity. For example, ("A1", "B2", "C3", "001", 5) finds
        ''' the row with exactly those five values, and returns Nothing when no row matches.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadreDic As String, ByVal ChiavePadreCustom As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Integer) As _IVA_054Row
            Return CType(MyBase.Rows.Find(New Object() {ChiavePadreDic, ChiavePadreCustom, ChiaveCustom, Sys_NumArc, Sys_Identity}), _IVA_054Row)
        End Function

    End Class
#End Region

    ''' <summary>
    ''' Typed reference to the dataset's one table, set by InitClass or InitVars and returned by the
    ''' _IVA_054 property.
    ''' </summary>
    Private dtIVA_054 As _IVA_054DataTable

    ''' <summary>
    ''' Normal construction: InitClass creates and registers a new table with all its columns.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitClass()
    End Sub

    ''' <summary>
    ''' Deserialization constructor. When a schema string was stored, the typed table is rebuilt
    ''' from it. Otherwise the dataset is built fresh, and the serialized data is read in either
    ''' case.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The schema is stored under the "XmlSchema" key; a Nothing value sends construction down
        ' the fresh-build branch.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        If Not (strSchema Is Nothing) Then
            Dim ds As New DataSet()
            ' The schema is first loaded into a plain DataSet, which provides the table definition
            ' and settings copied below.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The typed table created here has only its name; its columns arrive through the Merge
            ' that follows.
            If Not (ds.Tables("IVA_054") Is Nothing) Then MyBase.Tables.Add(New _IVA_054DataTable(ds.Tables("IVA_054")))
            ' The name and constraint setting are copied from the schema dataset, then Merge with
            ' MissingSchemaAction.Add adds the schema's columns to the typed table. Merge must run
            ' before InitVars, or the column lookups find nothing.
            MyBase.DataSetName = ds.DataSetName : MyBase.EnforceConstraints = ds.EnforceConstraints : MyBase.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            ' Binds the typed fields to the merged columns. Without this call dtIVA_054 and every
            ' cached column field would stay Nothing.
            InitVars()
        Else
            ' With no stored schema, the dataset is built exactly as in the parameterless
            ' constructor.
            InitClass()
        End If
        ' Loads the serialized row data into the tables that now exist.
        MyBase.GetSerializationData(info, context)
    End Sub

    ''' <summary>
    ''' Looks up the table by name and rebinds its column fields. If no table named "IVA_054"
    ''' exists, dtIVA_054 stays Nothing and the table-level InitVars is skipped.
    ''' </summary>
    Friend Sub InitVars()
        dtIVA_054 = CType(MyBase.Tables("IVA_054"), _IVA_054DataTable)
        If Not (dtIVA_054 Is Nothing) Then dtIVA_054.InitVars()
    End Sub

    ''' <summary>
    ''' Enforces constraints from the start, so key and null violations throw as soon as rows are
    ''' added rather than later.
    ''' </summary>
    Private Sub InitClass()
        DataSetName = "dsIVA_054"
        EnforceConstraints = True
        dtIVA_054 = New _IVA_054DataTable()
        MyBase.Tables.Add(dtIVA_054)
    End Sub

    ''' <summary>
    ''' Returning False keeps tables out of the standard serialized content, because the schema
    ''' string and the deserialization constructor rebuild them instead.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Relations are likewise not serialized separately; this dataset defines none.
    ''' </summary>
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Compares exact runtime types, so a table of a derived type does not match. It returns the
    ''' first matching table in collection order, or Nothing when there is none.
    ''' </summary>
    Public Function GetTabellaByType(ByVal objtype As Type) As DataTableBase
        Dim dt As DataTable
        For Each dt In Tables
            If Object.Equals(dt.GetType, objtype) Then Return dt
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the cached typed table. It is Nothing only if InitVars found no table with the
    ''' expected name.
    ''' </summary>
    Public ReadOnly Property _IVA_054() As _IVA_054DataTable
        Get
            Return dtIVA_054
        End Get
    End Property

    ''' <summary>
    ''' As with the table clone, InitVars points the copy's typed fields at the copy's own table and
    ''' columns before it is returned.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As dsIVA_054 = CType(MyBase.Clone, dsIVA_054)
        cln.InitVars() : Return cln
    End Function

End Class
