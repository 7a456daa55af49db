Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_J2c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J2c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J2c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J2c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J2c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J2c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J2c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J2c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J3c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J3c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J3c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J3c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J3c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J3c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J3c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J3c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J4c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J4c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J4c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J4c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J4c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J4c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J4c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J4c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J5c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J5c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J5c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J5c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J5c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J5c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J5c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J5c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J6c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J6c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J6c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J6c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J6c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J6c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J6c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J6c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J7c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J7c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J7c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J7c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J7c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J7c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J7c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J7c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J8c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J8c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J8c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J8c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J8c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J8c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J8c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J8c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_Filler21 As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_Filler21Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If value = "" Then
                    Me(Me.dtX802Dat.X802_Filler21Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_Filler21Column) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X802_J9c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J9c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J9c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J9c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J9c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J9c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J9c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J9c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J10c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J10c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J10c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J10c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J10c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J10c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J10c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J10c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J11c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J11c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J11c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J11c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J11c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J11c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J11c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J11c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J12c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J12c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J12c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J12c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J12c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J12c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J12c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J12c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J13c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J13c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J13c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J13c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J13c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J13c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J13c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J13c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J14c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J14c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J14c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J14c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J14c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J14c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J14c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J14c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J15c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J15c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J15c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J15c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J15c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J15c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J15c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J15c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J16c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J16c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J16c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J16c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J16c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J16c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J16c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J16c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J17c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J17c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J17c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J17c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J17c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J17c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J17c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J17c2Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J18c1 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J18c1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J18c1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J18c1Column) = value
                End If
            End Set
        End Property
        
        Public Property X802_J18c2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_J18c2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX802Dat.X802_J18c2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_J18c2Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
