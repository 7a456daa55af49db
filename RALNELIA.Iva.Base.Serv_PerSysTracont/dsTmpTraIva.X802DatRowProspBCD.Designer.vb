Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_F_4Ec4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ec4_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ec4_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ec4_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Fc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Fc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Fc1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Fc1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Fc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Fc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Fc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Fc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Fc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Fc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Fc3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Fc3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Fc2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Fc2_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Fc2_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Fc2_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Fc3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Fc3_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Fc3_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Fc3_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Fc4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Fc4_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Fc4_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Fc4_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Gc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Gc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Gc1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Gc1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Gc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Gc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Gc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Gc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Gc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Gc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Gc3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Gc3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Gc2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Gc2_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Gc2_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Gc2_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Gc3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Gc3_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Gc3_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Gc3_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Gc4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Gc4_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Gc4_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Gc4_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Hc1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Hc1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Hc1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Hc1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Hc2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Hc2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Hc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Hc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Hc3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Hc3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Hc3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Hc3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Hc2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Hc2_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Hc2_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Hc2_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Hc3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Hc3_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Hc3_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Hc3_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Hc4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Hc4_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Hc4_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Hc4_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Ic1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ic1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ic1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ic1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Ic2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ic2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ic2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ic2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Ic3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ic3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ic3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ic3Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Ic2_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ic2_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ic2_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ic2_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Ic3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ic3_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ic3_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ic3_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4Ic4_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4Ic4_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4Ic4_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4Ic4_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F_4M() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F_4MColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F_4MColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F_4MColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_1Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_1ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_1ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_1ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_2Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_2ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_2ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_2ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_3Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_3ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_3ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_3ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_6Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_6Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_7Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_7Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_8Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_8Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_A3_9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A3_9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A3_9Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A3_9Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
