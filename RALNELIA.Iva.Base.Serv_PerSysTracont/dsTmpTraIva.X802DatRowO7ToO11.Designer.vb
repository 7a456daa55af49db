Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X802DatRow
        Inherits Global.System.Data.DataRow
        
        Public Property X802_O7Opz1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O7Opz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O7Opz1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O7Opz1Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O7Rev2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O7Rev2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O7Rev2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O7Rev2Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O8Opz1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O8Opz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O8Opz1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O8Opz1Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O8Rev2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O8Rev2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O8Rev2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O8Rev2Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O9Opz1() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O9Opz1Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O9Opz1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O9Opz1Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O9Opz2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O9Opz2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O9Opz2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O9Opz2Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O9Opz3() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O9Opz3Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O9Opz3Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O9Opz3Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O9Rev4() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O9Rev4Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O9Rev4Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O9Rev4Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O9Rev5() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O9Rev5Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O9Rev5Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O9Rev5Column) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzBe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzBeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzBeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzBeColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzDe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzDeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzDeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzDeColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzDk() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzDkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzDkColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzDkColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzEl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzElColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzElColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzElColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzEs() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzEsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzEsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzEsColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzFr() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzFrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzFrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzFrColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzXi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzXiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX802Dat.X802_O10OpzXiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzXiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzIe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzIeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzIeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzIeColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzLu() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzLuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzLuColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzLuColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzNl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzNlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzNlColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzNlColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzPt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzPtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzPtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzPtColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzSm() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzSmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzSmColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzSmColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzAt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzAtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzAtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzAtColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzFi() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzFiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzFiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzFiColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzSe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzSeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzSeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzSeColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzCy() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzCyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzCyColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzCyColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzEe() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzEeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzEeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzEeColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzLv() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzLvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzLvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzLvColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzLt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzLtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzLtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzLtColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzMt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzMtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzMtColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzMtColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzPl() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzPlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzPlColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzPlColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzCz() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzCzColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzCzColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzCzColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
        Public Property X802_O10OpzSk() As String
            Get
                Try 
                    Return CType(Me(Me.dtX802Dat.X802_O10OpzSkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX802Dat.X802_O10OpzSkColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX802Dat.X802_O10OpzSkColumn) = (Global.Microsoft.VisualBasic.Left(value, 1))
                End If
            End Set
        End Property
        
    End Class
    
End Class
