Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_NovC4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_NovC4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_NovC4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_NovC4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_DicC3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_DicC3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_DicC3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_DicC3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_DicC4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_DicC4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_DicC4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_DicC4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_GenC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_GenC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_GenC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_GenC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_GenC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_GenC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_GenC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_GenC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_FebC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_FebC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_FebC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_FebC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_FebC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_FebC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_FebC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_FebC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MarC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MarC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MarC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MarC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MarC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MarC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MarC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MarC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AprC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AprC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AprC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AprC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AprC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AprC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AprC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AprC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MagC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MagC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MagC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MagC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MagC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MagC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MagC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MagC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_GiuC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_GiuC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_GiuC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_GiuC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_GiuC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_GiuC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_GiuC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_GiuC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_LugC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_LugC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_LugC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_LugC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_LugC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_LugC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_LugC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_LugC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AgoC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AgoC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AgoC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AgoC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AgoC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AgoC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AgoC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AgoC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_SetC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_SetC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_SetC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_SetC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_SetC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_SetC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_SetC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_SetC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_OttC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_OttC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_OttC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_OttC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_OttC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_OttC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_OttC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_OttC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_NovC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_NovC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_NovC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_NovC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_NovC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_NovC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_NovC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_NovC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_DicC5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_DicC5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_DicC5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_DicC5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_DicC6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_DicC6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_DicC6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_DicC6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_C14c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_C14c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_C14c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_C14c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_C14Solare() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_C14SolareColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(false,Boolean)
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802Dat.X802_C14SolareColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_C14SolareColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_C14Mensile() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_C14MensileColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(false,Boolean)
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802Dat.X802_C14MensileColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_C14MensileColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E1Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_E1ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_E1ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_E1ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_E2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_E2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_E2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_E4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_E4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_E4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E5Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_E5ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_E5ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_E5ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E6Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_E6ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_E6ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_E6ImpColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
