' Exposes a run of numeric columns of one typed row as Long properties. Most columns get two
' members: a read/write property whose getter and setter delegate to the base row's GetFieldlong
' and SetField, and a read-only overload taking a Boolean that is forwarded to GetFieldlong in
' place of the fixed False. Each accessor takes both the column object and its ColumnName from the
' row's dtIVA_017 member, so the cell indexer and the name argument always refer to the same
' column. No fields are declared here, so every read and write goes through the base helpers.
' Option Strict Off lets implicit narrowing conversions and late binding compile in this file.
Option Strict Off
Option Explicit On

Partial Public Class dsIVA_017
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_017Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Read-only accessor for F40c2 that forwards the caller's Boolean unchanged to
        ''' GetFieldlong, so how the flag affects the returned Long is decided by the base class,
        ''' not here.
        ''' </summary>
        Public ReadOnly Property F40c2(ByVal bolNegative As Boolean) As Long
            Get
                ' Me(column) is the DataRow indexer and yields the raw stored object. The column
                ' name is passed separately, and both arguments come from F40c2Column.
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F40c2Column), Me.dtIVA_017.F40c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Read/write property for F41c1. VB lets it share its name with the Boolean overload
        ''' below: row.F41c1 resolves here, while row.F41c1(True) resolves to the read-only version.
        ''' </summary>
        Public Property F41c1() As Long
            Get
                ' Passing False means a plain read gives the same arguments to GetFieldlong as
                ' calling the flag overload with False.
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F41c1Column), Me.dtIVA_017.F41c1Column.ColumnName, False)
            End Get
            Set
                ' value is the Long assigned by the caller. SetField(Of Long) receives it together
                ' with the current cell and the column name, so any conversion, validation or
                ' change handling happens in the base class rather than in this property.
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F41c1Column), value, Me.dtIVA_017.F41c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload has no setter. It reads the same F41c1 cell that the property above
        ''' writes, so an assignment there is seen here too.
        ''' </summary>
        Public ReadOnly Property F41c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F41c1Column), Me.dtIVA_017.F41c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F41c2 repeats the F41c1 pattern. Pointing it at another column means changing the
        ''' indexer argument and the ColumnName argument together in the getter, the setter and the
        ''' overload.
        ''' </summary>
        Public Property F41c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F41c2Column), Me.dtIVA_017.F41c2Column.ColumnName, False)
            End Get
            Set
                ' The Of Long type argument matches the property's Long type and the Long returned
                ' by GetFieldlong in the getters, so a change of column type touches all of them.
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F41c2Column), value, Me.dtIVA_017.F41c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F41c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F41c2Column), Me.dtIVA_017.F41c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F42c1 and its flag overload read one column, so a value set through this property is
        ''' what both readers pass to GetFieldlong.
        ''' </summary>
        Public Property F42c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F42c1Column), Me.dtIVA_017.F42c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F42c1Column), value, Me.dtIVA_017.F42c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The caller's flag is the only difference from the F42c1 getter above. For example,
        ''' F42c1(False) and F42c1 produce identical GetFieldlong calls.
        ''' </summary>
        Public ReadOnly Property F42c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F42c1Column), Me.dtIVA_017.F42c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F42c2 has the same shape as F42c1, with F42c2Column used for both the cell lookup and
        ''' the name.
        ''' </summary>
        Public Property F42c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F42c2Column), Me.dtIVA_017.F42c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F42c2Column), value, Me.dtIVA_017.F42c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F42c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F42c2Column), Me.dtIVA_017.F42c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F43c1 starts the next pair of columns. As with every property in this file, the getter
        ''' hard-codes False for the flag argument.
        ''' </summary>
        Public Property F43c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F43c1Column), Me.dtIVA_017.F43c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F43c1Column), value, Me.dtIVA_017.F43c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flag overload for F43c1. It is read-only because the Boolean only shapes how the stored
        ''' value is read back.
        ''' </summary>
        Public ReadOnly Property F43c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F43c1Column), Me.dtIVA_017.F43c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F43c2 reads and writes F43c2Column. Nothing here links it to F43c1, so each must be set
        ''' on its own.
        ''' </summary>
        Public Property F43c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F43c2Column), Me.dtIVA_017.F43c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F43c2Column), value, Me.dtIVA_017.F43c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F43c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F43c2Column), Me.dtIVA_017.F43c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F44c1 read/write property, delegating to the base helpers with F44c1Column.
        ''' </summary>
        Public Property F44c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F44c1Column), Me.dtIVA_017.F44c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F44c1Column), value, Me.dtIVA_017.F44c1Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only flagged read of F44c1. The overload is chosen by the presence of the Boolean
        ''' argument at the call site.
        ''' </summary>
        Public ReadOnly Property F44c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F44c1Column), Me.dtIVA_017.F44c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F44c2 follows the c1/c2 pairing used by the other numbered fields.
        ''' </summary>
        Public Property F44c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F44c2Column), Me.dtIVA_017.F44c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F44c2Column), value, Me.dtIVA_017.F44c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F44c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F44c2Column), Me.dtIVA_017.F44c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F45c1 read/write property. Its setter passes the current cell as well as the new value,
        ''' giving SetField both old and new contents.
        ''' </summary>
        Public Property F45c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F45c1Column), Me.dtIVA_017.F45c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F45c1Column), value, Me.dtIVA_017.F45c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F45c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F45c1Column), Me.dtIVA_017.F45c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F45c2 mirrors F45c1 using F45c2Column.
        ''' </summary>
        Public Property F45c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F45c2Column), Me.dtIVA_017.F45c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F45c2Column), value, Me.dtIVA_017.F45c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F45c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F45c2Column), Me.dtIVA_017.F45c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F46c1 read/write property backed by F46c1Column.
        ''' </summary>
        Public Property F46c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F46c1Column), Me.dtIVA_017.F46c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F46c1Column), value, Me.dtIVA_017.F46c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F46c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F46c1Column), Me.dtIVA_017.F46c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F46c2 property, same delegation as F46c1.
        ''' </summary>
        Public Property F46c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F46c2Column), Me.dtIVA_017.F46c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F46c2Column), value, Me.dtIVA_017.F46c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F46c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F46c2Column), Me.dtIVA_017.F46c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F47c1 read/write property. Like the others, it keeps no cached copy, so each get
        ''' re-reads the row cell.
        ''' </summary>
        Public Property F47c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F47c1Column), Me.dtIVA_017.F47c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F47c1Column), value, Me.dtIVA_017.F47c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F47c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F47c1Column), Me.dtIVA_017.F47c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F47c2 property backed by F47c2Column.
        ''' </summary>
        Public Property F47c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F47c2Column), Me.dtIVA_017.F47c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F47c2Column), value, Me.dtIVA_017.F47c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F47c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F47c2Column), Me.dtIVA_017.F47c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F48c1 read/write property backed by F48c1Column.
        ''' </summary>
        Public Property F48c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F48c1Column), Me.dtIVA_017.F48c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F48c1Column), value, Me.dtIVA_017.F48c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F48c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F48c1Column), Me.dtIVA_017.F48c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F48c2 property, same getter/setter pattern.
        ''' </summary>
        Public Property F48c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F48c2Column), Me.dtIVA_017.F48c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F48c2Column), value, Me.dtIVA_017.F48c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F48c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F48c2Column), Me.dtIVA_017.F48c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F49c1 read/write property. It closes the run of numbered c1/c2 pairs handled in this
        ''' file.
        ''' </summary>
        Public Property F49c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F49c1Column), Me.dtIVA_017.F49c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F49c1Column), value, Me.dtIVA_017.F49c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F49c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F49c1Column), Me.dtIVA_017.F49c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F49c2 property backed by F49c2Column.
        ''' </summary>
        Public Property F49c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F49c2Column), Me.dtIVA_017.F49c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F49c2Column), value, Me.dtIVA_017.F49c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F49c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F49c2Column), Me.dtIVA_017.F49c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F51Iva and the F51 property below are separate columns, F51IvaColumn and F51Column, each
        ''' with its own read/write property and flag overload. Writing one does not change the
        ''' other in this code.
        ''' </summary>
        Public Property F51Iva() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F51IvaColumn), Me.dtIVA_017.F51IvaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F51IvaColumn), value, Me.dtIVA_017.F51IvaColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Flagged read of F51Iva. It forwards the Boolean exactly as the numbered c1/c2 overloads
        ''' do.
        ''' </summary>
        Public ReadOnly Property F51Iva(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F51IvaColumn), Me.dtIVA_017.F51IvaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F51 is a single column with no c1/c2 split, but it keeps the same Long getter/setter and
        ''' flag-overload shape.
        ''' </summary>
        Public Property F51() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F51Column), Me.dtIVA_017.F51Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F51Column), value, Me.dtIVA_017.F51Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F51(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F51Column), Me.dtIVA_017.F51Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F52c1 is again split into c1 and c2 columns, each with its own pair of accessors.
        ''' </summary>
        Public Property F52c1() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F52c1Column), Me.dtIVA_017.F52c1Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F52c1Column), value, Me.dtIVA_017.F52c1Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F52c1Column), Me.dtIVA_017.F52c1Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F52c2 property backed by F52c2Column.
        ''' </summary>
        Public Property F52c2() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F52c2Column), Me.dtIVA_017.F52c2Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F52c2Column), value, Me.dtIVA_017.F52c2Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F52c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F52c2Column), Me.dtIVA_017.F52c2Column.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F53 is a single column, the last one handled in this file, following the same pattern.
        ''' </summary>
        Public Property F53() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F53Column), Me.dtIVA_017.F53Column.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Of Long)(Me(Me.dtIVA_017.F53Column), value, Me.dtIVA_017.F53Column.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Read-only F53 overload. A call without arguments binds to the read/write property
        ''' instead, so this one is reached only when a Boolean is supplied.
        ''' </summary>
        Public ReadOnly Property F53(ByVal bolNegative As Boolean) As Long
            Get
                ' Same call as the F53 getter above, except the caller's flag replaces False.
                Return MyBase.GetFieldlong(Me(Me.dtIVA_017.F53Column), Me.dtIVA_017.F53Column.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
