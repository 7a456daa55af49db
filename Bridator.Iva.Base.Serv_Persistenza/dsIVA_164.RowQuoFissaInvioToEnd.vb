' Adds typed accessors to the dataset's _IVA_164Row, each reading or writing one dtIVA_164 column
' through the base row's GetFieldDec, GetFieldInt and SetField helpers, passing both the column
' value and its name.
Partial Public Class dsIVA_164
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_164Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Reading matches QuoFissaInvio(False); only reading takes a bolNegative flag.
        ''' </summary>
        Public Property QuoFissaInvio() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.QuoFissaInvioColumn), dtIVA_164.QuoFissaInvioColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtIVA_164.QuoFissaInvioColumn), value, dtIVA_164.QuoFissaInvioColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passes the caller's bolNegative straight to GetFieldDec on the same column the
        ''' parameterless property writes.
        ''' </summary>
        Public ReadOnly Property QuoFissaInvio(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.QuoFissaInvioColumn), dtIVA_164.QuoFissaInvioColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VQ follows the QuoFissaInvio pattern, with a getter that passes False and an overload
        ''' that passes the caller's flag.
        ''' </summary>
        Public Property VQ() As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.VQColumn), dtIVA_164.VQColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                SetField(Me(dtIVA_164.VQColumn), value, dtIVA_164.VQColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VQ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dtIVA_164.VQColumn), dtIVA_164.VQColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' GetFieldInt takes no bolNegative flag, so this column has no overload.
        ''' </summary>
        Public Property Sys_Identity() As Integer
            Get
                Return GetFieldInt(Me(dtIVA_164.Sys_IdentityColumn), dtIVA_164.Sys_IdentityColumn.ColumnName)
            End Get
            Set(ByVal value As Integer)
                SetField(Me(dtIVA_164.Sys_IdentityColumn), value, dtIVA_164.Sys_IdentityColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
