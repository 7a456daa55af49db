Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class X805AEDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        Public ReadOnly Property X805_DBIVA2023TCOColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_DBIVA2023TCO
            End Get
        End Property

        Public ReadOnly Property X805_FLAGColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_FLAG
            End Get
        End Property

        Public ReadOnly Property X805_ChiaveColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Chiave
            End Get
        End Property

        Public ReadOnly Property X805_CodFisColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_CodFis
            End Get
        End Property

        Public ReadOnly Property X805_SubInsColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_SubIns
            End Get
        End Property

        Public ReadOnly Property X805_TipoDichColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_TipoDich
            End Get
        End Property

        Public ReadOnly Property X805_SimulazioneColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Simulazione
            End Get
        End Property

        Public ReadOnly Property X805_PronStaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_PronSta
            End Get
        End Property

        Public ReadOnly Property X805_Gen_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Gen_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Gen_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Gen_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Gen_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Gen_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Feb_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Feb_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Feb_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Feb_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Feb_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Feb_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Mar_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Mar_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Mar_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Mar_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Mar_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Mar_Sub
            End Get
        End Property

        Public ReadOnly Property X805_I_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_I_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_I_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_I_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_I_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_I_Sub
            End Get
        End Property

        Public ReadOnly Property X805_I_LiqColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_I_Liq
            End Get
        End Property

        Public ReadOnly Property X805_Apr_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Apr_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Apr_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Apr_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Apr_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Apr_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Mag_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Mag_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Mag_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Mag_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Mag_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Mag_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Giu_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Giu_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Giu_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Giu_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Giu_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Giu_Sub
            End Get
        End Property

        Public ReadOnly Property X805_II_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_II_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_II_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_II_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_II_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_II_Sub
            End Get
        End Property

        Public ReadOnly Property X805_II_LiqColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_II_Liq
            End Get
        End Property

        Public ReadOnly Property X805_Lug_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Lug_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Lug_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Lug_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Lug_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Lug_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Ago_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Ago_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Ago_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Ago_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Ago_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Ago_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Set_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Set_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Set_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Set_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Set_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Set_Sub
            End Get
        End Property

        Public ReadOnly Property X805_III_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_III_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_III_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_III_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_III_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_III_Sub
            End Get
        End Property

        Public ReadOnly Property X805_III_LiqColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_III_Liq
            End Get
        End Property

        Public ReadOnly Property X805_Ott_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Ott_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Ott_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Ott_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Ott_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Ott_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Nov_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Nov_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Nov_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Nov_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Nov_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Nov_Sub
            End Get
        End Property

        Public ReadOnly Property X805_Dic_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Dic_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_Dic_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Dic_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_Dic_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Dic_Sub
            End Get
        End Property

        Public ReadOnly Property X805_IV_CreditiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_IV_Crediti
            End Get
        End Property

        Public ReadOnly Property X805_IV_DebitiColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_IV_Debiti
            End Get
        End Property

        Public ReadOnly Property X805_IV_SubColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_IV_Sub
            End Get
        End Property

        Public ReadOnly Property X805_IV_LiqColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_IV_Liq
            End Get
        End Property

        Public ReadOnly Property X805_AccDovColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_AccDov
            End Get
        End Property

        Public ReadOnly Property X805_L21Column() As System.Data.DataColumn
            Get
                Return Me.dcX805_L21
            End Get
        End Property

        Public ReadOnly Property X805_L31Column() As System.Data.DataColumn
            Get
                Return Me.dcX805_L31
            End Get
        End Property

        Public ReadOnly Property X805_ProvenienzaColumn() As System.Data.DataColumn
            Get
                Return Me.dcX805_Provenienza
            End Get
        End Property

        Public ReadOnly Property X805_L23Column() As System.Data.DataColumn
            Get
                Return Me.dcX805_L23
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As X805AERow
            Get
                Return CType(Me.Rows(index), X805AERow)
            End Get
        End Property

        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As X805AEDataTable = CType(MyBase.Clone, X805AEDataTable)
            cln.InitVars()
            Return cln
        End Function

        Public Function NewX805AERow() As X805AERow
            Return CType(Me.NewRow, X805AERow)
        End Function

        Public Sub RemoveX805AERow(ByVal row As X805AERow)
            Me.Rows.Remove(row)
        End Sub

        Public Sub AddX805AERow(ByVal row As X805AERow)
            Me.Rows.Add(row)
        End Sub

        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function


        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New X805AERow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X805AERow)
        End Function

        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoCampoOrg")
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenCampoOrg")
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenDec")
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property

        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 575
            End Get
        End Property

        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return dc.ExtendedProperties("ExtDescrizioneOrg")
            End Get
        End Property

    End Class

    '''=========================================================================
    '''<summary>
    ''' Represents strongly named DataRow class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X805AERow
        Inherits System.Data.DataRow

        Private dtX805AE As X805AEDataTable

        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX805AE = CType(Me.Table, X805AEDataTable)
        End Sub

        Public Property X805_DBIVA2023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_DBIVA2023TCOColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_DBIVA2023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_DBIVA2023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property

        Public Property X805_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_FLAGColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_FLAGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X805_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_ChiaveColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_ChiaveColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property

        Public Property X805_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_CodFisColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_CodFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_CodFisColumn) = Left(value, 16)
                End If
            End Set
        End Property

        Public Property X805_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_SubInsColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X805_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_TipoDichColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X805_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_SimulazioneColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX805AE.X805_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_SimulazioneColumn) = value
                End If
            End Set
        End Property

        Public Property X805_PronSta() As String
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_PronStaColumn), String)
                Catch e As System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal value As String)
                If (value = "") Then
                    Me(Me.dtX805AE.X805_PronStaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_PronStaColumn) = Left(value, 1)
                End If
            End Set
        End Property

        Public Property X805_Gen_Crediti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Gen_CreditiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Gen_CreditiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Gen_CreditiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Gen_Debiti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Gen_DebitiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Gen_DebitiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Gen_DebitiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Gen_Sub() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Gen_SubColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Gen_SubColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Gen_SubColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Feb_Crediti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Feb_CreditiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Feb_CreditiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Feb_CreditiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Feb_Debiti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Feb_DebitiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Feb_DebitiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Feb_DebitiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Feb_Sub() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Feb_SubColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Feb_SubColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Feb_SubColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Mar_Crediti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Mar_CreditiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Mar_CreditiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Mar_CreditiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Mar_Debiti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Mar_DebitiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Mar_DebitiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Mar_DebitiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Mar_Sub() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Mar_SubColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX805AE.X805_Mar_SubColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Mar_SubColumn) = value
                End If
            End Set
        End Property

        Public Property X805_I_Crediti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_I_CreditiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_I_CreditiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_I_CreditiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_I_Debiti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_I_DebitiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_I_DebitiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_I_DebitiColumn) = value
                End If
            End Set
        End Property

        Public Property X805_I_Sub() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_I_SubColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX805AE.X805_I_SubColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_I_SubColumn) = value
                End If
            End Set
        End Property

        Public Property X805_I_Liq() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_I_LiqColumn), Boolean)
                Catch e As System.InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal value As Boolean)
                If (value = False) Then
                    Me(Me.dtX805AE.X805_I_LiqColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_I_LiqColumn) = value
                End If
            End Set
        End Property

        Public Property X805_Apr_Crediti() As Decimal
            Get
                Try
                    Return CType(Me(Me.dtX805AE.X805_Apr_CreditiColumn), Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set(ByVal value As Decimal)
                If (value = 0) Then
                    Me(Me.dtX805AE.X805_Apr_CreditiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX805AE.X805_Apr_CreditiColumn) = value
                End If
            End Set
        End Property

    End Class

End Class
