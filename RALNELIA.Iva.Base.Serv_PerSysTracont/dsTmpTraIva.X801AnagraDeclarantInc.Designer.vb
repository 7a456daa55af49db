Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraIva
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow

        Public Property X801_CapFor() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapForColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapForColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CapForColumn) = Left(value, 5)
                End If
            End Set
        End Property

        Public Property X801_VarFis() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarFisColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarFisColumn) = value
                End If
            End Set
        End Property
        Public Property X801_CodComFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComFisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComFisColumn) = Left(value, 4)
                End If
            End Set
        End Property
        Public Property X801_ComFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComFisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComFisColumn) = Left(value, 28)
                End If
            End Set
        End Property
        Public Property X801_ProFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProFisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProFisColumn) = Left(value, 2)
                End If
            End Set
        End Property
        Public Property X801_IndFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndFisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndFisColumn) = Left(value, 30)
                End If
            End Set
        End Property
        Public Property X801_CapFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CapFisColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CapFisColumn) = Left(value, 5)
                End If
            End Set
        End Property

        Public Property X801_VarNoRes() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarNoResColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarNoResColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarNoResColumn) = value
                End If
            End Set
        End Property
        Public Property X801_CodEst() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodEstColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodEstColumn) = Left(value, 3)
                End If
            End Set
        End Property
        Public Property X801_DesEst() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DesEstColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_DesEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DesEstColumn) = Left(value, 24)
                End If
            End Set
        End Property
        Public Property X801_NumIdIva() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NumIdIvaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NumIdIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NumIdIvaColumn) = Left(value, 20)
                End If
            End Set
        End Property

        Public Property X801_VarDic() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_VarDicColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX801Anagra.X801_VarDicColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarDicColumn) = value
                End If
            End Set
        End Property
        Public Property X801_CodFisD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisDColumn) = Left(value, 16)
                End If
            End Set
        End Property
        Public Property X801_CodCar() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodCarColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If value = 0 Then
                    Me(Me.dtX801Anagra.X801_CodCarColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodCarColumn) = value
                End If
            End Set
        End Property
        Public Property X801_CognomeD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CognomeDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeDColumn) = Left(value, 24)
                End If
            End Set
        End Property
        Public Property X801_NomeD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NomeDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NomeDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeDColumn) = Left(value, 20)
                End If
            End Set
        End Property
        Public Property X801_DatNasD() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasDColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatNasDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasDColumn) = value
                End If
            End Set
        End Property
        Public Property X801_SessoD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_SessoDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SessoDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoDColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X801_CodComNasD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComNasDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasDColumn) = Left(value, 4)
                End If
            End Set
        End Property
        Public Property X801_ComNasD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComNasDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasDColumn) = Left(value, 40)
                End If
            End Set
        End Property
        Public Property X801_ProNasD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProNasDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasDColumn) = Left(value, 2)
                End If
            End Set
        End Property
        Public Property X801_Art74b() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_Art74bColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If value = False Then
                    Me(Me.dtX801Anagra.X801_Art74bColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Art74bColumn) = value
                End If
            End Set
        End Property

        Public Property X801_DatNomina() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatNominaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatNominaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNominaColumn) = value
                End If
            End Set
        End Property
        Public Property X801_DatIniProc() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatIniProcColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatIniProcColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatIniProcColumn) = value
                End If
            End Set
        End Property
        Public Property X801_DatFinProc() As Date
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DatFinProcColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal value As Date)
                If value = Nothing Then
                    Me(Me.dtX801Anagra.X801_DatFinProcColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatFinProcColumn) = value
                End If
            End Set
        End Property
        Public Property X801_NoTerm() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_NoTermColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NoTermColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NoTermColumn) = Left(value, 1)
                End If
            End Set
        End Property
        Public Property X801_CodFisSoc() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisSocColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisSocColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisSocColumn) = Left(value, 11)
                End If
            End Set
        End Property
        Public Property X801_DenSocDic() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DenSocDicColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_DenSocDicColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DenSocDicColumn) = Left(value, 60)
                End If
            End Set
        End Property
        Public Property X801_CodEstD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_CodEstDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodEstDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodEstDColumn) = Left(value, 3)
                End If
            End Set
        End Property
        Public Property X801_DesEstD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_DesEstDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_DesEstDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DesEstDColumn) = Left(value, 24)
                End If
            End Set
        End Property
        Public Property X801_StatoFedD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_StatoFedDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_StatoFedDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_StatoFedDColumn) = Left(value, 24)
                End If
            End Set
        End Property
        Public Property X801_LocResD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_LocResDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_LocResDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_LocResDColumn) = Left(value, 24)
                End If
            End Set
        End Property
        Public Property X801_IndEstD() As String
            Get
                Try
                    Return CType(Me(Me.dtX801Anagra.X801_IndEstDColumn), String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndEstDColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndEstDColumn) = Left(value, 35)
                End If
            End Set
        End Property
     End Class
End Class
