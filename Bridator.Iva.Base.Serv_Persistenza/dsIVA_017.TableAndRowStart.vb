'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class dsIVA_017
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_017DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable

        ''' <summary>
        ''' Each Column property of this table returns the DataColumn held in a field of this
        ''' instance rather than looking the column up by name. Repeated calls therefore give back
        ''' the same object, and a getter returns Nothing while its field is unassigned. Row
        ''' accessors index with these objects, which skips the name lookup and keeps working if a
        ''' column's ColumnName changes.
        ''' </summary>
        Public ReadOnly Property F19c2BeniUsatiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF19c2BeniUsati
            End Get
        End Property

        ''' <summary>
        ''' F19c1, F19c2 and F19c2BeniUsati are three separate columns, each with its own field;
        ''' none of these properties ties one column's value to another's.
        ''' </summary>
        Public ReadOnly Property F19c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF19c1
            End Get
        End Property

        Public ReadOnly Property F19c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF19c2
            End Get
        End Property

        Public ReadOnly Property F20Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF20
            End Get
        End Property

        Public ReadOnly Property F21Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF21
            End Get
        End Property

        Public ReadOnly Property F22Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF22
            End Get
        End Property

        Public ReadOnly Property F23AltrAcqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF23AltrAcq
            End Get
        End Property

        Public ReadOnly Property F23Art32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF23Art32
            End Get
        End Property

        Public ReadOnly Property F23Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF23
            End Get
        End Property

        Public ReadOnly Property F24Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF24
            End Get
        End Property

        Public ReadOnly Property F25c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF25c1
            End Get
        End Property

        Public ReadOnly Property F25c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF25c2
            End Get
        End Property

        Public ReadOnly Property F26Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF26
            End Get
        End Property

        Public ReadOnly Property F26ripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF26rip
            End Get
        End Property

        Public ReadOnly Property F27Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF27
            End Get
        End Property

        ''' <summary>
        ''' The six F28 properties each return their own field, so reassigning one field changes
        ''' only the column handed out by that one property.
        ''' </summary>
        Public ReadOnly Property F28AcqC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28AcqC1
            End Get
        End Property

        Public ReadOnly Property F28AcqC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28AcqC2
            End Get
        End Property

        Public ReadOnly Property F28ImpC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28ImpC1
            End Get
        End Property

        Public ReadOnly Property F28ImpC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28ImpC2
            End Get
        End Property

        Public ReadOnly Property F28AcqRsmC1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28AcqRsmC1
            End Get
        End Property

        Public ReadOnly Property F28AcqRsmC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF28AcqRsmC2
            End Get
        End Property

        Public ReadOnly Property F29DiffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF29Diff
            End Get
        End Property

        Public ReadOnly Property F29c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF29c1
            End Get
        End Property

        Public ReadOnly Property F29c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF29c2
            End Get
        End Property

        Public ReadOnly Property F29c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF29c3
            End Get
        End Property

        ''' <summary>
        ''' F29c4Man and F29c4 are two columns with separate fields, so a value set in one is not
        ''' seen through the other's property; the table itself does not choose between them.
        ''' </summary>
        Public ReadOnly Property F29c4ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF29c4Man
            End Get
        End Property

        Public ReadOnly Property F29c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF29c4
            End Get
        End Property

        ''' <summary>
        ''' The prefix is spelled CalcSez here but CalSez for sections 4 to 10 below, so a search
        ''' for either spelling alone misses part of the set; each name must be used exactly as
        ''' written.
        ''' </summary>
        Public ReadOnly Property CalcSez3_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalcSez3_4
            End Get
        End Property

        ''' <summary>
        ''' Among these properties, BarSez1 to BarSez3 have no CalSez counterpart, while sections 4
        ''' to 10 come as CalSez and BarSez pairs, each column with its own field.
        ''' </summary>
        Public ReadOnly Property BarSez1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez1
            End Get
        End Property

        Public ReadOnly Property BarSez2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez2
            End Get
        End Property

        Public ReadOnly Property BarSez3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez3
            End Get
        End Property

        Public ReadOnly Property CalSez4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez4
            End Get
        End Property

        Public ReadOnly Property BarSez4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez4
            End Get
        End Property

        Public ReadOnly Property CalSez5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez5
            End Get
        End Property

        Public ReadOnly Property BarSez5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez5
            End Get
        End Property

        Public ReadOnly Property CalSez6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez6
            End Get
        End Property

        Public ReadOnly Property BarSez6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez6
            End Get
        End Property

        Public ReadOnly Property CalSez7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez7
            End Get
        End Property

        Public ReadOnly Property BarSez7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez7
            End Get
        End Property

        Public ReadOnly Property CalSez8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez8
            End Get
        End Property

        Public ReadOnly Property BarSez8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez8
            End Get
        End Property

        Public ReadOnly Property CalSez9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez9
            End Get
        End Property

        Public ReadOnly Property BarSez9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez9
            End Get
        End Property

        Public ReadOnly Property CalSez10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcCalSez10
            End Get
        End Property

        Public ReadOnly Property BarSez10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcBarSez10
            End Get
        End Property

        Public ReadOnly Property F31c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31c1
            End Get
        End Property

        Public ReadOnly Property F31c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF31c2
            End Get
        End Property

        Public ReadOnly Property F32Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF32
            End Get
        End Property

        Public ReadOnly Property F33Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF33
            End Get
        End Property

        Public ReadOnly Property F34OpEsentiVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34OpEsentiVE
            End Get
        End Property

        Public ReadOnly Property F34OpEsentiEscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34OpEsentiEsc
            End Get
        End Property

        Public ReadOnly Property F34c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c1
            End Get
        End Property

        Public ReadOnly Property F34c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c2
            End Get
        End Property

        Public ReadOnly Property F34c3Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c3
            End Get
        End Property

        Public ReadOnly Property F34c4Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c4
            End Get
        End Property

        Public ReadOnly Property F34c5Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c5
            End Get
        End Property

        Public ReadOnly Property F34c6Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c6
            End Get
        End Property

        Public ReadOnly Property F34c7Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c7
            End Get
        End Property

        Public ReadOnly Property F34c8Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c8
            End Get
        End Property

        ''' <summary>
        ''' F34Calc9, F34c9Man and F34c9 are three separate columns with their own fields; as with
        ''' F29c4Man and F29c4, nothing in these getters copies between them or selects one of them.
        ''' </summary>
        Public ReadOnly Property F34Calc9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34Calc9
            End Get
        End Property

        Public ReadOnly Property F34c9ManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c9Man
            End Get
        End Property

        Public ReadOnly Property F34c9Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF34c9
            End Get
        End Property

        Public ReadOnly Property F35Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF35
            End Get
        End Property

        Public ReadOnly Property F36Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF36
            End Get
        End Property

        Public ReadOnly Property F37Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF37
            End Get
        End Property

        Public ReadOnly Property RipDaVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcRipDaVE
            End Get
        End Property

        Public ReadOnly Property F38c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF38c1
            End Get
        End Property

        Public ReadOnly Property F38c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF38c2
            End Get
        End Property

        Public ReadOnly Property F39c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF39c1
            End Get
        End Property

        Public ReadOnly Property F39c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF39c2
            End Get
        End Property

        Public ReadOnly Property F40c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF40c1
            End Get
        End Property

        Public ReadOnly Property F40c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF40c2
            End Get
        End Property

        Public ReadOnly Property F41c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF41c1
            End Get
        End Property

        Public ReadOnly Property F41c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF41c2
            End Get
        End Property

        Public ReadOnly Property F42c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF42c1
            End Get
        End Property

        Public ReadOnly Property F42c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF42c2
            End Get
        End Property

        Public ReadOnly Property F43c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF43c1
            End Get
        End Property

        Public ReadOnly Property F43c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF43c2
            End Get
        End Property

        Public ReadOnly Property F44c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF44c1
            End Get
        End Property

        Public ReadOnly Property F44c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF44c2
            End Get
        End Property

        Public ReadOnly Property F45c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF45c1
            End Get
        End Property

        Public ReadOnly Property F45c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF45c2
            End Get
        End Property

        Public ReadOnly Property F46c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF46c1
            End Get
        End Property

        Public ReadOnly Property F46c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF46c2
            End Get
        End Property

        Public ReadOnly Property F47c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF47c1
            End Get
        End Property

        Public ReadOnly Property F47c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF47c2
            End Get
        End Property

        Public ReadOnly Property F48c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF48c1
            End Get
        End Property

        Public ReadOnly Property F48c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF48c2
            End Get
        End Property

        Public ReadOnly Property F49c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF49c1
            End Get
        End Property

        Public ReadOnly Property F49c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF49c2
            End Get
        End Property

        ''' <summary>
        ''' F51Iva and F51 return different fields, as do F60OpOcc and F60 further down; the suffix
        ''' marks a separate column, not a variant of the same one.
        ''' </summary>
        Public ReadOnly Property F51IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF51Iva
            End Get
        End Property

        Public ReadOnly Property F51Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF51
            End Get
        End Property

        Public ReadOnly Property F52c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF52c1
            End Get
        End Property

        Public ReadOnly Property F52c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF52c2
            End Get
        End Property

        Public ReadOnly Property F53Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF53
            End Get
        End Property

        Public ReadOnly Property F54Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF54
            End Get
        End Property

        Public ReadOnly Property F55Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF55
            End Get
        End Property

        Public ReadOnly Property F60OpOccColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcF60OpOcc
            End Get
        End Property

        Public ReadOnly Property F60Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF60
            End Get
        End Property

        Public ReadOnly Property F61Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF61
            End Get
        End Property

        Public ReadOnly Property F62c1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF62c1
            End Get
        End Property

        Public ReadOnly Property F62c2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF62c2
            End Get
        End Property

        Public ReadOnly Property F70Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF70
            End Get
        End Property

        Public ReadOnly Property F71Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcF71
            End Get
        End Property

        ''' <summary>
        ''' Sys_NumArc is the third value FindByKey passes to Rows.Find, so its position in the
        ''' primary key must be third, after ChiavePadre and ChiaveCustom, for lookups to match.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumArc
            End Get
        End Property

        ''' <summary>
        ''' Sys_Identity and Sys_NumDic are not among the values FindByKey passes, so they play no
        ''' part in lookups through that helper.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcSys_NumDic
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count counts every row in the collection, including rows marked Deleted, which stay
        ''' there until AcceptChanges. A detached row from New_IVA_017Row is not counted until it is
        ''' passed to Add_IVA_017Row.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index runs from 0 to Count - 1, and outside that range DataRowCollection throws
        ''' IndexOutOfRangeException. The cast holds for every row this table built, because
        ''' NewRowFromBuilder only makes _IVA_017Row. A row marked Deleted is returned too, and
        ''' reading its current values throws DeletedRowInaccessibleException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_017Row
            Get
                Return CType(Me.Rows(index), _IVA_017Row)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema and no rows, and the CType relies on the base
        ''' producing an instance of this same type. InitVars is then called on the copy rather than
        ''' on this table, so anything it prepares on that instance is in place before the caller
        ''' gets the clone.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _IVA_017DataTable = CType(MyBase.Clone, _IVA_017DataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function New_IVA_017Row() As _IVA_017Row
            ' NewRow builds a detached row carrying the columns' default values through
            ' NewRowFromBuilder, which is why the cast holds. The row is not in Rows, not counted
            ' by Count and not visible to FindByKey until Add_IVA_017Row is called.
            Return CType(Me.NewRow, _IVA_017Row)
        End Function

        Public Sub Remove_IVA_017Row(ByVal row As _IVA_017Row)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. No pending
            ' deletion stays behind for change tracking, and the row object becomes Detached.
            Me.Rows.Remove(row)
        End Sub

        Public Sub Add_IVA_017Row(ByVal row As _IVA_017Row)
            ' The row must be detached and created by this table. A row already in this table or
            ' belonging to another table throws ArgumentException. If a primary key or unique
            ' constraint is set, a duplicate key throws ConstraintException and the row is not
            ' added.
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For Each over the table yields the rows of Rows in collection order, Deleted ones
        ''' included. Items arrive as Object, so a loop variable declared As _IVA_017Row is cast per
        ''' item, which holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, for NewRow and when loading data, so
        ''' every row in this table is an _IVA_017Row. This keeps the casts in Item, New_IVA_017Row
        ''' and FindByKey from failing.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New _IVA_017Row(builder)
        End Function

        ''' <summary>
        ''' DataTable uses this type when it builds row arrays, so arrays returned by Select or
        ''' GetErrors can be cast to _IVA_017Row().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(_IVA_017Row)
        End Function

        Public Function FindByKey(ByVal ChiavePadre As String, ByVal ChiaveCustom As String, ByVal Sys_NumArc As String) As _IVA_017Row
            ' Rows.Find matches the three values against the primary key in key order, so the key
            ' must be ChiavePadre, ChiaveCustom, Sys_NumArc in that order. With no primary key,
            ' Find throws MissingPrimaryKeyException; with a different number of key columns, it
            ' throws ArgumentException. No match returns Nothing, which CType passes through, and
            ' string matching follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, ChiaveCustom, Sys_NumArc}), _IVA_017Row)
        End Function

    End Class

    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Typed reference to the owning table, fixed once in the constructor; every accessor
        ''' reaches its DataColumn through it instead of casting Me.Table on each call.
        ''' </summary>
        Private dtIVA_017 As _IVA_017DataTable

        ''' <summary>
        ''' Friend, so only code in this assembly can build these rows; in this table that happens
        ''' through NewRowFromBuilder, which receives the builder from DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already taken the table from the builder, so Me.Table is
            ' set here. Since the builder comes from _IVA_017DataTable.NewRowFromBuilder, the cast
            ' resolves to the table that created the row.
            Me.dtIVA_017 = CType(Me.Table, _IVA_017DataTable)
        End Sub

        Public Property FLAG() As String
            Get
                ' Every getter passes the raw value ByRef to the helper, and Visual Basic writes it
                ' back to the column afterwards. A read therefore also assigns the column, so it
                ' needs a row that accepts writes and can raise the table's column-change events.
                Return Me.GetFieldString(Me(Me.dtIVA_017.FLAGColumn), Me.dtIVA_017.FLAGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Every setter passes the raw value ByRef to SetField, and the column receives what
                ' SetField leaves there, which is not necessarily value itself.
                Me.SetField(Me(Me.dtIVA_017.FLAGColumn), value, Me.dtIVA_017.FLAGColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' DatVar and OraVar are typed String and go through GetFieldString like the text fields,
        ''' so no date or time parsing or validation happens in this row.
        ''' </summary>
        Public Property DatVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.DatVarColumn), Me.dtIVA_017.DatVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_017.DatVarColumn), value, Me.dtIVA_017.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.OraVarColumn), Me.dtIVA_017.OraVarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_017.OraVarColumn), value, Me.dtIVA_017.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.FlagEditColumn), Me.dtIVA_017.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_017.FlagEditColumn), value, Me.dtIVA_017.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the first value FindByKey looks up. If it is part of the primary key and
        ''' constraints are enforced, setting it to match another row's key throws
        ''' ConstraintException. After a change, the row is found only under the new value.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.ChiavePadreColumn), Me.dtIVA_017.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_017.ChiavePadreColumn), value, Me.dtIVA_017.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Second value for FindByKey; unlike CalcF, no check is made here, so any string reaches
        ''' SetField.
        ''' </summary>
        Public Property ChiaveCustom() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.ChiaveCustomColumn), Me.dtIVA_017.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_017.ChiaveCustomColumn), value, Me.dtIVA_017.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        Public Property ForzaDati() As String
            Get
                Return Me.GetFieldString(Me(Me.dtIVA_017.ForzaDatiColumn), Me.dtIVA_017.ForzaDatiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(Me.dtIVA_017.ForzaDatiColumn), value, Me.dtIVA_017.ForzaDatiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Only the setter restricts values. A value placed in the column by other means, such as
        ''' loading data or writing through the column directly, is read back as it is, even outside
        ''' 0 and 1.
        ''' </summary>
        Public Property CalcF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dtIVA_017.CalcFColumn), Me.dtIVA_017.CalcFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Contains is a substring test on the text of value, and for a Short only 0 and 1
                ' give text found in "0|1". For example, 1 gives "1", which is found and stored. 2
                ' gives "2", -1 gives "-1" and 10 gives "10", and none of these is found.
                If Not "0|1".Contains(value.ToString()) Then
                    ' A rejected value only raises a modal message box naming the column. No
                    ' exception is thrown and the column keeps its previous value, so the caller
                    ' gets no sign from the setter that the write was skipped.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcF della tabella IVA_017", value.ToString()))
                Else
                    Me.SetField(Me(Me.dtIVA_017.CalcFColumn), value, Me.dtIVA_017.CalcFColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The parameterless read fixes GetFieldlong's third argument to False, while the read-only
        ''' overload below forwards the caller's flag. Visual Basic picks between them by argument
        ''' count, so r.F1Imp reads with False and r.F1Imp(True) reads with True.
        ''' </summary>
        Public Property F1Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1ImpColumn), Me.dtIVA_017.F1ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The amount setters store any Long without a range check; among these properties
                ' only CalcF filters its input.
                Me.SetField(Me(Me.dtIVA_017.F1ImpColumn), value, Me.dtIVA_017.F1ImpColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload on the same column and helper, with bolNegative passed through
        ''' unchanged; called with False it gives the same result as the parameterless F1Imp.
        ''' </summary>
        Public ReadOnly Property F1Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1ImpColumn), Me.dtIVA_017.F1ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Imp and Iva come in pairs for each number, each on its own column; nothing in these
        ''' properties computes one from the other.
        ''' </summary>
        Public Property F1Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1IvaColumn), Me.dtIVA_017.F1IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F1IvaColumn), value, Me.dtIVA_017.F1IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F1Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F1IvaColumn), Me.dtIVA_017.F1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as F1Imp: a plain read with the flag False, a plain write, and a read-only
        ''' overload that takes the flag.
        ''' </summary>
        Public Property F2Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2ImpColumn), Me.dtIVA_017.F2ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F2ImpColumn), value, Me.dtIVA_017.F2ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F2Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2ImpColumn), Me.dtIVA_017.F2ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F2Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2IvaColumn), Me.dtIVA_017.F2IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F2IvaColumn), value, Me.dtIVA_017.F2IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F2Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F2IvaColumn), Me.dtIVA_017.F2IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F3Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F3ImpColumn), Me.dtIVA_017.F3ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F3ImpColumn), value, Me.dtIVA_017.F3ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F3Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F3ImpColumn), Me.dtIVA_017.F3ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F3Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F3IvaColumn), Me.dtIVA_017.F3IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F3IvaColumn), value, Me.dtIVA_017.F3IvaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F3Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F3IvaColumn), Me.dtIVA_017.F3IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F4Imp() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F4ImpColumn), Me.dtIVA_017.F4ImpColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F4ImpColumn), value, Me.dtIVA_017.F4ImpColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F4Imp(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F4ImpColumn), Me.dtIVA_017.F4ImpColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F4Iva() As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F4IvaColumn), Me.dtIVA_017.F4IvaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(Me(Me.dtIVA_017.F4IvaColumn), value, Me.dtIVA_017.F4IvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Last of the flag overloads here; like the others, it has no setter, so writes to F4Iva
        ''' go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property F4Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(Me(Me.dtIVA_017.F4IvaColumn), Me.dtIVA_017.F4IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
