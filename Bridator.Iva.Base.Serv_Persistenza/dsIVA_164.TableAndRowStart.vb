' Gives typed access to one table of the dsIVA_164 data set and to its rows. The table class
' exposes its DataColumn objects through read-only properties. It also counts and indexes rows,
' and creates, adds, removes, finds and enumerates them as _IVA_164Row. Each row keeps a reference
' to its owning table and routes every typed property through that table's column properties.
' Reads go to GetFieldString or GetFieldDec, and writes go to SetField, each given the raw cell
' and the column name. Because the table overrides NewRowFromBuilder, rows created through this
' table come out as _IVA_164Row, which is what makes the casts throughout both classes hold.
Imports Bridator.Framework.Base.Serv_DefBase.StringExtension


Partial Public Class dsIVA_164
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Partial Public Class _IVA_164DataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable


#Region " Column Properties "
        ''' <summary>
        ''' Each column property returns the DataColumn held in its matching field instead of
        ''' looking the column up by name, so callers and the row accessors share one object per
        ''' column. The value is whatever that field refers to on this table instance at the time of
        ''' the call.
        ''' </summary>
        Public ReadOnly Property N12_MinimoColumn() As DataColumn
            Get
                Return dcN12_Minimo
            End Get
        End Property
        Public ReadOnly Property N12_MassimoColumn() As DataColumn
            Get
                Return dcN12_Massimo
            End Get
        End Property
        Public ReadOnly Property N13_DaColumn() As DataColumn
            Get
                Return dcN13_Da
            End Get
        End Property
        Public ReadOnly Property N13_AColumn() As DataColumn
            Get
                Return dcN13_A
            End Get
        End Property
        Public ReadOnly Property N13_PercColumn() As DataColumn
            Get
                Return dcN13_Perc
            End Get
        End Property
        Public ReadOnly Property N13_MinimoColumn() As DataColumn
            Get
                Return dcN13_Minimo
            End Get
        End Property
        Public ReadOnly Property N13_MassimoColumn() As DataColumn
            Get
                Return dcN13_Massimo
            End Get
        End Property
        Public ReadOnly Property N14_DaColumn() As DataColumn
            Get
                Return dcN14_Da
            End Get
        End Property
        Public ReadOnly Property N14_AColumn() As DataColumn
            Get
                Return dcN14_A
            End Get
        End Property
        Public ReadOnly Property N14_PercColumn() As DataColumn
            Get
                Return dcN14_Perc
            End Get
        End Property
        Public ReadOnly Property N14_MinimoColumn() As DataColumn
            Get
                Return dcN14_Minimo
            End Get
        End Property
        Public ReadOnly Property N14_MassimoColumn() As DataColumn
            Get
                Return dcN14_Massimo
            End Get
        End Property
        Public ReadOnly Property N15_DaColumn() As DataColumn
            Get
                Return dcN15_Da
            End Get
        End Property
        Public ReadOnly Property N15_AColumn() As DataColumn
            Get
                Return dcN15_A
            End Get
        End Property
        Public ReadOnly Property N15_PercColumn() As DataColumn
            Get
                Return dcN15_Perc
            End Get
        End Property
        Public ReadOnly Property N15_MinimoColumn() As DataColumn
            Get
                Return dcN15_Minimo
            End Get
        End Property
        Public ReadOnly Property N15_MassimoColumn() As DataColumn
            Get
                Return dcN15_Massimo
            End Get
        End Property
        Public ReadOnly Property N16_DaColumn() As DataColumn
            Get
                Return dcN16_Da
            End Get
        End Property
        Public ReadOnly Property N16_AColumn() As DataColumn
            Get
                Return dcN16_A
            End Get
        End Property
        Public ReadOnly Property N16_PercColumn() As DataColumn
            Get
                Return dcN16_Perc
            End Get
        End Property
        Public ReadOnly Property N16_MinimoColumn() As DataColumn
            Get
                Return dcN16_Minimo
            End Get
        End Property
        Public ReadOnly Property N16_MassimoColumn() As DataColumn
            Get
                Return dcN16_Massimo
            End Get
        End Property
        Public ReadOnly Property N17_DaColumn() As DataColumn
            Get
                Return dcN17_Da
            End Get
        End Property
        Public ReadOnly Property N17_AColumn() As DataColumn
            Get
                Return dcN17_A
            End Get
        End Property
        Public ReadOnly Property N17_PercColumn() As DataColumn
            Get
                Return dcN17_Perc
            End Get
        End Property
        Public ReadOnly Property N17_MinimoColumn() As DataColumn
            Get
                Return dcN17_Minimo
            End Get
        End Property
        Public ReadOnly Property N17_MassimoColumn() As DataColumn
            Get
                Return dcN17_Massimo
            End Get
        End Property
        Public ReadOnly Property N18_DaColumn() As DataColumn
            Get
                Return dcN18_Da
            End Get
        End Property
        Public ReadOnly Property N18_AColumn() As DataColumn
            Get
                Return dcN18_A
            End Get
        End Property
        Public ReadOnly Property N18_PercColumn() As DataColumn
            Get
                Return dcN18_Perc
            End Get
        End Property
        Public ReadOnly Property N18_MinimoColumn() As DataColumn
            Get
                Return dcN18_Minimo
            End Get
        End Property
        Public ReadOnly Property N18_MassimoColumn() As DataColumn
            Get
                Return dcN18_Massimo
            End Get
        End Property
        ''' <summary>
        ''' The properties from here on cover columns outside the numbered groups. Like the ones
        ''' above, they do no validation and never create a column; they return the stored reference
        ''' as it is.
        ''' </summary>
        Public ReadOnly Property VLVXColumn() As DataColumn
            Get
                Return dcVLVX
            End Get
        End Property
        Public ReadOnly Property VAColumn() As DataColumn
            Get
                Return dcVA
            End Get
        End Property
        Public ReadOnly Property VCColumn() As DataColumn
            Get
                Return dcVC
            End Get
        End Property
        Public ReadOnly Property VDColumn() As DataColumn
            Get
                Return dcVD
            End Get
        End Property
        Public ReadOnly Property VEColumn() As DataColumn
            Get
                Return dcVE
            End Get
        End Property
        Public ReadOnly Property VFColumn() As DataColumn
            Get
                Return dcVF
            End Get
        End Property

        ''' <summary>
        ''' The VF_ columns are exposed separately from VFColumn, and nothing in this class ties
        ''' their values to VF.
        ''' </summary>
        Public ReadOnly Property VF_NoRegSpecColumn() As DataColumn
            Get
                Return dcVF_NoRegSpec
            End Get
        End Property
        Public ReadOnly Property VF_ViaggiColumn() As DataColumn
            Get
                Return dcVF_Viaggi
            End Get
        End Property
        Public ReadOnly Property VF_RegSpecColumn() As DataColumn
            Get
                Return dcVF_RegSpec
            End Get
        End Property
        Public ReadOnly Property VF_OpEsentiColumn() As DataColumn
            Get
                Return dcVF_OpEsenti
            End Get
        End Property
        Public ReadOnly Property VF_AgriturismoColumn() As DataColumn
            Get
                Return dcVF_Agriturismo
            End Get
        End Property
        Public ReadOnly Property VF_OpAgrColumn() As DataColumn
            Get
                Return dcVF_OpAgr
            End Get
        End Property
        Public ReadOnly Property VF_SpettViaggColumn() As DataColumn
            Get
                Return dcVF_SpettViagg
            End Get
        End Property
        Public ReadOnly Property VF_AgrConnesColumn() As DataColumn
            Get
                Return dcVF_AgrConnes
            End Get
        End Property
        Public ReadOnly Property VF_ImpAgrColumn() As DataColumn
            Get
                Return dcVF_ImpAgr
            End Get
        End Property
        Public ReadOnly Property VF_ProspRettColumn() As DataColumn
            Get
                Return dcVF_ProspRett
            End Get
        End Property
        Public ReadOnly Property VF_EnoturismoColumn() As DataColumn
            Get
                Return dcVF_Enoturismo
            End Get
        End Property
        Public ReadOnly Property VF_OleoturismoColumn() As DataColumn
            Get
                Return dcVF_Oleoturismo
            End Get
        End Property
        Public ReadOnly Property VTColumn() As DataColumn
            Get
                Return dcVT
            End Get
        End Property
        Public ReadOnly Property VJColumn() As DataColumn
            Get
                Return dcVJ
            End Get
        End Property
        Public ReadOnly Property VHColumn() As DataColumn
            Get
                Return dcVH
            End Get
        End Property
        Public ReadOnly Property VMColumn() As DataColumn
            Get
                Return dcVM
            End Get
        End Property
        Public ReadOnly Property VKColumn() As DataColumn
            Get
                Return dcVK
            End Get
        End Property
        Public ReadOnly Property VNColumn() As DataColumn
            Get
                Return dcVN
            End Get
        End Property
        Public ReadOnly Property VOColumn() As DataColumn
            Get
                Return dcVO
            End Get
        End Property
        Public ReadOnly Property VGColumn() As DataColumn
            Get
                Return dcVG
            End Get
        End Property
        Public ReadOnly Property VPColumn() As DataColumn
            Get
                Return dcVP
            End Get
        End Property
        Public ReadOnly Property ModAggIVAColumn() As DataColumn
            Get
                Return dcModAggIVA
            End Get
        End Property
        Public ReadOnly Property MOD26PRColumn() As DataColumn
            Get
                Return dcMOD26PR
            End Get
        End Property
        Public ReadOnly Property ModIVA74BisColumn() As DataColumn
            Get
                Return dcModIVA74Bis
            End Get
        End Property
        Public ReadOnly Property QuoFissaIndColumn() As DataColumn
            Get
                Return dcQuoFissaInd
            End Get
        End Property
        Public ReadOnly Property QuoFissaInvioColumn() As DataColumn
            Get
                Return dcQuoFissaInvio
            End Get
        End Property
        Public ReadOnly Property VQColumn() As DataColumn
            Get
                Return dcVQ
            End Get
        End Property


        ''' <summary>
        ''' FindByKey does not refer to this property; it searches through whatever primary key the
        ''' table defines.
        ''' </summary>
        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the collection, including rows marked Deleted whose change has not
        ''' been accepted. A loop from 0 to Count - 1 through Item can therefore reach rows whose
        ''' current values cannot be read.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return MyBase.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' throws from the rows collection. The cast holds because NewRowFromBuilder builds this
        ''' table's rows as _IVA_164Row.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_164Row
            Get
                Return CType(MyBase.Rows(index), _IVA_164Row)
            End Get
        End Property

