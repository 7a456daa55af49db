Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X805AERow
        Inherits Global.System.Data.DataRow
        
        Public Property X805_Apr_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Apr_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Apr_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Apr_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Apr_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Apr_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Apr_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Apr_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Mag_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Mag_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Mag_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Mag_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Mag_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Mag_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Mag_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Mag_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Mag_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Mag_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Mag_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Mag_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Giu_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Giu_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Giu_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Giu_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Giu_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Giu_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Giu_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Giu_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Giu_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Giu_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Giu_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Giu_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_II_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_II_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_II_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_II_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_II_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_II_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_II_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_II_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_II_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_II_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_II_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_II_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_II_Liq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_II_LiqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_II_LiqColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_II_LiqColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Lug_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Lug_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Lug_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Lug_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Lug_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Lug_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Lug_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Lug_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Lug_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Lug_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Lug_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Lug_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Ago_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Ago_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Ago_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Ago_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Ago_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Ago_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Ago_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Ago_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Ago_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Ago_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Ago_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Ago_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Set_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Set_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Set_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Set_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Set_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Set_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Set_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Set_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Set_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Set_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Set_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Set_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_III_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_III_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_III_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_III_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_III_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_III_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_III_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_III_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_III_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_III_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_III_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_III_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_III_Liq() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_III_LiqColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_III_LiqColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_III_LiqColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Ott_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Ott_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Ott_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Ott_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Ott_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Ott_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Ott_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Ott_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Ott_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Ott_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Ott_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Ott_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Nov_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Nov_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Nov_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Nov_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Nov_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Nov_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Nov_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Nov_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Nov_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Nov_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Nov_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Nov_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Dic_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Dic_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Dic_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Dic_CreditiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Dic_Debiti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Dic_DebitiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Dic_DebitiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Dic_DebitiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_Dic_Sub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_Dic_SubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Dic_SubColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Dic_SubColumn) = value
                End If
            End Set
        End Property
        
        Public Property X805_IV_Crediti() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX805AE.X805_IV_CreditiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_IV_CreditiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_IV_CreditiColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
