' Exposes typed read/write accessors over the columns of a dsIVA_017 row. Each accessor reads its
' cell through the row's indexer, using a column object held by dtIVA_017, and hands the value to
' the GetField and SetField helpers. Long columns get a writable parameterless property that
' passes False as the sign flag, plus a read-only overload that takes bolNegative, so callers
' choose the flag on each read. String and Integer columns have a single read/write property with
' no flag. Every setter passes the cell's current value, the new value and the column name to
' SetField.
Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsIVA_017
    Inherits DataSetBase

    Partial Public Class _IVA_017Row
        Inherits DataRowBase
#Region "Metodi di Accesso ai Dati"
        ''' <summary>
        ''' The parameterless form fixes the flag at False, and it is the only F54 form with a
        ''' setter, so every assignment to F54 goes through it.
        ''' </summary>
        Public Property F54() As Long
            Get
                ' The first argument is the raw cell value fetched by the row indexer, and the
                ' column name is passed alongside it to the helper.
                Return GetFieldlong(Me(dtIVA_017.F54Column), dtIVA_017.F54Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the cell's current value together with the new value and the
                ' column name, so the cell is not written directly here.
                SetField(Me(dtIVA_017.F54Column), value, dtIVA_017.F54Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' VB picks this overload when a Boolean argument is supplied, as in row.F54(True). It
        ''' forwards the flag unchanged to GetFieldlong and has no setter.
        ''' </summary>
        Public ReadOnly Property F54(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F54Column), dtIVA_017.F54Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F55 follows the same pair pattern as F54: the writable form passes False, and the
        ''' overload below forwards the caller's flag.
        ''' </summary>
        Public Property F55() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F55Column), dtIVA_017.F55Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F55Column), value, dtIVA_017.F55Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F55(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F55Column), dtIVA_017.F55Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Text columns are read with GetFieldString, which takes no sign flag, so they have no
        ''' Boolean overload.
        ''' </summary>
        Public Property F60OpOcc() As String
            Get
                Return GetFieldString(Me(dtIVA_017.F60OpOccColumn), dtIVA_017.F60OpOccColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_017.F60OpOccColumn), value, dtIVA_017.F60OpOccColumn.ColumnName)
            End Set
        End Property

        Public Property F60() As String
            Get
                Return GetFieldString(Me(dtIVA_017.F60Column), dtIVA_017.F60Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_017.F60Column), value, dtIVA_017.F60Column.ColumnName)
            End Set
        End Property

        Public Property F61() As String
            Get
                Return GetFieldString(Me(dtIVA_017.F61Column), dtIVA_017.F61Column.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_017.F61Column), value, dtIVA_017.F61Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' F62c1 and F62c2 repeat the Long pattern, each with its own column object from dtIVA_017.
        ''' </summary>
        Public Property F62c1() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F62c1Column), dtIVA_017.F62c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F62c1Column), value, dtIVA_017.F62c1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This read-only variant lets a caller request F62c1 with bolNegative set, while writes
        ''' still use the parameterless form.
        ''' </summary>
        Public ReadOnly Property F62c1(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F62c1Column), dtIVA_017.F62c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F62c2() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F62c2Column), dtIVA_017.F62c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F62c2Column), value, dtIVA_017.F62c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F62c2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F62c2Column), dtIVA_017.F62c2Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' F70 and F71 are also Long columns and follow the same two-overload arrangement.
        ''' </summary>
        Public Property F70() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F70Column), dtIVA_017.F70Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F70Column), value, dtIVA_017.F70Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F70(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F70Column), dtIVA_017.F70Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property F71() As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F71Column), dtIVA_017.F71Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                SetField(Me(dtIVA_017.F71Column), value, dtIVA_017.F71Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property F71(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(dtIVA_017.F71Column), dtIVA_017.F71Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The Sys_ columns use the String and Integer helpers, so none of them accepts a sign
        ''' flag.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                Return GetFieldString(Me(dtIVA_017.Sys_NumArcColumn), dtIVA_017.Sys_NumArcColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                SetField(Me(dtIVA_017.Sys_NumArcColumn), value, dtIVA_017.Sys_NumArcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This Integer accessor gets its value through GetFieldInt and stores it with the same
        ''' SetField call shape as the other columns.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_017.Sys_IdentityColumn), dtIVA_017.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dtIVA_017.Sys_IdentityColumn), value, dtIVA_017.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

        Public Property Sys_NumDic() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_017.Sys_NumDicColumn), dtIVA_017.Sys_NumDicColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dtIVA_017.Sys_NumDicColumn), value, dtIVA_017.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
#End Region
    End Class 'Fine Classe _IVA_017Row
End Class