#End Region ' Column Properties

#Region " Strong Type Methods "
        ''' <summary>
        ''' Copies the schema but not the rows through the base clone. The CType relies on the base
        ''' returning an instance of this same class and throws InvalidCastException otherwise.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dtClone As _IVA_164DataTable = CType(MyBase.Clone, _IVA_164DataTable)
            ' InitVars runs on the clone, not on Me, so whatever it prepares belongs to the new
            ' table. The column properties above read instance fields, which on a copy must refer
            ' to the copy's own columns before its rows use them.
            dtClone.InitVars()
            Return dtClone
        End Function

        ''' <summary>
        ''' NewRow goes through the NewRowFromBuilder override below, so the cast succeeds. The row
        ''' takes the table's schema but stays detached, with no effect on Count, until it is passed
        ''' to Add_IVA_164Row.
        ''' </summary>
        Public Function New_IVA_164Row() As _IVA_164Row
            Return CType(NewRow(), _IVA_164Row)
        End Function

        ''' <summary>
        ''' Removing through the collection drops the row at once instead of only marking it
        ''' Deleted, so no pending deletion remains for it. A row that is not in this table raises
        ''' an exception.
        ''' </summary>
        Public Sub Remove_IVA_164Row(ByVal row As _IVA_164Row)
            MyBase.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Adding runs the table's constraints, so a duplicate primary key value raises a
        ''' ConstraintException and the row is not added. A row that is already attached to a table
        ''' is also refused.
        ''' </summary>
        Public Sub Add_IVA_164Row(ByVal row As _IVA_164Row)
            MyBase.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Yields the untyped DataRow objects of the collection in collection order, Deleted ones
        ''' included. For Each callers can declare the loop variable as _IVA_164Row because rows are
        ''' built as that type by NewRowFromBuilder.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator _
                            Implements System.Collections.IEnumerable.GetEnumerator

            Return MyBase.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it needs a new row object, including from NewRow, which is
        ''' what makes the typed casts in this class valid. The builder carries this table, which
        ''' the row constructor reads back.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow

            Return New _IVA_164Row(builder)

        End Function

        ''' <summary>
        ''' Reports to the base table the row type it holds; this has to match what
        ''' NewRowFromBuilder creates, so the two must change together.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type

            Return GetType(_IVA_164Row)

        End Function

        ''' <summary>
        ''' Rows.Find takes one value per key column, so wrapping the single value in an array means
        ''' the primary key must have exactly one column. With no primary key, Find throws
        ''' MissingPrimaryKeyException. When nothing matches, Find returns Nothing and the cast
        ''' passes Nothing through.
        ''' </summary>
        Public Function FindByKey(ByVal Codice As String) As _IVA_164Row
            Return CType(MyBase.Rows.Find(New Object() {Codice}), _IVA_164Row)
        End Function


#End Region ' Strong Type Methods

    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    Partial Public Class _IVA_164Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Only reachable from this assembly. The table's NewRowFromBuilder calls it with a builder
        ''' that belongs to an _IVA_164DataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning table once so every property below reaches its columns through
            ' dtIVA_164 without casting MyBase.Table again. The cast throws InvalidCastException
            ' if the builder came from a table of another type.
            dtIVA_164 = CType(MyBase.Table, _IVA_164DataTable)
        End Sub

