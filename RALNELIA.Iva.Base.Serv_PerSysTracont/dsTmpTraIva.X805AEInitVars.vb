' Copies references to the X805AE table's columns into fields, so that other members can read a
' column through a field instead of looking it up by name each time. The whole table is bound in
' one call to InitVars. Each field holds whatever that call found.
Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    
    Partial Public Class X805AEDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Friend, so only code in this assembly can call it. It makes 65 name lookups on the base
        ''' Columns collection and stores each result in the matching dc field. The fields keep
        ''' those results until the next call. After any change that adds, removes or replaces
        ''' columns, it must be called again, or the fields keep pointing at the old column objects.
        ''' </summary>
        Friend Sub InitVars()
            ' Each name must match the column name exactly. Renaming a column in the schema
            ' without changing its string here breaks the link to its field.
            Me.dcX805_DBIVA2023TCO = MyBase.Columns("X805_DBIVA2023TCO")
            Me.dcX805_FLAG = MyBase.Columns("X805_FLAG")
            Me.dcX805_Chiave = MyBase.Columns("X805_Chiave")
            Me.dcX805_CodFis = MyBase.Columns("X805_CodFis")
            Me.dcX805_SubIns = MyBase.Columns("X805_SubIns")
            Me.dcX805_TipoDich = MyBase.Columns("X805_TipoDich")
            Me.dcX805_Simulazione = MyBase.Columns("X805_Simulazione")
            Me.dcX805_PronSta = MyBase.Columns("X805_PronSta")
            ' From here to the _IV_Liq line the names follow a fixed pattern. Each of twelve
            ' period prefixes gets a _Crediti, _Debiti and _Sub column, in that order.
            Me.dcX805_Gen_Crediti = MyBase.Columns("X805_Gen_Crediti")
            Me.dcX805_Gen_Debiti = MyBase.Columns("X805_Gen_Debiti")
            Me.dcX805_Gen_Sub = MyBase.Columns("X805_Gen_Sub")
            Me.dcX805_Feb_Crediti = MyBase.Columns("X805_Feb_Crediti")
            Me.dcX805_Feb_Debiti = MyBase.Columns("X805_Feb_Debiti")
            Me.dcX805_Feb_Sub = MyBase.Columns("X805_Feb_Sub")
            Me.dcX805_Mar_Crediti = MyBase.Columns("X805_Mar_Crediti")
            Me.dcX805_Mar_Debiti = MyBase.Columns("X805_Mar_Debiti")
            Me.dcX805_Mar_Sub = MyBase.Columns("X805_Mar_Sub")
            Me.dcX805_I_Crediti = MyBase.Columns("X805_I_Crediti")
            Me.dcX805_I_Debiti = MyBase.Columns("X805_I_Debiti")
            Me.dcX805_I_Sub = MyBase.Columns("X805_I_Sub")
            Me.dcX805_I_Liq = MyBase.Columns("X805_I_Liq")
            Me.dcX805_Apr_Crediti = MyBase.Columns("X805_Apr_Crediti")
            Me.dcX805_Apr_Debiti = MyBase.Columns("X805_Apr_Debiti")
            Me.dcX805_Apr_Sub = MyBase.Columns("X805_Apr_Sub")
            Me.dcX805_Mag_Crediti = MyBase.Columns("X805_Mag_Crediti")
            Me.dcX805_Mag_Debiti = MyBase.Columns("X805_Mag_Debiti")
            Me.dcX805_Mag_Sub = MyBase.Columns("X805_Mag_Sub")
            Me.dcX805_Giu_Crediti = MyBase.Columns("X805_Giu_Crediti")
            Me.dcX805_Giu_Debiti = MyBase.Columns("X805_Giu_Debiti")
            Me.dcX805_Giu_Sub = MyBase.Columns("X805_Giu_Sub")
            Me.dcX805_II_Crediti = MyBase.Columns("X805_II_Crediti")
            Me.dcX805_II_Debiti = MyBase.Columns("X805_II_Debiti")
            Me.dcX805_II_Sub = MyBase.Columns("X805_II_Sub")
            Me.dcX805_II_Liq = MyBase.Columns("X805_II_Liq")
            Me.dcX805_Lug_Crediti = MyBase.Columns("X805_Lug_Crediti")
            Me.dcX805_Lug_Debiti = MyBase.Columns("X805_Lug_Debiti")
            Me.dcX805_Lug_Sub = MyBase.Columns("X805_Lug_Sub")
            Me.dcX805_Ago_Crediti = MyBase.Columns("X805_Ago_Crediti")
            Me.dcX805_Ago_Debiti = MyBase.Columns("X805_Ago_Debiti")
            Me.dcX805_Ago_Sub = MyBase.Columns("X805_Ago_Sub")
            Me.dcX805_Set_Crediti = MyBase.Columns("X805_Set_Crediti")
            Me.dcX805_Set_Debiti = MyBase.Columns("X805_Set_Debiti")
            Me.dcX805_Set_Sub = MyBase.Columns("X805_Set_Sub")
            Me.dcX805_III_Crediti = MyBase.Columns("X805_III_Crediti")
            Me.dcX805_III_Debiti = MyBase.Columns("X805_III_Debiti")
            Me.dcX805_III_Sub = MyBase.Columns("X805_III_Sub")
            Me.dcX805_III_Liq = MyBase.Columns("X805_III_Liq")
            Me.dcX805_Ott_Crediti = MyBase.Columns("X805_Ott_Crediti")
            Me.dcX805_Ott_Debiti = MyBase.Columns("X805_Ott_Debiti")
            Me.dcX805_Ott_Sub = MyBase.Columns("X805_Ott_Sub")
            Me.dcX805_Nov_Crediti = MyBase.Columns("X805_Nov_Crediti")
            Me.dcX805_Nov_Debiti = MyBase.Columns("X805_Nov_Debiti")
            Me.dcX805_Nov_Sub = MyBase.Columns("X805_Nov_Sub")
            Me.dcX805_Dic_Crediti = MyBase.Columns("X805_Dic_Crediti")
            Me.dcX805_Dic_Debiti = MyBase.Columns("X805_Dic_Debiti")
            Me.dcX805_Dic_Sub = MyBase.Columns("X805_Dic_Sub")
            Me.dcX805_IV_Crediti = MyBase.Columns("X805_IV_Crediti")
            Me.dcX805_IV_Debiti = MyBase.Columns("X805_IV_Debiti")
            Me.dcX805_IV_Sub = MyBase.Columns("X805_IV_Sub")
            Me.dcX805_IV_Liq = MyBase.Columns("X805_IV_Liq")
            ' The last five columns fall outside the period pattern. L21, L31 and L23 are not in
            ' numeric order, so a new column's name can't be inferred from its neighbours.
            Me.dcX805_AccDov = MyBase.Columns("X805_AccDov")
            Me.dcX805_L21 = MyBase.Columns("X805_L21")
            Me.dcX805_L31 = MyBase.Columns("X805_L31")
            Me.dcX805_Provenienza = MyBase.Columns("X805_Provenienza")
            Me.dcX805_L23 = MyBase.Columns("X805_L23")
        End Sub
        
    End Class
    
End Class
