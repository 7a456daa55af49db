' Exposes the columns of one IVA_019 row as typed properties, so callers read and write Long
' amounts, Short codes and strings without handling the column objects themselves. Every accessor
' finds its column through dtIVA_019 and passes both the current cell value and the column name to
' GetFieldlong, GetFieldShort, GetFieldString or SetField, which do the conversion and the write.
' Every Long column except X1Iva comes as a pair: a read/write property that reads with
' bolNegative set to False, and a read-only overload where the caller chooses bolNegative. Four
' Short setters check the value against a fixed list of codes before writing and refuse anything
' else.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_019
    Inherits DataSetBase

    Partial Public Class _IVA_019Row
        Inherits DataRowBase

        '122  X1, importi in compensazione, Long
        ReadOnly Property X1Iva(ByVal bolNegative As Boolean) As Long
            Get
                ' X1Iva has only this read-only form with a flag, and no setter exists for it in
                ' this class, so this class can only read it.
                Return GetFieldlong(Me(Me.dtIVA_019.X1IvaColumn), Me.dtIVA_019.X1IvaColumn.ColumnName, bolNegative)
            End Get
        End Property

        '162  X2, da riportare, Long
        Property X2DiCui() As Long
            Get
                ' The parameterless getter always passes False, so X2DiCui and X2DiCui(False)
                ' return the same value. A caller who needs GetFieldlong's behaviour with True
                ' must use the overload below.
                Return GetFieldlong(Me(Me.dtIVA_019.X2DiCuiColumn), Me.dtIVA_019.X2DiCuiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                ' The column name is read from the column object rather than written as a literal,
                ' so renaming the column in the table definition carries through to every getter
                ' and setter in this class without edits here.
                SetField(Me(Me.dtIVA_019.X2DiCuiColumn), value, Me.dtIVA_019.X2DiCuiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' VB allows a property that takes an argument to share its name with the parameterless
        ''' one. The compiler chooses by whether an argument is given, so X2DiCui reads through the
        ''' getter above, while X2DiCui(True) reads through this one.
        ''' </summary>
        ReadOnly Property X2DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X2DiCuiColumn), Me.dtIVA_019.X2DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '202  X2, credito di imposta altri soggetti, Long
        Property X2() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X2Column), Me.dtIVA_019.X2Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X2Column), value, Me.dtIVA_019.X2Column.ColumnName)
            End Set
        End Property
        ReadOnly Property X2(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X2Column), Me.dtIVA_019.X2Column.ColumnName, bolNegative)
            End Get
        End Property
        '262  X3 codice
        Property CalcX3() As Short
            Get
                ' GetFieldShort takes no bolNegative flag, unlike GetFieldlong, so each Short
                ' column has a single accessor and no read-only overload.
                Return GetFieldShort(Me(Me.dtIVA_019.CalcX3Column), Me.dtIVA_019.CalcX3Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' The check is a substring search in a pipe-separated string. Short.ToString never
                ' produces a pipe, and every entry here is one digit, so the search works as a
                ' membership test. For example, 1 gives "1", which is found and written; 3 gives
                ' "3", which is absent and refused; -1 gives "-1", which is absent and refused.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value raises no exception. A modal message box is shown and the
                    ' property exits, so the column keeps its previous value and the caller
                    ' cannot tell the write was refused.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcX3 della tabella IVA_019", Value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dtIVA_019.CalcX3Column), Value, Me.dtIVA_019.CalcX3Column.ColumnName)
            End Set
        End Property
        '263  X3 eccedenza a debito, Long
        Property X3ImpVers() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X3ImpVersColumn), Me.dtIVA_019.X3ImpVersColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X3ImpVersColumn), value, Me.dtIVA_019.X3ImpVersColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property X3ImpVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X3ImpVersColumn), Me.dtIVA_019.X3ImpVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        Property X3EccVers() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X3EccVersColumn), Me.dtIVA_019.X3EccVersColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X3EccVersColumn), value, Me.dtIVA_019.X3EccVersColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property X3EccVers(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X3EccVersColumn), Me.dtIVA_019.X3EccVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        '324  X4 imposta Long
        Property X4() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4Column), Me.dtIVA_019.X4Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X4Column), value, Me.dtIVA_019.X4Column.ColumnName)
            End Set
        End Property
        ReadOnly Property X4(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4Column), Me.dtIVA_019.X4Column.ColumnName, bolNegative)
            End Get
        End Property

        '364  X4 credito soggetto non tenuto ai versam. (comp. DiCuI), Long
        Property X4DiCui() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4DiCuiColumn), Me.dtIVA_019.X4DiCuiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X4DiCuiColumn), value, Me.dtIVA_019.X4DiCuiColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property X4DiCui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4DiCuiColumn), Me.dtIVA_019.X4DiCuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '404  X4 causale
        Property X4Causale() As Short
            Get
                ' Valid codes for X4Causale are listed in the setter below. 7 and 12 are absent
                ' from that list, so the getter can return them only if they reached the column
                ' some other way than this setter.
                Return GetFieldShort(Me(Me.dtIVA_019.X4CausaleColumn), Me.dtIVA_019.X4CausaleColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' Uses the same substring test over a longer list, and two-digit codes are matched
                ' as whole entries. 13 gives "13", which is present and accepted. 12 gives "12",
                ' which appears nowhere because the pipe separates 11 from 13, so it is refused. 7
                ' is refused as well. A refused value behaves as it does in CalcX3: a message box
                ' appears, nothing is written and no exception is raised.
                If Not "0|1|2|3|4|5|6|8|9|10|11|13".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X4Causale della tabella IVA_019", Value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dtIVA_019.X4CausaleColumn), Value, Me.dtIVA_019.X4CausaleColumn.ColumnName)
            End Set
        End Property
        '422  X4 contrib.CPP amm.pubbl., Short
        Property X4ContrAmm() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_019.X4ContrAmmColumn), Me.dtIVA_019.X4ContrAmmColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' X4ContrAmm accepts 0 through 8 inclusive. 9 gives "9", which is absent, so it is
                ' refused. Every entry is a single digit, so any value of two or more digits also
                ' fails the search.
                If Not "0|1|2|3|4|5|6|7|8".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X4ContrAmm della tabella IVA_019", Value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dtIVA_019.X4ContrAmmColumn), Value, Me.dtIVA_019.X4ContrAmmColumn.ColumnName)
            End Set
        End Property
        '423  X4 imposta op.comp.DiCuI, Long
        Property X4ImpostaOpDicui() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpostaOpDicuiColumn), Me.dtIVA_019.X4ImpostaOpDicuiColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X4ImpostaOpDicuiColumn), value, Me.dtIVA_019.X4ImpostaOpDicuiColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property X4ImpostaOpDicui(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpostaOpDicuiColumn), Me.dtIVA_019.X4ImpostaOpDicuiColumn.ColumnName, bolNegative)
            End Get
        End Property
        '441  X4 importo art.17ter da contabilita', Long
        Property X4ImpArt17ter_daCont() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpArt17ter_daContColumn), Me.dtIVA_019.X4ImpArt17ter_daContColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X4ImpArt17ter_daContColumn), value, Me.dtIVA_019.X4ImpArt17ter_daContColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property X4ImpArt17ter_daCont(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X4ImpArt17ter_daContColumn), Me.dtIVA_019.X4ImpArt17ter_daContColumn.ColumnName, bolNegative)
            End Get
        End Property
        '459  X4 esonero gare comuni.
        Property X4EsoneroGara() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_019.X4EsoneroGaraColumn), Me.dtIVA_019.X4EsoneroGaraColumn.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' X4EsoneroGara accepts only 0 through 4. For example, 5 gives "5", which is not
                ' in the string, so the message box appears and the stored value is unchanged.
                If Not "0|1|2|3|4".Contains(Value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna X4EsoneroGara della tabella IVA_019", Value.ToString))
                    Exit Property
                End If
                SetField(Me(Me.dtIVA_019.X4EsoneroGaraColumn), Value, Me.dtIVA_019.X4EsoneroGaraColumn.ColumnName)
            End Set
        End Property
        '460  X4 art.35  integrativa, string(2)
        Property X4AttSoc() As String
            Get
                ' String columns go through GetFieldString, which takes no flag, so each has
                ' exactly one read/write property.
                Return GetFieldString(Me(Me.dtIVA_019.X4AttSocColumn), Me.dtIVA_019.X4AttSocColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                ' The value is passed straight to SetField with no length or content check in this
                ' class. The string(2) noted above is therefore not enforced by this setter,
                ' unlike the code lists on the Short setters.
                SetField(Me(Me.dtIVA_019.X4AttSocColumn), value, Me.dtIVA_019.X4AttSocColumn.ColumnName)
            End Set
        End Property
        ''462  X4 decreto interpello, string(30)
        Property X4Interpello() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4InterpelloColumn), Me.dtIVA_019.X4InterpelloColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4InterpelloColumn), value, Me.dtIVA_019.X4InterpelloColumn.ColumnName)
            End Set
        End Property
        ''492  X4 firma richiedenete, string(1)
        Property X4Firma() As String
            Get
                ' Like the other string setters, X4Firma accepts any string here. Any limit on its
                ' length or allowed characters would have to be applied by the caller or by
                ' SetField.
                Return GetFieldString(Me(Me.dtIVA_019.X4FirmaColumn), Me.dtIVA_019.X4FirmaColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4FirmaColumn), value, Me.dtIVA_019.X4FirmaColumn.ColumnName)
            End Set
        End Property
        ''502   X4a
        Property X4a() As String
            Get
                ' X4a, X4b and X4c follow the plain string pattern: one property each, read
                ' through GetFieldString and written through SetField, with no validation.
                Return GetFieldString(Me(Me.dtIVA_019.X4aColumn), Me.dtIVA_019.X4aColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4aColumn), value, Me.dtIVA_019.X4aColumn.ColumnName)
            End Set
        End Property
        ''512   X4b
        Property X4b() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4bColumn), Me.dtIVA_019.X4bColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4bColumn), value, Me.dtIVA_019.X4bColumn.ColumnName)
            End Set
        End Property
        ''537  X4c
        Property X4c() As String
            Get
                Return GetFieldString(Me(Me.dtIVA_019.X4cColumn), Me.dtIVA_019.X4cColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X4cColumn), value, Me.dtIVA_019.X4cColumn.ColumnName)
            End Set
        End Property
        '538  X5  eccedenza a credito anno precedente compensato, Long
        Property X5() As Long
            Get
                ' X5 follows the same Long pair pattern as X2. The setter accepts any Long,
                ' including negative values, with no range check in this class.
                Return GetFieldlong(Me(Me.dtIVA_019.X5Column), Me.dtIVA_019.X5Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X5Column), value, Me.dtIVA_019.X5Column.ColumnName)
            End Set
        End Property
        ReadOnly Property X5(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X5Column), Me.dtIVA_019.X5Column.ColumnName, bolNegative)
            End Get
        End Property
        ''554  X6 eccedenze esercizi precedenti da compensare F24, Long
        Property CreF24() As Long
            Get
                ' CreF24 keeps the Long pair pattern even though its name does not follow the X
                ' numbering. Callers find it by this name, so renaming the property means updating
                ' them.
                Return GetFieldlong(Me(Me.dtIVA_019.CreF24Column), Me.dtIVA_019.CreF24Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.CreF24Column), value, Me.dtIVA_019.CreF24Column.ColumnName)
            End Set
        End Property
        ReadOnly Property CreF24(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.CreF24Column), Me.dtIVA_019.CreF24Column.ColumnName, bolNegative)
            End Get
        End Property

        ''574  X6 eccedenze esercizi precedenti da compensare senza F24, string(15)
        Property NoCreIva() As String
            Get
                ' NoCreIva is stored as a String, not a Long. Reads skip GetFieldlong, there is no
                ' bolNegative overload, and a caller that needs the amount as a number must
                ' convert it.
                Return GetFieldString(Me(Me.dtIVA_019.NoCreIvaColumn), Me.dtIVA_019.NoCreIvaColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.NoCreIvaColumn), value, Me.dtIVA_019.NoCreIvaColumn.ColumnName)
            End Set
        End Property
        '589  X6 flag credito ridotto riservati ai soggetti non Iva
        Property FlagCreVY() As Short
            Get
                Return GetFieldShort(Me(Me.dtIVA_019.FlagCreVYColumn), Me.dtIVA_019.FlagCreVYColumn.ColumnName)
            End Get

            Set(ByVal value As Short)
                ' Unlike CalcX3 and the X4 code columns, FlagCreVY writes any Short without a
                ' code-list check, so any value in the Short range reaches the column.
                SetField(Me(Me.dtIVA_019.FlagCreVYColumn), value, Me.dtIVA_019.FlagCreVYColumn.ColumnName)
            End Set
        End Property
        '590  credito di imposta riservato ai soggetti non italiani, Long
        Property CreVY() As Long
            Get
                ' CreVY is a Long pair. This getter passes False, as in every parameterless Long
                ' getter in this class.
                Return GetFieldlong(Me(Me.dtIVA_019.CreVYColumn), Me.dtIVA_019.CreVYColumn.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.CreVYColumn), value, Me.dtIVA_019.CreVYColumn.ColumnName)
            End Set
        End Property
        ReadOnly Property CreVY(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.CreVYColumn), Me.dtIVA_019.CreVYColumn.ColumnName, bolNegative)
            End Get
        End Property
        '599  X6 sezione “soggetti non Iva”
        Property X6CodFis() As String
            Get
                ' X6CodFis is a plain string pass-through. Any format rule for its content is not
                ' checked in this class.
                Return GetFieldString(Me(Me.dtIVA_019.X6CodFisColumn), Me.dtIVA_019.X6CodFisColumn.ColumnName)
            End Get

            Set(ByVal value As String)
                SetField(Me(Me.dtIVA_019.X6CodFisColumn), value, Me.dtIVA_019.X6CodFisColumn.ColumnName)
            End Set
        End Property
        ' 615  rigo VC (imposta), Long
        Property X6() As Long
            Get
                ' X6 reads the same column as X6(False) below. Changing the default flag here
                ' would change every caller that uses the parameterless form.
                Return GetFieldlong(Me(Me.dtIVA_019.X6Column), Me.dtIVA_019.X6Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X6Column), value, Me.dtIVA_019.X6Column.ColumnName)
            End Set
        End Property
        ReadOnly Property X6(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X6Column), Me.dtIVA_019.X6Column.ColumnName, bolNegative)
            End Get
        End Property
        '631  rigo VC (sanzioni), Long
        Property X7() As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X7Column), Me.dtIVA_019.X7Column.ColumnName, False)
            End Get

            Set(ByVal value As Long)
                SetField(Me(Me.dtIVA_019.X7Column), value, Me.dtIVA_019.X7Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each getter reads Me(column) when it is called rather than a cached copy. So X7(True) or
        ''' X7(False), read after a SetField on the same row, reflects the value just written.
        ''' </summary>
        ReadOnly Property X7(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me(Me.dtIVA_019.X7Column), Me.dtIVA_019.X7Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