#Region " Column Properties "
        ''' <summary>
        ''' Each getter reads the raw cell through the row's default indexer, which may be DBNull.
        ''' It passes that cell and the column's name to GetFieldString, which produces the returned
        ''' String. On a Deleted row, reading the current value throws before GetFieldString is
        ''' reached.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIVA_164.FLAGColumn), dtIVA_164.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Setters pass the current cell, the new value and the column name to SetField,
                ' which performs the write. The value is not checked here before that call.
                SetField(Me(dtIVA_164.FLAGColumn), Value, dtIVA_164.FLAGColumn.ColumnName)
            End Set
        End Property
        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIVA_164.DatVarColumn), dtIVA_164.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_164.DatVarColumn), Value, dtIVA_164.DatVarColumn.ColumnName)
            End Set
        End Property
        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_164.OraVarColumn), dtIVA_164.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_164.OraVarColumn), Value, dtIVA_164.OraVarColumn.ColumnName)
            End Set
        End Property
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIVA_164.FlagEditColumn), dtIVA_164.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_164.FlagEditColumn), Value, dtIVA_164.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Codice is read and written like the other string columns. If it is the table's primary
        ''' key column, changing it on an attached row changes which value FindByKey matches.
        ''' </summary>
        Public Property Codice() As String
            Get
                Return GetFieldString(Me(dtIVA_164.CodiceColumn), dtIVA_164.CodiceColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_164.CodiceColumn), Value, dtIVA_164.CodiceColumn.ColumnName)
            End Set
        End Property
        Public Property Descrizione() As String
            Get
                Return GetFieldString(Me(dtIVA_164.DescrizioneColumn), dtIVA_164.DescrizioneColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Me(dtIVA_164.DescrizioneColumn), Value, dtIVA_164.DescrizioneColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Decimal getters call GetFieldDec with False for bolNegative, so MaxImponibile returns
        ''' the same value as MaxImponibile(False).
        ''' </summary>
        Public Property MaxImponibile() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.MaxImponibileColumn), dtIVA_164.MaxImponibileColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.MaxImponibileColumn), Value, dtIVA_164.MaxImponibileColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The Boolean overload is read-only and differs only in passing bolNegative through to
        ''' GetFieldDec, which decides what the flag changes. Writing still goes through the
        ''' parameterless property.
        ''' </summary>
        Public ReadOnly Property MaxImponibile(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.MaxImponibileColumn), dtIVA_164.MaxImponibileColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Each numbered group repeats the Da, A, Perc, Minimo and Massimo properties. For example,
        ''' N1_Da reads the N1_Da column through GetFieldDec with False, while N1_Da(True) reads the
        ''' same cell with True.
        ''' </summary>
        Public Property N1_Da() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_DaColumn), dtIVA_164.N1_DaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N1_DaColumn), Value, dtIVA_164.N1_DaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_DaColumn), dtIVA_164.N1_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_A() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_AColumn), dtIVA_164.N1_AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N1_AColumn), Value, dtIVA_164.N1_AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_AColumn), dtIVA_164.N1_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' Perc is stored and read as a Decimal, like the bracket bounds. Nothing here relates it
        ''' to N1_Da or N1_A, and no range check is made between them.
        ''' </summary>
        Public Property N1_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_PercColumn), dtIVA_164.N1_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N1_PercColumn), Value, dtIVA_164.N1_PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_PercColumn), dtIVA_164.N1_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_MinimoColumn), dtIVA_164.N1_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N1_MinimoColumn), Value, dtIVA_164.N1_MinimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_MinimoColumn), dtIVA_164.N1_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N1_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_MassimoColumn), dtIVA_164.N1_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N1_MassimoColumn), Value, dtIVA_164.N1_MassimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N1_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N1_MassimoColumn), dtIVA_164.N1_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' The N2 properties mirror N1 but target the N2 columns. When copying a block for another
        ''' group, every column reference in both the getter and the setter must change, or a
        ''' property will read one column and write another.
        ''' </summary>
        Public Property N2_Da() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_DaColumn), dtIVA_164.N2_DaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N2_DaColumn), Value, dtIVA_164.N2_DaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_DaColumn), dtIVA_164.N2_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_A() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_AColumn), dtIVA_164.N2_AColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N2_AColumn), Value, dtIVA_164.N2_AColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_AColumn), dtIVA_164.N2_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_Perc() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_PercColumn), dtIVA_164.N2_PercColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N2_PercColumn), Value, dtIVA_164.N2_PercColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_PercColumn), dtIVA_164.N2_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_Minimo() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_MinimoColumn), dtIVA_164.N2_MinimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N2_MinimoColumn), Value, dtIVA_164.N2_MinimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_MinimoColumn), dtIVA_164.N2_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property N2_Massimo() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_MassimoColumn), dtIVA_164.N2_MassimoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N2_MassimoColumn), Value, dtIVA_164.N2_MassimoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property N2_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N2_MassimoColumn), dtIVA_164.N2_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' N3_Da reaches its column through N3_DaColumn on the cached table. That column is used
        ''' both to index the row and to supply the name passed to GetFieldDec and SetField.
        ''' </summary>
        Public Property N3_Da() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N3_DaColumn), dtIVA_164.N3_DaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dtIVA_164.N3_DaColumn), Value, dtIVA_164.N3_DaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' As with every overload in this class, N3_Da(False) returns the same value as the
        ''' parameterless N3_Da.
        ''' </summary>
        Public ReadOnly Property N3_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.N3_DaColumn), dtIVA_164.N3_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
#End Region ' Column Properties

    End Class

End Class
