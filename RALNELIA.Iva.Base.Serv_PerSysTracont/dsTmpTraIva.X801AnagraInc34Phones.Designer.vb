Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
	Inherits DataSetBase
	
    Partial Public Class X801AnagraRow
        Inherits DataRow

#Region "Proprietà di riga"

        Public Property X801_TelefonoInc3() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc3Column), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoInc3Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TelefonoInc3Column) = Left(Value, 14)
                End If
            End Set
        End Property
        Public Property X801_TelefonoInc4() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc4Column), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoInc4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TelefonoInc4Column) = Left(Value, 14)
                End If
            End Set
        End Property
        Public Property X801_TelefonoInc5() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoInc5Column), String)
                Catch ex As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX801Anagra.X801_TelefonoInc5Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TelefonoInc5Column) = Left(Value, 14)
                End If
            End Set
        End Property
        Public Property X801_DatIniAtt() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatIniAttColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatIniAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatIniAttColumn) = value
                End If
            End Set
        End Property

#End Region

    End Class

End Class
