Option Strict Off
Option Explicit On

Partial Public Class dsIVA_056
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_056Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Private dtIVA_056 As _IVA_056DataTable

        Public Property AF7() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF7Column), Me.dtIVA_056.AF7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF7Column), value, Me.dtIVA_056.AF7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF7Column), Me.dtIVA_056.AF7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c1Column), Me.dtIVA_056.AF8c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c1Column), value, Me.dtIVA_056.AF8c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c1Column), Me.dtIVA_056.AF8c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c2Column), Me.dtIVA_056.AF8c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c2Column), value, Me.dtIVA_056.AF8c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c2Column), Me.dtIVA_056.AF8c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c3() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c3Column), Me.dtIVA_056.AF8c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c3Column), value, Me.dtIVA_056.AF8c3Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c3Column), Me.dtIVA_056.AF8c3Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c4() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c4Column), Me.dtIVA_056.AF8c4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c4Column), value, Me.dtIVA_056.AF8c4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c4Column), Me.dtIVA_056.AF8c4Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c5() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c5Column), Me.dtIVA_056.AF8c5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c5Column), value, Me.dtIVA_056.AF8c5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c5Column), Me.dtIVA_056.AF8c5Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c6() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c6Column), Me.dtIVA_056.AF8c6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c6Column), value, Me.dtIVA_056.AF8c6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c6Column), Me.dtIVA_056.AF8c6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c7() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c7Column), Me.dtIVA_056.AF8c7Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c7Column), value, Me.dtIVA_056.AF8c7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c7(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c7Column), Me.dtIVA_056.AF8c7Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c8() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c8Column), Me.dtIVA_056.AF8c8Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c8Column), value, Me.dtIVA_056.AF8c8Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c8(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c8Column), Me.dtIVA_056.AF8c8Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c9() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c9Column), Me.dtIVA_056.AF8c9Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c9Column), value, Me.dtIVA_056.AF8c9Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c9(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c9Column), Me.dtIVA_056.AF8c9Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c10() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c10Column), Me.dtIVA_056.AF8c10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c10Column), value, Me.dtIVA_056.AF8c10Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c10(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c10Column), Me.dtIVA_056.AF8c10Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c11() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c11Column), Me.dtIVA_056.AF8c11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c11Column), value, Me.dtIVA_056.AF8c11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c11Column), Me.dtIVA_056.AF8c11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c12() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c12Column), Me.dtIVA_056.AF8c12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c12Column), value, Me.dtIVA_056.AF8c12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c12(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c12Column), Me.dtIVA_056.AF8c12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF8c13() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c13Column), Me.dtIVA_056.AF8c13Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF8c13Column), value, Me.dtIVA_056.AF8c13Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF8c13(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF8c13Column), Me.dtIVA_056.AF8c13Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF10c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF10c1Column), Me.dtIVA_056.AF10c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF10c1Column), value, Me.dtIVA_056.AF10c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF10c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF10c1Column), Me.dtIVA_056.AF10c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF10c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF10c2Column), Me.dtIVA_056.AF10c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF10c2Column), value, Me.dtIVA_056.AF10c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF10c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF10c2Column), Me.dtIVA_056.AF10c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF11() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF11Column), Me.dtIVA_056.AF11Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF11Column), value, Me.dtIVA_056.AF11Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF11(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF11Column), Me.dtIVA_056.AF11Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF12() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF12Column), Me.dtIVA_056.AF12Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF12Column), value, Me.dtIVA_056.AF12Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF12(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF12Column), Me.dtIVA_056.AF12Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF13c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF13c1Column), Me.dtIVA_056.AF13c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF13c1Column), value, Me.dtIVA_056.AF13c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF13c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF13c1Column), Me.dtIVA_056.AF13c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF13c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF13c2Column), Me.dtIVA_056.AF13c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF13c2Column), value, Me.dtIVA_056.AF13c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF13c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF13c2Column), Me.dtIVA_056.AF13c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF14c1() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF14c1Column), Me.dtIVA_056.AF14c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF14c1Column), value, Me.dtIVA_056.AF14c1Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF14c1(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF14c1Column), Me.dtIVA_056.AF14c1Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF14c2() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF14c2Column), Me.dtIVA_056.AF14c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF14c2Column), value, Me.dtIVA_056.AF14c2Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF14c2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF14c2Column), Me.dtIVA_056.AF14c2Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property AF20() As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF20Column), Me.dtIVA_056.AF20Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(MyBase.Item(Me.dtIVA_056.AF20Column), value, Me.dtIVA_056.AF20Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF20(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(MyBase.Item(Me.dtIVA_056.AF20Column), Me.dtIVA_056.AF20Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
