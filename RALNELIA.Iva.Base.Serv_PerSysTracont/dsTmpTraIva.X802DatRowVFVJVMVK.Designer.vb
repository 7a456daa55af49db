Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_F32 As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F32Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If Not value Then
                    Me(Me.dtX802Dat.X802_F32Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F32Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F33 As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F33Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If Not value Then
                    Me(Me.dtX802Dat.X802_F33Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F33Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34OpEsentiEsc As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34OpEsentiEscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34OpEsentiEscColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34OpEsentiEscColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c3 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c5 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c6 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c6Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c7 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c7Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c7Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F34c8 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F34c8Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c8Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F35 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F35Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F35Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F35Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F36 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F36Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F36Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F36Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_RipDaVE As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_RipDaVEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_RipDaVEColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_RipDaVEColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F38c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F38c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F38c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F38c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F38c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F38c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F38c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F38c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F39c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F39c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F39c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F39c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F40c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F40c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F40c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F40c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F42c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F42c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F42c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F42c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F43c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F43c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F43c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F43c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F44c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F44c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F44c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F44c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F45c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F45c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F45c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F45c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F46c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F46c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F46c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F46c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F47c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F47c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F47c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F47c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F48c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F48c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F48c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F48c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F49c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F49c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F49c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F49c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler20 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Filler20Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler20Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F51Iva As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F51IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F51IvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F51IvaColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F53 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F53Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F53Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F53Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F54 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F54Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F54Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F54Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F60 As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F60Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If Not value Then
                    Me(Me.dtX802Dat.X802_F60Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F60Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F60OpOcc As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F60OpOccColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If Not value Then
                    Me(Me.dtX802Dat.X802_F60OpOccColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F60OpOccColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F62c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F62c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F62c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F62c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F62c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F62c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F62c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F62c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J1c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J1c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J1c1Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J1c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J1c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J1c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J1c2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J1c2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
