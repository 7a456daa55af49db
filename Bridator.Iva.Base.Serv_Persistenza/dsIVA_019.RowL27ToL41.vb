Option Infer On
Option Explicit On
Option Strict On



Partial Public Class dsIVA_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' Unlike the other amount lines, L27 is declared here only in its read-only form that
        ''' takes bolNegative. This code offers no parameterless getter and no setter for it.
        ''' </summary>
        Public ReadOnly Property L27(ByVal bolNegative As Boolean) As Long
            Get
                ' The cell is fetched by column object on every read and passed to GetFieldlong
                ' with the column's name and the caller's flag. The row caches nothing, so any
                ' change made to the L27 column elsewhere shows up on the next read of L27(True)
                ' or L27(False).
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L27Column), Me.dtIVA_019.L27Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Each amount line has two properties, overloaded by their parameters. This parameterless
        ''' one reads and writes the value as stored, and its getter always passes False to
        ''' GetFieldlong. So L28() returns the same value as L28(False), and callers who want the
        ''' sign applied must use the overload with the Boolean argument.
        ''' </summary>
        Public Property L28() As Long
            Get
                ' The parameterless getter and the bolNegative overload read the same cell through
                ' the same helper and differ only in the third argument. Anyone changing how L28
                ' is read must edit both bodies, or the two forms will start returning different
                ' values for False.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L28Column), Me.dtIVA_019.L28Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell goes to SetField together with the new value, and Of Long is
                ' stated explicitly. Under Option Strict an Integer argument widens to Long by
                ' itself, while a Decimal or Double must first be converted with CLng.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L28Column), Value, Me.dtIVA_019.L28Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only overload forwards bolNegative unchanged to GetFieldlong. It has no
        ''' setter, so a write always goes through the parameterless property, and the stored value
        ''' is never changed by the sign flag.
        ''' </summary>
        Public ReadOnly Property L28(ByVal bolNegative As Boolean) As Long
            Get
                ' An assignment such as L28(True) = x does not compile, because this overload is
                ' ReadOnly. The flag can only affect what GetFieldlong returns for this call.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L28Column), Me.dtIVA_019.L28Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L29 repeats the pattern of L28: the parameterless form reads and writes the stored
        ''' value, and the Boolean form only reads.
        ''' </summary>
        Public Property L29() As Long
            Get
                ' Because False is hard-coded here, L29 and L29(False) always give the same
                ' result.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L29Column), Me.dtIVA_019.L29Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' This setter writes only the L29 column, and no other column of the row changes
                ' as a side effect.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L29Column), Value, Me.dtIVA_019.L29Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L29(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and its name are both taken from dtIVA_019.L29Column, so the name
                ' passed always belongs to the column actually read.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L29Column), Me.dtIVA_019.L29Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Flags are Short and are read through GetFieldShort, which takes no bolNegative argument.
        ''' For that reason a flag has no sign-aware overload, unlike the amount lines.
        ''' </summary>
        Public Property FlagL30Dovuta() As Short
            Get
                ' Reading this flag goes to its own column only. Its value has no effect on what
                ' L30Dovuta returns, so any link between the flag and the amount is for callers to
                ' keep.
                Return Me.GetFieldShort(Me(Me.dtIVA_019.FlagL30DovutaColumn), Me.dtIVA_019.FlagL30DovutaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' Any Short is stored as given, since this setter checks no list of allowed codes
                ' the way CalcL12 and VariazioneVers do. Under Option Strict an Integer variable
                ' needs CShort, which throws OverflowException outside -32768 to 32767, as
                ' CShort(40000) does.
                Me.SetField(Of Short)(Me(Me.dtIVA_019.FlagL30DovutaColumn), Value, Me.dtIVA_019.FlagL30DovutaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' L30Dovuta, L30Versata, L30RicComunica and L30 are four separate columns. Setting any one
        ''' of them leaves the other three as they were.
        ''' </summary>
        Public Property L30Dovuta() As Long
            Get
                ' False here means the stored L30Dovuta is returned as is, whatever FlagL30Dovuta
                ' currently holds.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30DovutaColumn), Me.dtIVA_019.L30DovutaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L30DovutaColumn), Value, Me.dtIVA_019.L30DovutaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30Dovuta(ByVal bolNegative As Boolean) As Long
            Get
                ' Each of the four L30 columns has a bolNegative form. A caller summing them with
                ' the flag set must use the Boolean overload on every term, because mixing
                ' L30Dovuta() with L30Versata(True) combines reads made with different flags.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30DovutaColumn), Me.dtIVA_019.L30DovutaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L30Versata() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30VersataColumn), Me.dtIVA_019.L30VersataColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the L30Versata column is written, and L30 keeps its previous value until it
                ' is set itself.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L30VersataColumn), Value, Me.dtIVA_019.L30VersataColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30Versata(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30VersataColumn), Me.dtIVA_019.L30VersataColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L30RicComunica() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30RicComunicaColumn), Me.dtIVA_019.L30RicComunicaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' L30RicComunica is a Long like the other L30 amounts, so a Decimal result must go
                ' through CLng before it can be assigned here.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L30RicComunicaColumn), Value, Me.dtIVA_019.L30RicComunicaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30RicComunica(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30RicComunicaColumn), Me.dtIVA_019.L30RicComunicaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L30() As Long
            Get
                ' L30 is read from its own stored column, and nothing in this row derives it from
                ' L30Dovuta, L30Versata or L30RicComunica at read time.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30Column), Me.dtIVA_019.L30Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L30Column), Value, Me.dtIVA_019.L30Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L30(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L30Column), Me.dtIVA_019.L30Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L31() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L31Column), Me.dtIVA_019.L31Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting L31 writes a single cell, and totals such as TotDeb or TotCre are left
                ' as they were.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L31Column), Value, Me.dtIVA_019.L31Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L31(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L31Column), Me.dtIVA_019.L31Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The totals are plain stored columns, just like the lines. No setter in this row
        ''' recomputes TotDeb, TotCre or TotIvaCre when a line changes. Whoever updates the lines
        ''' must also set the totals, or the row is left inconsistent.
        ''' </summary>
        Public Property TotDeb() As Long
            Get
                ' TotDeb is read with False like every parameterless Long getter. A caller
                ' comparing it with a sum of lines read through the Boolean overloads must read
                ' TotDeb with the same flag.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.TotDebColumn), Me.dtIVA_019.TotDebColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' A sum of Long lines, for example L28 + L29, is already Long and can be assigned
                ' directly. A total built from Decimal fields needs CLng first, and CLng rounds
                ' half to even, so 2.5D becomes 2.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.TotDebColumn), Value, Me.dtIVA_019.TotDebColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotDeb(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.TotDebColumn), Me.dtIVA_019.TotDebColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.TotCreColumn), Me.dtIVA_019.TotCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting TotCre leaves TotDeb and TotIvaCre unchanged, because each total sits in
                ' its own column.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.TotCreColumn), Value, Me.dtIVA_019.TotCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.TotCreColumn), Me.dtIVA_019.TotCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotIvaCre() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.TotIvaCreColumn), Me.dtIVA_019.TotIvaCreColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' TotIvaCre is stored independently of TotCre, and writing either one does not
                ' alter the other.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.TotIvaCreColumn), Value, Me.dtIVA_019.TotIvaCreColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotIvaCre(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.TotIvaCreColumn), Me.dtIVA_019.TotIvaCreColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L32() As Long
            Get
                ' L32 begins the second run of amount lines, and it uses the same getter, setter
                ' and read-only overload as L28 through L31.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L32Column), Me.dtIVA_019.L32Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L32Column), Value, Me.dtIVA_019.L32Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L32(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L32Column), Me.dtIVA_019.L32Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L33() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L33Column), Me.dtIVA_019.L33Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the L33 cell is written, with the new value passed as a Long.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L33Column), Value, Me.dtIVA_019.L33Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L33(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L33Column), Me.dtIVA_019.L33Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L34() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L34Column), Me.dtIVA_019.L34Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The setter passes the current cell first, so SetField receives both the old and
                ' the new value of L34 in a single call.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L34Column), Value, Me.dtIVA_019.L34Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L34(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L34Column), Me.dtIVA_019.L34Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L35() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L35Column), Me.dtIVA_019.L35Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing L35 leaves L36 and CalcL36 untouched.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L35Column), Value, Me.dtIVA_019.L35Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L35(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L35Column), Me.dtIVA_019.L35Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L36() As Long
            Get
                ' L36 is read with GetFieldlong as a Long, while CalcL36 is read with
                ' GetFieldShort as a Short. The two cannot be swapped in an assignment without an
                ' explicit conversion under Option Strict.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L36Column), Me.dtIVA_019.L36Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L36Column), Value, Me.dtIVA_019.L36Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L36(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L36Column), Me.dtIVA_019.L36Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' CalcL36 is a separate Short column. Writing L36 does not change it, and writing it does
        ''' not change L36.
        ''' </summary>
        Public Property CalcL36() As Short
            Get
                ' CalcL36 has no sign-aware overload. Unlike CalcL12, its setter accepts any Short
                ' without checking it against a list.
                Return Me.GetFieldShort(Me(Me.dtIVA_019.CalcL36Column), Me.dtIVA_019.CalcL36Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' An in-range constant such as 0 or 1 can be assigned directly, but an Integer
                ' variable needs CShort under Option Strict.
                Me.SetField(Of Short)(Me(Me.dtIVA_019.CalcL36Column), Value, Me.dtIVA_019.CalcL36Column.ColumnName)
            End Set
        End Property

        Public Property L37() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L37Column), Me.dtIVA_019.L37Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' L37 is written only here. No other setter in this row writes to the L37 column.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L37Column), Value, Me.dtIVA_019.L37Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L37(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L37Column), Me.dtIVA_019.L37Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L38() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L38Column), Me.dtIVA_019.L38Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Writing L38 affects only its own cell, so values derived from it are left for
                ' the caller to update.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L38Column), Value, Me.dtIVA_019.L38Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L38(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L38Column), Me.dtIVA_019.L38Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L39() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L39Column), Me.dtIVA_019.L39Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' L39 is stored as a Long, so amounts carrying decimals must be rounded or
                ' converted before they are assigned.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L39Column), Value, Me.dtIVA_019.L39Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L39(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L39Column), Me.dtIVA_019.L39Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L40() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L40Column), Me.dtIVA_019.L40Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Only the L40 cell changes, and L41c1 and L41c2 keep their values.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L40Column), Value, Me.dtIVA_019.L40Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L40(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L40Column), Me.dtIVA_019.L40Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L41c1() As Long
            Get
                ' L41c1 and L41c2 are two independent columns. Each has its own getter pair and
                ' setter, and no property in this row combines them.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c1Column), Me.dtIVA_019.L41c1Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L41c1Column), Value, Me.dtIVA_019.L41c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c1Column), Me.dtIVA_019.L41c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L41c2() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c2Column), Me.dtIVA_019.L41c2Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' Setting L41c2 does not touch L41c1, so a caller filling both must assign each
                ' one.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.L41c2Column), Value, Me.dtIVA_019.L41c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property L41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_019.L41c2Column), Me.dtIVA_019.L41c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' X1Iva has only the parameterless form and always reads with False. Any sign handling for
        ''' this value is left to the caller.
        ''' </summary>
        Public Property X1Iva() As Long
            Get
                ' No X1Iva(Boolean) overload exists, so code such as X1Iva(True) does not compile.
                ' This getter is the only way to read the column through this row.
                Return Me.GetFieldlong(Me(Me.dtIVA_019.X1IvaColumn), Me.dtIVA_019.X1IvaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The value is stored as given, with the explicit Of Long type argument used by
                ' the other amount setters.
                Me.SetField(Of Long)(Me(Me.dtIVA_019.X1IvaColumn), Value, Me.dtIVA_019.X1IvaColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
