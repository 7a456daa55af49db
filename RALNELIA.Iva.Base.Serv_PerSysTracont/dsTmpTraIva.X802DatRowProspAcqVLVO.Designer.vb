Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_A3_10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_10Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_11Ind() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_11IndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_11IndColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_11IndColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_13rip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_13ripColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_13ripColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_13ripColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_15Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_15ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_15ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_15ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_16Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_16ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_16ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_16ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_17Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_17ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_17ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_17ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_18Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_18ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_18ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_18ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_20Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_21Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_21Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_22Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_23Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_23Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_24Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_24Ind() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_24IndColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_24IndColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_24IndColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_26rip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_26ripColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_A3_26ripColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_26ripColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_L8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L8Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L8Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L9Altro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L9AltroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L9AltroColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L9AltroColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_L20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L20Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L22Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L23Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L23Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L24Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L26Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L26Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L27Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L27Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L28Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L28Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L29Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L29Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L34() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L34Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L34Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L34Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L35() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L35Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L35Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L35Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_L40() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L40Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_L40Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L40Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_X4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_X4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_X4DiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_X4DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_X4Causale() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4CausaleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_X4CausaleColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4CausaleColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_X4ContrAmm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4ContrAmmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_X4ContrAmmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4ContrAmmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_Filler11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler22() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler22Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_Filler22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler22Column) = Left(value,1)
                End If
            End Set
        End Property
        
        Public Property X802_X4EsoneroGara() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X4EsoneroGaraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return New Decimal()
                End Try
            End Get
            Set
                If (value = Decimal.Zero) Then
                    Me(Me.dtX802Dat.X802_X4EsoneroGaraColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X4EsoneroGaraColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
