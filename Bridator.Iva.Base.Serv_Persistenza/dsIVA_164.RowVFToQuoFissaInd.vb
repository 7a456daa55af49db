' Option Strict Off allows implicit narrowing conversions and late binding in this file, so the
' types passed to the inherited helpers get only loose compile-time checks. The file exposes
' decimal columns of the IVA_164 row as typed properties, built in pairs on one pattern. Each
' plain property reads its cell through the indexer Me(column), then passes that raw value, the
' column name and the flag False to the inherited GetFieldDec. Its overload with a Boolean
' argument makes the same call but forwards the caller's flag. Writes go only through the
' inherited SetField, which receives the cell's current value, the new Decimal and the column
' name. Every access reads the column object from the dtIVA_164 member, so that member must be set
' before any property is used, or the access throws NullReferenceException.
Option Strict Off
Option Explicit On

Partial Public Class dsIVA_164
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_164Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' The getter fixes the flag to False, so reading VF_OpEsenti gives the same result as
        ''' VF_OpEsenti(False). Only this form has a setter.
        ''' </summary>
        Public Property VF_OpEsenti() As Decimal
            Get
                ' Me(column) is evaluated first and yields the stored cell value. GetFieldDec then
                ' gets that value, the column's name and False, and its result is returned
                ' unchanged.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_OpEsentiColumn), Me.dtIVA_164.VF_OpEsentiColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The current cell value is read as the first argument before SetField runs, so
                ' SetField sees the old content beside the new value. This setter writes nothing
                ' to the row itself; any change happens inside SetField.
                Me.SetField(Me(Me.dtIVA_164.VF_OpEsentiColumn), value, Me.dtIVA_164.VF_OpEsentiColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload differs only by its Boolean parameter, so VB picks VF_OpEsenti or
        ''' VF_OpEsenti(True) by argument count. Being ReadOnly, it cannot be the target of an
        ''' assignment.
        ''' </summary>
        Public ReadOnly Property VF_OpEsenti(ByVal bolNegative As Boolean) As Decimal
            Get
                ' bolNegative is forwarded unchanged. With False, this call is the same as the
                ' plain getter.
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_OpEsentiColumn), Me.dtIVA_164.VF_OpEsentiColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This property is bound to VF_AgriturismoColumn through a member of dtIVA_164 rather than
        ''' a string. Renaming that column member therefore breaks compilation here instead of
        ''' failing at run time.
        ''' </summary>
        Public Property VF_Agriturismo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_AgriturismoColumn), Me.dtIVA_164.VF_AgriturismoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The column object appears twice, once for the indexer and once for its name.
                ' Both must name the same column, because SetField receives them as separate
                ' arguments.
                Me.SetField(Me(Me.dtIVA_164.VF_AgriturismoColumn), value, Me.dtIVA_164.VF_AgriturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_Agriturismo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_AgriturismoColumn), Me.dtIVA_164.VF_AgriturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter must use the same column object. Otherwise a value written through
        ''' VF_OpAgr could not be read back through it.
        ''' </summary>
        Public Property VF_OpAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_OpAgrColumn), Me.dtIVA_164.VF_OpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_OpAgrColumn), value, Me.dtIVA_164.VF_OpAgrColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' There is no flagged setter. Writing always uses the plain VF_OpAgr property.
        ''' </summary>
        Public ReadOnly Property VF_OpAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_OpAgrColumn), Me.dtIVA_164.VF_OpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_SpettViagg follows the same get/set pair, bound to VF_SpettViaggColumn.
        ''' </summary>
        Public Property VF_SpettViagg() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_SpettViaggColumn), Me.dtIVA_164.VF_SpettViaggColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_SpettViaggColumn), value, Me.dtIVA_164.VF_SpettViaggColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Callers that want the flagged reading use this form, for example VF_SpettViagg(True).
        ''' VF_SpettViagg with no argument is the same as passing False.
        ''' </summary>
        Public ReadOnly Property VF_SpettViagg(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_SpettViaggColumn), Me.dtIVA_164.VF_SpettViaggColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_AgrConnes maps to VF_AgrConnesColumn with the same read path: indexer value, then
        ''' GetFieldDec.
        ''' </summary>
        Public Property VF_AgrConnes() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_AgrConnesColumn), Me.dtIVA_164.VF_AgrConnesColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_AgrConnesColumn), value, Me.dtIVA_164.VF_AgrConnesColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_AgrConnes(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_AgrConnesColumn), Me.dtIVA_164.VF_AgrConnesColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_ImpAgr is bound to VF_ImpAgrColumn. Adding another column means copying this whole
        ''' pair and changing the column member in all four places.
        ''' </summary>
        Public Property VF_ImpAgr() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_ImpAgrColumn), Me.dtIVA_164.VF_ImpAgrColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_ImpAgrColumn), value, Me.dtIVA_164.VF_ImpAgrColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_ImpAgr(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_ImpAgrColumn), Me.dtIVA_164.VF_ImpAgrColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_ProspRett reads and writes VF_ProspRettColumn. Its setter stores through SetField
        ''' exactly as the others do.
        ''' </summary>
        Public Property VF_ProspRett() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_ProspRettColumn), Me.dtIVA_164.VF_ProspRettColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_ProspRettColumn), value, Me.dtIVA_164.VF_ProspRettColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_ProspRett(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_ProspRettColumn), Me.dtIVA_164.VF_ProspRettColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_Enoturismo is bound to VF_EnoturismoColumn and follows the same pair pattern.
        ''' </summary>
        Public Property VF_Enoturismo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_EnoturismoColumn), Me.dtIVA_164.VF_EnoturismoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_EnoturismoColumn), value, Me.dtIVA_164.VF_EnoturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_Enoturismo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_EnoturismoColumn), Me.dtIVA_164.VF_EnoturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VF_Oleoturismo is the last of the VF_ properties, bound to VF_OleoturismoColumn.
        ''' </summary>
        Public Property VF_Oleoturismo() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_OleoturismoColumn), Me.dtIVA_164.VF_OleoturismoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VF_OleoturismoColumn), value, Me.dtIVA_164.VF_OleoturismoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VF_Oleoturismo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VF_OleoturismoColumn), Me.dtIVA_164.VF_OleoturismoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The two-letter properties from here on use the same get/set pair. Each is bound to the
        ''' dtIVA_164 member with the same name followed by Column, so VT uses VTColumn.
        ''' </summary>
        Public Property VT() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VTColumn), Me.dtIVA_164.VTColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VTColumn), value, Me.dtIVA_164.VTColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The flagged read of VT passes the caller's Boolean to GetFieldDec in place of the fixed
        ''' False.
        ''' </summary>
        Public ReadOnly Property VT(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VTColumn), Me.dtIVA_164.VTColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VJ pairs with VJColumn. Reads and writes go through the same two inherited helpers.
        ''' </summary>
        Public Property VJ() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VJColumn), Me.dtIVA_164.VJColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VJColumn), value, Me.dtIVA_164.VJColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VJ(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VJColumn), Me.dtIVA_164.VJColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VH pairs with VHColumn.
        ''' </summary>
        Public Property VH() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VHColumn), Me.dtIVA_164.VHColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VHColumn), value, Me.dtIVA_164.VHColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VH(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VHColumn), Me.dtIVA_164.VHColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VM pairs with VMColumn.
        ''' </summary>
        Public Property VM() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VMColumn), Me.dtIVA_164.VMColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VMColumn), value, Me.dtIVA_164.VMColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VM(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VMColumn), Me.dtIVA_164.VMColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VK pairs with VKColumn.
        ''' </summary>
        Public Property VK() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VKColumn), Me.dtIVA_164.VKColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VKColumn), value, Me.dtIVA_164.VKColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VK(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VKColumn), Me.dtIVA_164.VKColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VN pairs with VNColumn.
        ''' </summary>
        Public Property VN() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VNColumn), Me.dtIVA_164.VNColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VNColumn), value, Me.dtIVA_164.VNColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VN(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VNColumn), Me.dtIVA_164.VNColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VO pairs with VOColumn.
        ''' </summary>
        Public Property VO() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VOColumn), Me.dtIVA_164.VOColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VOColumn), value, Me.dtIVA_164.VOColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VO(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VOColumn), Me.dtIVA_164.VOColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VG pairs with VGColumn.
        ''' </summary>
        Public Property VG() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VGColumn), Me.dtIVA_164.VGColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VGColumn), value, Me.dtIVA_164.VGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VG(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VGColumn), Me.dtIVA_164.VGColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' VP pairs with VPColumn. The getter looks up the column object twice per call, once for
        ''' the value and once for its name.
        ''' </summary>
        Public Property VP() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VPColumn), Me.dtIVA_164.VPColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.VPColumn), value, Me.dtIVA_164.VPColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property VP(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.VPColumn), Me.dtIVA_164.VPColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ModAggIVA is typed Decimal like the others. The value returned is whatever GetFieldDec
        ''' produces from the stored cell.
        ''' </summary>
        Public Property ModAggIVA() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.ModAggIVAColumn), Me.dtIVA_164.ModAggIVAColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.ModAggIVAColumn), value, Me.dtIVA_164.ModAggIVAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ModAggIVA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.ModAggIVAColumn), Me.dtIVA_164.ModAggIVAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' MOD26PR is bound to MOD26PRColumn through the same pair pattern.
        ''' </summary>
        Public Property MOD26PR() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.MOD26PRColumn), Me.dtIVA_164.MOD26PRColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.MOD26PRColumn), value, Me.dtIVA_164.MOD26PRColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property MOD26PR(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.MOD26PRColumn), Me.dtIVA_164.MOD26PRColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ModIVA74Bis is bound to ModIVA74BisColumn. Both the setter and the flagged getter use
        ''' the same column member.
        ''' </summary>
        Public Property ModIVA74Bis() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.ModIVA74BisColumn), Me.dtIVA_164.ModIVA74BisColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.ModIVA74BisColumn), value, Me.dtIVA_164.ModIVA74BisColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property ModIVA74Bis(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.ModIVA74BisColumn), Me.dtIVA_164.ModIVA74BisColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' QuoFissaInd is the last pair, bound to QuoFissaIndColumn. Its plain getter matches
        ''' QuoFissaInd(False).
        ''' </summary>
        Public Property QuoFissaInd() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.QuoFissaIndColumn), Me.dtIVA_164.QuoFissaIndColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(Me.dtIVA_164.QuoFissaIndColumn), value, Me.dtIVA_164.QuoFissaIndColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the flagged read of QuoFissaInd. It is ReadOnly like every other
        ''' Boolean-argument overload in this class.
        ''' </summary>
        Public ReadOnly Property QuoFissaInd(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dtIVA_164.QuoFissaIndColumn), Me.dtIVA_164.QuoFissaIndColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
