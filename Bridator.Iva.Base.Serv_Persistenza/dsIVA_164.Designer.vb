Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_164
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _IVA_164Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dtIVA_164 As _IVA_164DataTable
        'N° PERCENTUALE (la dichiarata/liquidata). PR.1 __________________________ colo
        Public Property N7_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N7_MinimoColumn), Me.dtIVA_164.N7_MinimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N7_MinimoColumn), value, Me.dtIVA_164.N7_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N7_MinimoColumn), Me.dtIVA_164.N7_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N7_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N7_MassimoColumn), Me.dtIVA_164.N7_MassimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N7_MassimoColumn), value, Me.dtIVA_164.N7_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N7_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N7_MassimoColumn), Me.dtIVA_164.N7_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Da() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_DaColumn), Me.dtIVA_164.N8_DaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N8_DaColumn), value, Me.dtIVA_164.N8_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_DaColumn), Me.dtIVA_164.N8_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_A() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_AColumn), Me.dtIVA_164.N8_AColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N8_AColumn), value, Me.dtIVA_164.N8_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_AColumn), Me.dtIVA_164.N8_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_PercColumn), Me.dtIVA_164.N8_PercColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N8_PercColumn), value, Me.dtIVA_164.N8_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_PercColumn), Me.dtIVA_164.N8_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_MinimoColumn), Me.dtIVA_164.N8_MinimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N8_MinimoColumn), value, Me.dtIVA_164.N8_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_MinimoColumn), Me.dtIVA_164.N8_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N8_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_MassimoColumn), Me.dtIVA_164.N8_MassimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N8_MassimoColumn), value, Me.dtIVA_164.N8_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N8_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N8_MassimoColumn), Me.dtIVA_164.N8_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N9_Da() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_DaColumn), Me.dtIVA_164.N9_DaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N9_DaColumn), value, Me.dtIVA_164.N9_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N9_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_DaColumn), Me.dtIVA_164.N9_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N9_A() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_AColumn), Me.dtIVA_164.N9_AColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N9_AColumn), value, Me.dtIVA_164.N9_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N9_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_AColumn), Me.dtIVA_164.N9_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N9_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_PercColumn), Me.dtIVA_164.N9_PercColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N9_PercColumn), value, Me.dtIVA_164.N9_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N9_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_PercColumn), Me.dtIVA_164.N9_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N9_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_MinimoColumn), Me.dtIVA_164.N9_MinimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N9_MinimoColumn), value, Me.dtIVA_164.N9_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N9_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_MinimoColumn), Me.dtIVA_164.N9_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N9_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_MassimoColumn), Me.dtIVA_164.N9_MassimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N9_MassimoColumn), value, Me.dtIVA_164.N9_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N9_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N9_MassimoColumn), Me.dtIVA_164.N9_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10_Da() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_DaColumn), Me.dtIVA_164.N10_DaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N10_DaColumn), value, Me.dtIVA_164.N10_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_DaColumn), Me.dtIVA_164.N10_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10_A() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_AColumn), Me.dtIVA_164.N10_AColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N10_AColumn), value, Me.dtIVA_164.N10_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_AColumn), Me.dtIVA_164.N10_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_PercColumn), Me.dtIVA_164.N10_PercColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N10_PercColumn), value, Me.dtIVA_164.N10_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_PercColumn), Me.dtIVA_164.N10_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_MinimoColumn), Me.dtIVA_164.N10_MinimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N10_MinimoColumn), value, Me.dtIVA_164.N10_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_MinimoColumn), Me.dtIVA_164.N10_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N10_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_MassimoColumn), Me.dtIVA_164.N10_MassimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N10_MassimoColumn), value, Me.dtIVA_164.N10_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N10_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N10_MassimoColumn), Me.dtIVA_164.N10_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        'N° PERCENTUALE (Liq. prec. + rett‐ridet. + vers. a credito + liq prec.). PR.2 __________________________ colo
        Public Property N11_Da() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_DaColumn), Me.dtIVA_164.N11_DaColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N11_DaColumn), value, Me.dtIVA_164.N11_DaColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11_Da(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_DaColumn), Me.dtIVA_164.N11_DaColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N11_A() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_AColumn), Me.dtIVA_164.N11_AColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N11_AColumn), value, Me.dtIVA_164.N11_AColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11_A(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_AColumn), Me.dtIVA_164.N11_AColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N11_Perc() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_PercColumn), Me.dtIVA_164.N11_PercColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N11_PercColumn), value, Me.dtIVA_164.N11_PercColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11_Perc(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_PercColumn), Me.dtIVA_164.N11_PercColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N11_Minimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_MinimoColumn), Me.dtIVA_164.N11_MinimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N11_MinimoColumn), value, Me.dtIVA_164.N11_MinimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11_Minimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_MinimoColumn), Me.dtIVA_164.N11_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property N11_Massimo() As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_MassimoColumn), Me.dtIVA_164.N11_MassimoColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(Me(Me.dtIVA_164.N11_MassimoColumn), value, Me.dtIVA_164.N11_MassimoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property N11_Massimo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(Me(Me.dtIVA_164.N11_MassimoColumn), Me.dtIVA_164.N11_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
    End Class
    
End Class
