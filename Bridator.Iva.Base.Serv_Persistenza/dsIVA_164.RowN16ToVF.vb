' Exposes typed Decimal accessors on the _IVA_164Row row class of dsIVA_164 for the N16, N17 and
' N18 band columns, VLVX, VA, VC, VD, VE, VF and the three VF sub-columns. Each column gets a
' read/write property and a read-only overload taking a Boolean. Both getters find the column
' through the row's dtIVA_164 table and pass the stored field, the column name and a flag to the
' inherited GetFieldDec. Each setter passes the current field, the new value and the name to the
' inherited SetField. No accessor touches another column, so rows can be filled in any order.
Partial Public Class dsIVA_164
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_164Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Callers write row.N16_Perc to read or assign and row.N16_Perc(True) to read through the
        ''' overload below, since VB tells the two apart by their argument lists.
        ''' </summary>
        Public Property N16_Perc() As Decimal
            Get
                ' The column is looked up on dtIVA_164 at each read rather than cached, and False
                ' is passed as the flag, so this getter matches the overload called with
                ' bolNegative = False.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_PercColumn), Me.dtIVA_164.N16_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' SetField receives the value the row currently holds first, the new Decimal
                ' second and the column name third; nothing here checks range or sign, so zero or
                ' negative input reaches SetField unchanged.
                Me.SetField(Me(Me.dtIVA_164.N16_PercColumn), value, Me.dtIVA_164.N16_PercColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only, so an assignment such as row.N16_Perc(True) = x does not
        ''' compile and every write goes through the parameterless property.
        ''' </summary>
        Public ReadOnly Property N16_Perc(bolNegative As Boolean) As Decimal
            Get
                ' The only difference from the plain getter is that the caller's bolNegative
                ' replaces False; for example, row.N16_Perc(False) and row.N16_Perc make identical
                ' calls.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_PercColumn), Me.dtIVA_164.N16_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N16_Minimo() As Decimal
            Get
                ' The object handed to GetFieldDec is whatever the row stores, which can be
                ' DBNull.Value for a column never set, so converting it to a Decimal is left to
                ' GetFieldDec.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_MinimoColumn), Me.dtIVA_164.N16_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N16_MinimoColumn), value, Me.dtIVA_164.N16_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N16_Minimo(bolNegative As Boolean) As Decimal
            Get
                ' Reads N16_Minimo with the caller's flag, following the same pattern as the
                ' N16_Perc overload.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_MinimoColumn), Me.dtIVA_164.N16_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Nothing in this class compares N16_Minimo with N16_Massimo, so a row can hold a minimum
        ''' above its maximum unless the caller checks.
        ''' </summary>
        Public Property N16_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_MassimoColumn), Me.dtIVA_164.N16_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Writing N16_Massimo leaves N16_Minimo and N16_Perc as they were; each setter
                ' changes only its own column.
                Me.SetField(Me(Me.dtIVA_164.N16_MassimoColumn), value, Me.dtIVA_164.N16_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N16_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N16_MassimoColumn), Me.dtIVA_164.N16_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Unlike N16, the N17 and N18 bands each carry Da and A columns ahead of Perc, Minimo and
        ''' Massimo. All five N17 pairs follow the same getter, setter and overload shape.
        ''' </summary>
        Public Property N17_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_DaColumn), Me.dtIVA_164.N17_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' No ordering between N17_Da and N17_A is enforced; assigning either never adjusts
                ' the other.
                Me.SetField(Me(Me.dtIVA_164.N17_DaColumn), value, Me.dtIVA_164.N17_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Da(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_DaColumn), Me.dtIVA_164.N17_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N17_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_AColumn), Me.dtIVA_164.N17_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N17_AColumn), value, Me.dtIVA_164.N17_AColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Passing True or False here changes only the third argument given to GetFieldDec; the
        ''' column and name are the same as in the N17_A getter.
        ''' </summary>
        Public ReadOnly Property N17_A(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_AColumn), Me.dtIVA_164.N17_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N17_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_PercColumn), Me.dtIVA_164.N17_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' The value is stored as given, without rounding or scaling.
                Me.SetField(Me(Me.dtIVA_164.N17_PercColumn), value, Me.dtIVA_164.N17_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_PercColumn), Me.dtIVA_164.N17_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N17_Minimo sits in its own column, independent of the N16_Minimo column above it; the
        ''' two bands share no storage.
        ''' </summary>
        Public Property N17_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_MinimoColumn), Me.dtIVA_164.N17_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N17_MinimoColumn), value, Me.dtIVA_164.N17_MinimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_MinimoColumn), Me.dtIVA_164.N17_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' As in N16, no check here keeps N17_Massimo at or above N17_Minimo.
        ''' </summary>
        Public Property N17_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_MassimoColumn), Me.dtIVA_164.N17_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N17_MassimoColumn), value, Me.dtIVA_164.N17_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N17_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N17_MassimoColumn), Me.dtIVA_164.N17_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' N18 mirrors N17 column for column. A column added to a band needs both the read/write
        ''' property and the flagged overload under one name, or callers of the other form will not
        ''' compile.
        ''' </summary>
        Public Property N18_Da() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_DaColumn), Me.dtIVA_164.N18_DaColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N18_DaColumn), value, Me.dtIVA_164.N18_DaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18_Da(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_DaColumn), Me.dtIVA_164.N18_DaColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N18_A() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_AColumn), Me.dtIVA_164.N18_AColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Assigning N18_A goes through SetField exactly as N18_Da does, with the current
                ' field, new value and column name in that order.
                Me.SetField(Me(Me.dtIVA_164.N18_AColumn), value, Me.dtIVA_164.N18_AColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18_A(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_AColumn), Me.dtIVA_164.N18_AColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N18_Perc() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_PercColumn), Me.dtIVA_164.N18_PercColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                ' Setting N18_Perc leaves N17_Perc and N16_Perc unchanged.
                Me.SetField(Me(Me.dtIVA_164.N18_PercColumn), value, Me.dtIVA_164.N18_PercColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18_Perc(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_PercColumn), Me.dtIVA_164.N18_PercColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N18_Minimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_MinimoColumn), Me.dtIVA_164.N18_MinimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N18_MinimoColumn), value, Me.dtIVA_164.N18_MinimoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forwards the flag for N18_Minimo just as the N17 and N16 minimum overloads do for their
        ''' columns.
        ''' </summary>
        Public ReadOnly Property N18_Minimo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_MinimoColumn), Me.dtIVA_164.N18_MinimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property N18_Massimo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_MassimoColumn), Me.dtIVA_164.N18_MassimoColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.N18_MassimoColumn), value, Me.dtIVA_164.N18_MassimoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property N18_Massimo(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.N18_MassimoColumn), Me.dtIVA_164.N18_MassimoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From VLVX onward the accessors drop the band prefix, but the getter, setter and overload
        ''' shape stays the same.
        ''' </summary>
        Public Property VLVX() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VLVXColumn), Me.dtIVA_164.VLVXColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VLVXColumn), value, Me.dtIVA_164.VLVXColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VLVX(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VLVXColumn), Me.dtIVA_164.VLVXColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VA is followed by VC with no VB accessor in this class, so code reaching for row.VB will
        ''' not find it here.
        ''' </summary>
        Public Property VA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VAColumn), Me.dtIVA_164.VAColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VAColumn), value, Me.dtIVA_164.VAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VA(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VAColumn), Me.dtIVA_164.VAColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VC() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VCColumn), Me.dtIVA_164.VCColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VCColumn), value, Me.dtIVA_164.VCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VC(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VCColumn), Me.dtIVA_164.VCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VD, VE and VF each map to a single column with no arithmetic between them in this class.
        ''' </summary>
        Public Property VD() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VDColumn), Me.dtIVA_164.VDColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VDColumn), value, Me.dtIVA_164.VDColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VD(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VDColumn), Me.dtIVA_164.VDColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property VE() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VEColumn), Me.dtIVA_164.VEColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VEColumn), value, Me.dtIVA_164.VEColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VE(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VEColumn), Me.dtIVA_164.VEColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF has its own column and is not summed from VF_NoRegSpec, VF_Viaggi and VF_RegSpec
        ''' here; changing any of those three leaves VF as it was.
        ''' </summary>
        Public Property VF() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VFColumn), Me.dtIVA_164.VFColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VFColumn), value, Me.dtIVA_164.VFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VFColumn), Me.dtIVA_164.VFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_NoRegSpec is read and written on its own; keeping it consistent with VF and its
        ''' sibling columns falls to whatever code assigns them.
        ''' </summary>
        Public Property VF_NoRegSpec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_NoRegSpecColumn), Me.dtIVA_164.VF_NoRegSpecColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_NoRegSpecColumn), value, Me.dtIVA_164.VF_NoRegSpecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_NoRegSpec(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_NoRegSpecColumn), Me.dtIVA_164.VF_NoRegSpecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The VF_Viaggi pair follows the same pattern, with False in the plain getter and the
        ''' caller's flag in the overload.
        ''' </summary>
        Public Property VF_Viaggi() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_ViaggiColumn), Me.dtIVA_164.VF_ViaggiColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_ViaggiColumn), value, Me.dtIVA_164.VF_ViaggiColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_Viaggi(bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_ViaggiColumn), Me.dtIVA_164.VF_ViaggiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_RegSpec is the last column covered by this class. Its setter, like every other here,
        ''' forwards to SetField without validation.
        ''' </summary>
        Public Property VF_RegSpec() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_RegSpecColumn), Me.dtIVA_164.VF_RegSpecColumn.ColumnName, False)
            End Get
            Set(value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_RegSpecColumn), value, Me.dtIVA_164.VF_RegSpecColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_RegSpec(bolNegative As Boolean) As Decimal
            Get
                ' Passing bolNegative = True here differs from row.VF_RegSpec only in the flag
                ' GetFieldDec receives; the column read is the same.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_RegSpecColumn), Me.dtIVA_164.VF_RegSpecColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
