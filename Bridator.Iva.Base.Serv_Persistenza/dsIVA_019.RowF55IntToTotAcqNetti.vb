' Typed accessors for the row class of the dsIVA_019 dataset. Each column of the row is exposed as
' a strongly typed property that reads and writes the underlying DataRow cell. Long columns are
' read through the base class's GetFieldlong helper. A read/write property passes a fixed False
' flag, and a read-only overload of the same name forwards the caller's bolNegative instead.
' String and Short columns go through GetFieldString and GetFieldShort, and every write goes
' through SetField. The class keeps no state of its own, and Riporto1 is the only setter that
' checks a value before storing it.
Partial Public Class dsIVA_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' F55_Int starts the Long pattern used by most columns. This read/write property and the
        ''' bolNegative overload below share one column, so a value set here is what the overload
        ''' reads back.
        ''' </summary>
        Public Property F55_Int() As Long
            Get
                ' The getter hands GetFieldlong the cell value, the column name and a fixed False
                ' flag. Any conversion of the stored object, DBNull included, happens inside that
                ' base-class helper and not here.
                Return GetFieldlong(Me(dtIVA_019.F55_IntColumn), dtIVA_019.F55_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writes go through SetField rather than assigning Me(column) directly. Whatever
                ' handling the base row class attaches to a change therefore applies to every
                ' setter in this class.
                SetField(Me(dtIVA_019.F55_IntColumn), value, dtIVA_019.F55_IntColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The caller's bolNegative is passed straight through as GetFieldlong's third argument, so
        ''' F55_Int(False) returns exactly what F55_Int() returns.
        ''' </summary>
        Public ReadOnly Property F55_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.F55_IntColumn), dtIVA_019.F55_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F_TotImp_Int is stored in its own column. No code here derives it from F55_Int or the L
        ''' fields, so it holds only what a caller sets.
        ''' </summary>
        Public Property F_TotImp_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.F_TotImp_IntColumn), dtIVA_019.F_TotImp_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.F_TotImp_IntColumn), value, dtIVA_019.F_TotImp_IntColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' With bolNegative True, the result depends entirely on GetFieldlong. This overload adds
        ''' no sign logic of its own.
        ''' </summary>
        Public ReadOnly Property F_TotImp_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.F_TotImp_IntColumn), dtIVA_019.F_TotImp_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L1_Int through L4_Int each map to a separate column with the same getter, setter and
        ''' overload shape. Setting one never changes another.
        ''' </summary>
        Public Property L1_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L1_IntColumn), dtIVA_019.L1_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.L1_IntColumn), value, dtIVA_019.L1_IntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L1_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L1_IntColumn), dtIVA_019.L1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L2_Int follows the same shape as L1_Int. Its value is read back unchanged through either
        ''' the plain form or the overload with False.
        ''' </summary>
        Public Property L2_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L2_IntColumn), dtIVA_019.L2_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.L2_IntColumn), value, dtIVA_019.L2_IntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L2_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L2_IntColumn), dtIVA_019.L2_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L3_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L3_IntColumn), dtIVA_019.L3_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.L3_IntColumn), value, dtIVA_019.L3_IntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L3_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L3_IntColumn), dtIVA_019.L3_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property L4_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L4_IntColumn), dtIVA_019.L4_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.L4_IntColumn), value, dtIVA_019.L4_IntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L4_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L4_IntColumn), dtIVA_019.L4_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L3DebDaInt is a different column from L3_Int. Writing L3_Int leaves this value
        ''' untouched, and the reverse is also true.
        ''' </summary>
        Public Property L3DebDaInt() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L3DebDaIntColumn), dtIVA_019.L3DebDaIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.L3DebDaIntColumn), value, dtIVA_019.L3DebDaIntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L3DebDaInt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L3DebDaIntColumn), dtIVA_019.L3DebDaIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' L4CreDaInt is likewise independent of L4_Int. The two are never synchronised by this
        ''' class.
        ''' </summary>
        Public Property L4CreDaInt() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L4CreDaIntColumn), dtIVA_019.L4CreDaIntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.L4CreDaIntColumn), value, dtIVA_019.L4CreDaIntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property L4CreDaInt(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.L4CreDaIntColumn), dtIVA_019.L4CreDaIntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' G1_10_Int uses the same GetFieldlong/SetField pair as the other Long columns. It has no
        ''' validation in its setter.
        ''' </summary>
        Public Property G1_10_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.G1_10_IntColumn), dtIVA_019.G1_10_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.G1_10_IntColumn), value, dtIVA_019.G1_10_IntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property G1_10_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.G1_10_IntColumn), dtIVA_019.G1_10_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DicOrig is a String column read through GetFieldString. That helper takes no sign flag,
        ''' which is why String properties have no bolNegative overload.
        ''' </summary>
        Public Property DicOrig() As String
            Get
                Return GetFieldString(Me(dtIVA_019.DicOrigColumn), dtIVA_019.DicOrigColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_019.DicOrigColumn), value, dtIVA_019.DicOrigColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' X1Iva_Orig and X2_Orig are Long columns with the usual pair of accessors. They are kept
        ''' apart from X1Iva_Int, so setting one does not touch the other.
        ''' </summary>
        Public Property X1Iva_Orig() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.X1Iva_OrigColumn), dtIVA_019.X1Iva_OrigColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.X1Iva_OrigColumn), value, dtIVA_019.X1Iva_OrigColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property X1Iva_Orig(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.X1Iva_OrigColumn), dtIVA_019.X1Iva_OrigColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property X2_Orig() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.X2_OrigColumn), dtIVA_019.X2_OrigColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.X2_OrigColumn), value, dtIVA_019.X2_OrigColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property X2_Orig(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.X2_OrigColumn), dtIVA_019.X2_OrigColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Calc_SezInt is read with GetFieldShort. Like the String columns it has a single
        ''' read/write property, and its setter stores any Short without a range check.
        ''' </summary>
        Public Property Calc_SezInt() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.Calc_SezIntColumn), dtIVA_019.Calc_SezIntColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_019.Calc_SezIntColumn), value, dtIVA_019.Calc_SezIntColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' X1Iva_Int has its own column, separate from X1Iva_Orig. Both must be set explicitly if a
        ''' caller wants them to match.
        ''' </summary>
        Public Property X1Iva_Int() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.X1Iva_IntColumn), dtIVA_019.X1Iva_IntColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.X1Iva_IntColumn), value, dtIVA_019.X1Iva_IntColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property X1Iva_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.X1Iva_IntColumn), dtIVA_019.X1Iva_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' DatPresenta_Int is held as a String. No parsing or format check happens in this class,
        ''' so any text set here is stored as given.
        ''' </summary>
        Public Property DatPresenta_Int() As String
            Get
                Return GetFieldString(Me(dtIVA_019.DatPresenta_IntColumn), dtIVA_019.DatPresenta_IntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_019.DatPresenta_IntColumn), value, dtIVA_019.DatPresenta_IntColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' DataVer and NumVer are also plain String columns. They pass through GetFieldString and
        ''' SetField with no checks of any kind.
        ''' </summary>
        Public Property DataVer() As String
            Get
                Return GetFieldString(Me(dtIVA_019.DataVerColumn), dtIVA_019.DataVerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_019.DataVerColumn), value, dtIVA_019.DataVerColumn.ColumnName)
            End Set

        End Property

        Public Property NumVer() As String
            Get
                Return GetFieldString(Me(dtIVA_019.NumVerColumn), dtIVA_019.NumVerColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_019.NumVerColumn), value, dtIVA_019.NumVerColumn.ColumnName)
            End Set

        End Property

        Public Property Riporto1() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.Riporto1Column), dtIVA_019.Riporto1Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The test is a substring search in "0|1". A Short's ToString gives digits with an
                ' optional minus sign, so only 0 and 1 match. For example, 1 gives "1", which is
                ' found, while 10 gives "10" and -1 gives "-1", neither of which appears in "0|1".
                If Not "0|1".Contains(value.ToString) Then
                    ' For a rejected value, a message box is shown and SetField is skipped. The
                    ' row keeps its previous Riporto1, and the caller gets no exception or return
                    ' signal.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Riporto1 della tabella IVA_019", value.ToString))
                Else
                    SetField(Me(dtIVA_019.Riporto1Column), value, dtIVA_019.Riporto1Column.ColumnName)
                End If
            End Set

        End Property

        ''' <summary>
        ''' TotAcq and TotAcqImp are two separate columns. Writing one does not recompute or change
        ''' the other.
        ''' </summary>
        Public Property TotAcq() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqColumn), dtIVA_019.TotAcqColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.TotAcqColumn), value, dtIVA_019.TotAcqColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TotAcq(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqColumn), dtIVA_019.TotAcqColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAcqImp has the same read/write property and bolNegative overload as TotAcq, each
        ''' backed by its own column.
        ''' </summary>
        Public Property TotAcqImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqImpColumn), dtIVA_019.TotAcqImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.TotAcqImpColumn), value, dtIVA_019.TotAcqImpColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property TotAcqImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqImpColumn), dtIVA_019.TotAcqImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike Riporto1, this setter stores any Short without checking it. Nothing here links
        ''' FlagAcqBeniAmm to AcqBeniAmm or AcqBeniAmmImp.
        ''' </summary>
        Public Property FlagAcqBeniAmm() As Short
            Get
                Return GetFieldShort(Me(dtIVA_019.FlagAcqBeniAmmColumn), dtIVA_019.FlagAcqBeniAmmColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                SetField(Me(dtIVA_019.FlagAcqBeniAmmColumn), value, dtIVA_019.FlagAcqBeniAmmColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' AcqBeniAmm is stored whatever FlagAcqBeniAmm holds. This class never clears or ignores
        ''' it based on that flag.
        ''' </summary>
        Public Property AcqBeniAmm() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmColumn), dtIVA_019.AcqBeniAmmColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.AcqBeniAmmColumn), value, dtIVA_019.AcqBeniAmmColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AcqBeniAmm(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmColumn), dtIVA_019.AcqBeniAmmColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' AcqBeniAmmImp follows the standard Long pattern. Its overload forwards bolNegative to
        ''' GetFieldlong unchanged.
        ''' </summary>
        Public Property AcqBeniAmmImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmImpColumn), dtIVA_019.AcqBeniAmmImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.AcqBeniAmmImpColumn), value, dtIVA_019.AcqBeniAmmImpColumn.ColumnName)
            End Set

        End Property

        Public ReadOnly Property AcqBeniAmmImp(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.AcqBeniAmmImpColumn), dtIVA_019.AcqBeniAmmImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAcqNetti is a stored column like the others. No code in this class computes it from
        ''' TotAcq or AcqBeniAmm, so it reflects only what was last set.
        ''' </summary>
        Public Property TotAcqNetti() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiColumn), dtIVA_019.TotAcqNettiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_019.TotAcqNettiColumn), value, dtIVA_019.TotAcqNettiColumn.ColumnName)
            End Set

        End Property

        ''' <summary>
        ''' The overload reads the same TotAcqNetti column as the property above. Only the flag
        ''' given to GetFieldlong differs.
        ''' </summary>
        Public ReadOnly Property TotAcqNetti(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiColumn), dtIVA_019.TotAcqNettiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' TotAcqNettiImp is exposed only through this read/write property. Its getter always
        ''' passes False, and no overload here lets a caller pass another bolNegative value for this
        ''' column.
        ''' </summary>
        Public Property TotAcqNettiImp() As Long
            Get
                Return GetFieldlong(Me(dtIVA_019.TotAcqNettiImpColumn), dtIVA_019.TotAcqNettiImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The setter stores the value through SetField exactly as the other Long columns
                ' do. Nothing updates TotAcqNetti in step with it.
                SetField(Me(dtIVA_019.TotAcqNettiImpColumn), value, dtIVA_019.TotAcqNettiImpColumn.ColumnName)
            End Set

        End Property

    End Class

End Class
