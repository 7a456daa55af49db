Option Strict On
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_A14Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A14BarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802Dat.X802_A14BarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A14BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A_TipoTras() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A_TipoTrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_A_TipoTrasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A_TipoTrasColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_GG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_GGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_Ac3_GGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_GGColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_Beni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_BeniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_BeniColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_BeniColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_Imm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_ImmColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_ImmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_ImmColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_ImmA10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_ImmA10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_ImmA10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_ImmA10Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_ImmAb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_ImmAbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_ImmAbColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_ImmAbColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_Altre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_AltreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_AltreColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_AltreColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_Comuni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_ComuniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_ComuniColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_ComuniColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_Ricavi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_RicaviColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_RicaviColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_RicaviColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_IncRim() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_IncRimColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_IncRimColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_IncRimColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Ac3_Prov() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Ac3_ProvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Ac3_ProvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Ac3_ProvColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_A15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_A15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_A15Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_A15Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler12() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler12Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_Filler12Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler12Column) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_Filler13() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler13Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_Filler13Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler13Column) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X802_AttPrev() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AttPrevColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802Dat.X802_AttPrevColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AttPrevColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_F32_Studi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F32_StudiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F32_StudiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F32_StudiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Filler02Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler02Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Filler03Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler03Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Filler04Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler04Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Filler05Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler05Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_Filler06Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler06Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_F35_StudiA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_F35_StudiAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_F35_StudiAColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_F35_StudiAColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_BarNoVG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_BarNoVGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_BarNoVGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_BarNoVGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_GenC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_GenC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_GenC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_GenC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_GenC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_GenC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_GenC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_GenC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_FebC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_FebC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_FebC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_FebC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_FebC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_FebC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_FebC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_FebC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MarC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MarC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MarC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MarC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MarC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MarC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MarC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MarC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AprC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AprC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AprC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AprC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_AprC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_AprC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_AprC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_AprC2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MagC1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MagC1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MagC1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MagC1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_MagC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_MagC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_MagC2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_MagC2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
