' Gives typed read and write access to the columns of one _IVA_019Row. Each property looks up its
' column object in dtIVA_019, reads the row's cell through MyBase.Item, and passes the cell and
' the column name to a typed helper of the base row. Long and Decimal columns come in pairs: a
' parameterless read/write property that always passes False as bolNegative, and a read-only
' overload that takes bolNegative from the caller. R3 has only the flagged form. String columns
' have only the plain form. The two Short columns, CalcL12 and VariazioneVers, check a new value
' against a fixed list before writing it, and show a message instead when the value is not listed.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_019
    Inherits DataSetBase

    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        '''<summary>R3 </summary>
        Public ReadOnly Property R3(ByVal bolNegative As Boolean) As Long
            Get
                ' R3 exists only in the flagged form, so every read of it must choose bolNegative
                ' explicitly. The flag goes to GetFieldlong unchanged, together with the cell and
                ' the column name, and whatever conversion applies happens inside that helper.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R3Column), Me.dtIVA_019.R3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>R4 </summary>
        Public Property R4() As Long
            Get
                ' Passing False here makes R4 and R4(False) read the same way; a caller wanting
                ' the other behaviour must use the indexed overload below.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R4Column), Me.dtIVA_019.R4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' SetField receives the current cell, the new value and the column name. The
                ' column is resolved again from dtIVA_019 on each call rather than being held in a
                ' field of the row.
                Me.SetField(MyBase.Item(Me.dtIVA_019.R4Column), value, Me.dtIVA_019.R4Column.ColumnName)
            End Set
        End Property
        '''<summary>R4 </summary>
        Public ReadOnly Property R4(ByVal bolNegative As Boolean) As Long
            Get
                ' Visual Basic tells this overload apart from the read/write R4 by its parameter,
                ' so R4 and R4(True) are different members over the same column.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R4Column), Me.dtIVA_019.R4Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>EccDetrAnnua </summary>
        Public Property EccDetrAnnua() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.EccDetrAnnuaColumn), Me.dtIVA_019.EccDetrAnnuaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is written as given, with no range or sign check, unlike the two Short
                ' columns further down.
                Me.SetField(MyBase.Item(Me.dtIVA_019.EccDetrAnnuaColumn), value, Me.dtIVA_019.EccDetrAnnuaColumn.ColumnName)
            End Set
        End Property
        '''<summary>EccDetrAnnua </summary>
        Public ReadOnly Property EccDetrAnnua(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.EccDetrAnnuaColumn), Me.dtIVA_019.EccDetrAnnuaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>R5_c1 </summary>
        Public Property R5_c1() As Long
            Get
                ' R5_c1, R5_c2 and R5_c3 follow the same pair pattern, each over its own column,
                ' so changing one column mapping touches only its two properties.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R5_c1Column), Me.dtIVA_019.R5_c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.R5_c1Column), value, Me.dtIVA_019.R5_c1Column.ColumnName)
            End Set
        End Property
        '''<summary>R5_c1 </summary>
        Public ReadOnly Property R5_c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R5_c1Column), Me.dtIVA_019.R5_c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>R5_c2 </summary>
        Public Property R5_c2() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R5_c2Column), Me.dtIVA_019.R5_c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.R5_c2Column), value, Me.dtIVA_019.R5_c2Column.ColumnName)
            End Set
        End Property
        '''<summary>R5_c2 </summary>
        Public ReadOnly Property R5_c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R5_c2Column), Me.dtIVA_019.R5_c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>R5_c3 </summary>
        Public Property R5_c3() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R5_c3Column), Me.dtIVA_019.R5_c3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.R5_c3Column), value, Me.dtIVA_019.R5_c3Column.ColumnName)
            End Set
        End Property
        '''<summary>R5_c3 </summary>
        Public ReadOnly Property R5_c3(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.R5_c3Column), Me.dtIVA_019.R5_c3Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>NoCreIvaContF24 </summary>
        Public Property NoCreIvaContF24() As String
            Get
                ' Text columns are read through GetFieldString, which takes no bolNegative flag,
                ' so they have no indexed overload.
                Return Me.GetFieldString(MyBase.Item(Me.dtIVA_019.NoCreIvaContF24Column), Me.dtIVA_019.NoCreIvaContF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string is written as given, with no length or format check in this setter.
                Me.SetField(MyBase.Item(Me.dtIVA_019.NoCreIvaContF24Column), value, Me.dtIVA_019.NoCreIvaContF24Column.ColumnName)
            End Set
        End Property

        '''<summary>CalcL12 0=senza Cessazione  1=con Cessazione </summary>
        Public Property CalcL12() As Short
            Get
                ' Short columns use GetFieldShort, again without a bolNegative argument.
                Return Me.GetFieldShort(MyBase.Item(Me.dtIVA_019.CalcL12Column), Me.dtIVA_019.CalcL12Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check is a substring test on the value's text. For example, 1 gives "1",
                ' which is found in "0|1", so it is written; 2 gives "2", which is not found, so
                ' the message is shown instead. A Short can't produce "|" in its text, and values
                ' such as 10 or -1 give strings absent from "0|1", so only 0 and 1 pass.
                If Not ("0|1".Contains(value.ToString())) Then
                    ' On a rejected value a modal message box is shown and the setter returns
                    ' normally. No exception reaches the caller and the cell keeps its previous
                    ' value, so code that sets CalcL12 can't tell from the call alone that nothing
                    ' was written.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcL12 della tabella IVA_019", value.ToString()))
                Else
                    ' Only values that passed the list check reach SetField.
                    Me.SetField(MyBase.Item(Me.dtIVA_019.CalcL12Column), value, Me.dtIVA_019.CalcL12Column.ColumnName)
                End If
            End Set
        End Property

        '''<summary>L12c1 </summary>
        Public Property L12c1() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L12c1Column), Me.dtIVA_019.L12c1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.L12c1Column), value, Me.dtIVA_019.L12c1Column.ColumnName)
            End Set
        End Property
        '''<summary>L12c1 </summary>
        Public ReadOnly Property L12c1(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L12c1Column), Me.dtIVA_019.L12c1Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>L12c2 </summary>
        Public Property L12c2() As Long
            Get
                ' L12c1 and L12c2 are independent columns; setting CalcL12 does not change them
                ' anywhere in this class.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L12c2Column), Me.dtIVA_019.L12c2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.L12c2Column), value, Me.dtIVA_019.L12c2Column.ColumnName)
            End Set
        End Property
        '''<summary>L12c2 </summary>
        Public ReadOnly Property L12c2(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L12c2Column), Me.dtIVA_019.L12c2Column.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>L8_DaSocIvaGruppo </summary>
        Public Property L8_DaSocIvaGruppo() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L8_DaSocIvaGruppoColumn), Me.dtIVA_019.L8_DaSocIvaGruppoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.L8_DaSocIvaGruppoColumn), value, Me.dtIVA_019.L8_DaSocIvaGruppoColumn.ColumnName)
            End Set
        End Property
        '''<summary>L8_DaSocIvaGruppo </summary>
        Public ReadOnly Property L8_DaSocIvaGruppo(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L8_DaSocIvaGruppoColumn), Me.dtIVA_019.L8_DaSocIvaGruppoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>L30IvaPerCartPag </summary>
        Public Property L30IvaPerCartPag() As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L30IvaPerCartPagColumn), Me.dtIVA_019.L30IvaPerCartPagColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.L30IvaPerCartPagColumn), value, Me.dtIVA_019.L30IvaPerCartPagColumn.ColumnName)
            End Set
        End Property
        '''<summary>L30IvaPerCartPag </summary>
        Public ReadOnly Property L30IvaPerCartPag(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.L30IvaPerCartPagColumn), Me.dtIVA_019.L30IvaPerCartPagColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>VariazioneVers 0=no  1=altre variazioni di imposta da versare     2=eccedenze chieste a rimborso    3=altre variazioni di imposta erariali  4=interessi su altre variazio	5=somme aggiuntive su rimborsi    6=interessi su somme aggiuntive  </summary>
        Public Property VariazioneVers() As Short
            Get
                ' The list check applies only to writes, so a value stored in the cell by other
                ' means is returned as it is.
                Return Me.GetFieldShort(MyBase.Item(Me.dtIVA_019.VariazioneVersColumn), Me.dtIVA_019.VariazioneVersColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Same substring test with the list 0 to 6: 5 gives "5" and is written, while 7
                ' gives "7" and is rejected. Adding a code means extending both this string and
                ' the numbering in the summary above.
                If Not ("0|1|2|3|4|5|6".Contains(value.ToString())) Then
                    ' The message names the column and the table, so the user can tell which field
                    ' refused the value; the row is left unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna VariazioneVers della tabella IVA_019", value.ToString()))
                Else
                    Me.SetField(MyBase.Item(Me.dtIVA_019.VariazioneVersColumn), value, Me.dtIVA_019.VariazioneVersColumn.ColumnName)
                End If
            End Set
        End Property

        '''<summary>DatCessazione </summary>
        Public Property DatCessazione() As String
            Get
                ' DatCessazione is exposed as a String, so no date conversion happens in this
                ' getter or its setter.
                Return Me.GetFieldString(MyBase.Item(Me.dtIVA_019.DatCessazioneColumn), Me.dtIVA_019.DatCessazioneColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(Me.dtIVA_019.DatCessazioneColumn), value, Me.dtIVA_019.DatCessazioneColumn.ColumnName)
            End Set
        End Property

        '''<summary>ContrPeriodiDiv </summary>
        Public Property ContrPeriodiDiv() As String
            Get
                Return Me.GetFieldString(MyBase.Item(Me.dtIVA_019.ContrPeriodiDivColumn), Me.dtIVA_019.ContrPeriodiDivColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(Me.dtIVA_019.ContrPeriodiDivColumn), value, Me.dtIVA_019.ContrPeriodiDivColumn.ColumnName)
            End Set
        End Property

        '''<summary>IvaGruppo </summary>
        Public Property IvaGruppo() As String
            Get
                ' IvaGruppo is a free string; this class keeps no link between it and
                ' L8_DaSocIvaGruppo.
                Return Me.GetFieldString(MyBase.Item(Me.dtIVA_019.IvaGruppoColumn), Me.dtIVA_019.IvaGruppoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(MyBase.Item(Me.dtIVA_019.IvaGruppoColumn), value, Me.dtIVA_019.IvaGruppoColumn.ColumnName)
            End Set
        End Property

        '''<summary>CreditoDicembre </summary>
        Public Property CreditoDicembre() As Decimal
            Get
                ' Decimal columns use GetFieldDec with the same flag convention as the Long ones:
                ' False from the plain getter, and the caller's choice from the overload.
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.CreditoDicembreColumn), Me.dtIVA_019.CreditoDicembreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(Me.dtIVA_019.CreditoDicembreColumn), value, Me.dtIVA_019.CreditoDicembreColumn.ColumnName)
            End Set
        End Property

        '''<summary>CreditoDicembre </summary>
        Public ReadOnly Property CreditoDicembre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.CreditoDicembreColumn), Me.dtIVA_019.CreditoDicembreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>DebitoOttobre </summary>
        Public Property DebitoOttobre() As Decimal
            Get
                ' DebitoOttobre, DebitoNovembre and DebitoDicembre each map to their own column;
                ' none of these accessors derives one value from another.
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.DebitoOttobreColumn), Me.dtIVA_019.DebitoOttobreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(Me.dtIVA_019.DebitoOttobreColumn), value, Me.dtIVA_019.DebitoOttobreColumn.ColumnName)
            End Set
        End Property

        '''<summary>DebitoOttobre </summary>
        Public ReadOnly Property DebitoOttobre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.DebitoOttobreColumn), Me.dtIVA_019.DebitoOttobreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>DebitoNovembre </summary>
        Public Property DebitoNovembre() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.DebitoNovembreColumn), Me.dtIVA_019.DebitoNovembreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(Me.dtIVA_019.DebitoNovembreColumn), value, Me.dtIVA_019.DebitoNovembreColumn.ColumnName)
            End Set
        End Property

        '''<summary>DebitoNovembre </summary>
        Public ReadOnly Property DebitoNovembre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.DebitoNovembreColumn), Me.dtIVA_019.DebitoNovembreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>DebitoDicembre </summary>
        Public Property DebitoDicembre() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.DebitoDicembreColumn), Me.dtIVA_019.DebitoDicembreColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(Me.dtIVA_019.DebitoDicembreColumn), value, Me.dtIVA_019.DebitoDicembreColumn.ColumnName)
            End Set
        End Property

        '''<summary>DebitoDicembre </summary>
        Public ReadOnly Property DebitoDicembre(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.DebitoDicembreColumn), Me.dtIVA_019.DebitoDicembreColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>TotaleMensili </summary>
        Public Property TotaleMensili() As Decimal
            Get
                ' TotaleMensili is read from its own column, not summed from the monthly columns
                ' here; keeping it consistent with them is up to whoever sets it.
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.TotaleMensiliColumn), Me.dtIVA_019.TotaleMensiliColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(Me.dtIVA_019.TotaleMensiliColumn), value, Me.dtIVA_019.TotaleMensiliColumn.ColumnName)
            End Set
        End Property

        '''<summary>TotaleMensili </summary>
        Public ReadOnly Property TotaleMensili(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.TotaleMensiliColumn), Me.dtIVA_019.TotaleMensiliColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>IvaDebito </summary>
        Public Property IvaDebito() As Long
            Get
                ' IvaDebito is a Long read through GetFieldlong, unlike the Decimal columns around
                ' it, so callers combining it with those values mix Long and Decimal arithmetic.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.IvaDebitoColumn), Me.dtIVA_019.IvaDebitoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.IvaDebitoColumn), value, Me.dtIVA_019.IvaDebitoColumn.ColumnName)
            End Set
        End Property
        '''<summary>IvaDebito </summary>
        Public ReadOnly Property IvaDebito(ByVal bolNegative As Boolean) As Long
            Get
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.IvaDebitoColumn), Me.dtIVA_019.IvaDebitoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>AccontoIvaDovuto </summary>
        Public Property AccontoIvaDovuto() As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.AccontoIvaDovutoColumn), Me.dtIVA_019.AccontoIvaDovutoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(MyBase.Item(Me.dtIVA_019.AccontoIvaDovutoColumn), value, Me.dtIVA_019.AccontoIvaDovutoColumn.ColumnName)
            End Set
        End Property

        '''<summary>AccontoIvaDovuto </summary>
        Public ReadOnly Property AccontoIvaDovuto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(MyBase.Item(Me.dtIVA_019.AccontoIvaDovutoColumn), Me.dtIVA_019.AccontoIvaDovutoColumn.ColumnName, bolNegative)
            End Get
        End Property

        '''<summary>LiqPeriodiche </summary>
        Public Property LiqPeriodiche() As Long
            Get
                ' LiqPeriodiche follows the same Long pair pattern, and its setter writes the
                ' value as given.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.LiqPeriodicheColumn), Me.dtIVA_019.LiqPeriodicheColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Me.SetField(MyBase.Item(Me.dtIVA_019.LiqPeriodicheColumn), value, Me.dtIVA_019.LiqPeriodicheColumn.ColumnName)
            End Set
        End Property
        '''<summary>LiqPeriodiche </summary>
        Public ReadOnly Property LiqPeriodiche(ByVal bolNegative As Boolean) As Long
            Get
                ' Like every accessor here, this reads the cell afresh on each call, so it
                ' reflects any write made just before through the plain setter.
                Return Me.GetFieldlong(MyBase.Item(Me.dtIVA_019.LiqPeriodicheColumn), Me.dtIVA_019.LiqPeriodicheColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
