Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_F3Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F3ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F3ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F3ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F5Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F5ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F5ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F5ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F6Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F6ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F6ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F6ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F7Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F7ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F7ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F7ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F8Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F8ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F8ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F8ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F9Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F9ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F9ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F9ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F10Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F10ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F10ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F10ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F11Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F11ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F11ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F11ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F12Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F12ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F12ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F12ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F13Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F13ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F13ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F13ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Filler19Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler19Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F17Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F17Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F18Ins() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F18InsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F18InsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F18InsColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F18c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F18c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F18c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F18c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F19c1Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F19c1ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F19c1ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F19c1ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F19c2Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F19c2ManColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F19c2ManColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F19c2ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F20Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F20Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F21Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F21Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F22Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F22Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F23Art32() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F23Art32Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F23Art32Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F23Art32Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F23AltrAcq() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F23AltrAcqColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F23AltrAcqColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F23AltrAcqColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F24Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F24Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F26rip() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F26ripColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F26ripColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F26ripColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F28AcqRsmC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F28AcqRsmC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F28AcqRsmC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F28AcqRsmC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F28AcqRsmC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F28AcqRsmC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F28AcqRsmC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F28AcqRsmC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F29c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F29c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F29c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F29c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F29c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F29c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F29c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F29c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F29c3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F29c3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F29c3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F29c3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_Filler23Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler23Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CalSez4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CalSez4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_CalSez4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CalSez4Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CalSez5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CalSez5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_CalSez5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CalSez5Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CalSez6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CalSez6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_CalSez6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CalSez6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CalSez7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CalSez7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_CalSez7Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CalSez7Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F31c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F31c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F31c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F31c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F31c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F31c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F31c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F31c2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
