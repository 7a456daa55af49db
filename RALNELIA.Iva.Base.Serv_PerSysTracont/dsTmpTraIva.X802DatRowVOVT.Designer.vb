Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_T15c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T15c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T15c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T15c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T16c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T16c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T16c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T16c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T16c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T16c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T16c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T16c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T17c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T17c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T17c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T17c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T17c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T17c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T17c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T17c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T18c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T18c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T18c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T18c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T18c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T18c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T18c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T18c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T19c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T19c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T19c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T19c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T19c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T19c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T19c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T19c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T20c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T20c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T20c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T20c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T20c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T20c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T20c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T20c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T21c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T21c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T21c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T21c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T21c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T21c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T21c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T21c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T22c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T22c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T22c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T22c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_T22c2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_T22c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_T22c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_T22c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_CampoSH() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CampoSHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_CampoSHColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CampoSHColumn) = Left(value, 8)
                End If
            End Set
        End Property
        
        Public Property X802_A11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX802Dat.X802_A11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A11Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_X2DiCui() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_X2DiCuiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_X2DiCuiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_X2DiCuiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_O34Rev3() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O34Rev3Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O34Rev3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O34Rev3Column) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_L30IvaPerDaCont() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_L30IvaPerDaContColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_L30IvaPerDaContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_L30IvaPerDaContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_E3Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_E3ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_E3ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_E3ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F4Imp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F4ImpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F4ImpColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F4ImpColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler10() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler10Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_Filler10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler10Column) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_CalSez9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_CalSez9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_CalSez9Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_CalSez9Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F41c1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F41c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F41c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F41c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_O35Opz1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O35Opz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O35Opz1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O35Opz1Column) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_F34c9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F34c9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX802Dat.X802_F34c9Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F34c9Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_O16OpzBe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzBeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O16OpzBeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O16OpzBeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O16OpzDe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzDeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O16OpzDeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O16OpzDeColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O16OpzDk() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzDkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O16OpzDkColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O16OpzDkColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O16OpzEl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzElColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O16OpzElColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O16OpzElColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O16OpzEs() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzEsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O16OpzEsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O16OpzEsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_O16OpzFr() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O16OpzFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_O16OpzFrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O16OpzFrColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_Filler14() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler14Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value ="") Then
                    Me(Me.dtX802Dat.X802_Filler14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler14Column) = Left(value, 1)
                End If
            End Set
        End Property
        
    End Class
    
End Class
