Partial Public Class dsIVA_056
    Inherits Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _IVA_056Row

        Inherits Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Fields without an allowed list, like this one, pass the value straight to SetField with
        ''' the column name. This class does no list or length check on them.
        ''' </summary>
        Public Property CodFis() As String
            Get
                ' The getter hands the base-class reader two things: the object the row's default
                ' indexer holds for the column, and the column name. The String returned comes
                ' from GetFieldString; this property adds no trimming or conversion of its own.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.CodFisColumn), Me.dtIVA_056.CodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' SetField receives the column's current contents, the new value and the column
                ' name, so whatever is done with the old and new values is decided in the base
                ' class, not here.
                MyBase.SetField(Of String)(Me(dtIVA_056.CodFisColumn), value, Me.dtIVA_056.CodFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Short code limited to 0, 3 or 4 when set through this property.
        ''' </summary>
        Public Property CodCar() As Short
            Get
                ' The allowed-list check runs only in the setter, so a value that reaches the
                ' column another way is returned here unchecked.
                Return MyBase.GetFieldShort(Me(Me.dtIVA_056.CodCarColumn), Me.dtIVA_056.CodCarColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The list check is a text match on the number's decimal form. The "|" separators
                ' keep multi-digit values out: 30 gives "30" and 34 gives "34", and neither
                ' appears in "0|3|4", so only 0, 3 and 4 pass.
                If Not ("0|3|4").Contains(value.ToString) Then
                    ' A rejected value shows a modal message box and is not stored. No exception
                    ' is raised, so the caller sees no error and the column keeps its previous
                    ' value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CodCar della tabella IVA_056", value.ToString))
                Else
                    ' Reached only for 0, 3 and 4. A negative such as -3 becomes "-3", which does
                    ' not occur in "0|3|4", so it is refused before this point. A number's text
                    ' holds only digits and a minus sign, and the only digit runs in the list are
                    ' the three single digits.
                    MyBase.SetField(Of Short)(Me(dtIVA_056.CodCarColumn), value, Me.dtIVA_056.CodCarColumn.ColumnName)
                End If

            End Set
        End Property


        ''' <summary>
        ''' The dates and times in this row (DatNomina, DatNas, DatVarCar, OraVarCar, DatVarAna,
        ''' OraVarAna, DatSentenza) are plain strings, and no format is checked on the way in or
        ''' out.
        ''' </summary>
        Public Property DatNomina() As String
            Get
                ' The getter returns what GetFieldString makes of the column's contents, so code
                ' that parses DatNomina as a date has to cope with any string the setter was
                ' given.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.DatNominaColumn), Me.dtIVA_056.DatNominaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Any string is accepted, even one that is not a date at all; this path has no
                ' allowed list and no message box.
                MyBase.SetField(Of String)(Me(dtIVA_056.DatNominaColumn), value, Me.dtIVA_056.DatNominaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Cognome and the String properties after it, up to DatSentenza, follow the CodFis
        ''' pattern, except Sesso; in the whole class only CodCar, Sesso and Calcolo filter what
        ''' their setters store.
        ''' </summary>
        Public Property Cognome() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.CognomeColumn), Me.dtIVA_056.CognomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Cognome and Nome are written by separate setters, and nothing here builds,
                ' splits or cross-checks one value against the other.
                MyBase.SetField(Of String)(Me(dtIVA_056.CognomeColumn), value, Me.dtIVA_056.CognomeColumn.ColumnName)
            End Set
        End Property


        Public Property Nome() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.NomeColumn), Me.dtIVA_056.NomeColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.NomeColumn), value, Me.dtIVA_056.NomeColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Sesso is the only String property in this class whose setter checks an allowed list; the
        ''' other String properties store any text.
        ''' </summary>
        Public Property Sesso() As String
            Get
                ' Nothing is checked on the way out: text stored by a path other than this setter,
                ' such as a lower-case letter, is returned without filtering here.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.SessoColumn), Me.dtIVA_056.SessoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The allowed codes are a single space, M and F, matched against the entries of " |M|F";
                ' Nothing and "" leave the field blank.
                If value <> "" AndAlso Array.IndexOf((" |M|F").Split("|"c), value) < 0 Then
                    ' Rejection works as for CodCar: a message box is shown, nothing is stored and
                    ' no exception is raised.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Sesso della tabella IVA_056", value.ToString))
                Else
                    ' Reached for Nothing, "" and exactly " ", "M" or "F". Array.IndexOf compares
                    ' whole entries and is case-sensitive, so "m", "MF" or "M " are refused. The
                    ' Short codes use a substring test instead, which works only because a
                    ' number's text never contains "|".
                    MyBase.SetField(Of String)(Me(dtIVA_056.SessoColumn), value, Me.dtIVA_056.SessoColumn.ColumnName)
                End If

            End Set
        End Property


        Public Property DatNas() As String
            Get
                ' DatNas is free text like DatNomina, so any age or date comparison built on it
                ' must parse and validate the string itself.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.DatNasColumn), Me.dtIVA_056.DatNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.DatNasColumn), value, Me.dtIVA_056.DatNasColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodComNas, ComNas and ProNas are three independent columns. Each setter writes only its
        ''' own column, so nothing in this class keeps the three values consistent with each other.
        ''' </summary>
        Public Property CodComNas() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.CodComNasColumn), Me.dtIVA_056.CodComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.CodComNasColumn), value, Me.dtIVA_056.CodComNasColumn.ColumnName)
            End Set
        End Property


        Public Property ComNas() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.ComNasColumn), Me.dtIVA_056.ComNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.ComNasColumn), value, Me.dtIVA_056.ComNasColumn.ColumnName)
            End Set
        End Property


        Public Property ProNas() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.ProNasColumn), Me.dtIVA_056.ProNasColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.ProNasColumn), value, Me.dtIVA_056.ProNasColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodAna is a String like the rest, so a numeric-looking code keeps whatever text form the
        ''' caller passed; no conversion or padding is done here.
        ''' </summary>
        Public Property CodAna() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.CodAnaColumn), Me.dtIVA_056.CodAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.CodAnaColumn), value, Me.dtIVA_056.CodAnaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' The change date and time of this group are kept in two separate string columns, so
        ''' setting one leaves the other as it was. DatVarAna and OraVarAna work the same way.
        ''' </summary>
        Public Property DatVarCar() As String
            Get
                ' This is read independently of OraVarCar; if the two are needed as one moment,
                ' the caller has to combine them.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.DatVarCarColumn), Me.dtIVA_056.DatVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Assigning DatVarCar does not touch OraVarCar, and no other setter in this class
                ' fills either one in when another field changes.
                MyBase.SetField(Of String)(Me(dtIVA_056.DatVarCarColumn), value, Me.dtIVA_056.DatVarCarColumn.ColumnName)
            End Set
        End Property


        Public Property OraVarCar() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.OraVarCarColumn), Me.dtIVA_056.OraVarCarColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' A caller recording a change has to write DatVarCar and OraVarCar itself; this
                ' class has no single call that sets both.
                MyBase.SetField(Of String)(Me(dtIVA_056.OraVarCarColumn), value, Me.dtIVA_056.OraVarCarColumn.ColumnName)
            End Set
        End Property


        Public Property DatVarAna() As String
            Get
                ' DatVarAna is not updated by the other setters either; for example, writing
                ' Cognome leaves it as it was.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.DatVarAnaColumn), Me.dtIVA_056.DatVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.DatVarAnaColumn), value, Me.dtIVA_056.DatVarAnaColumn.ColumnName)
            End Set
        End Property


        Public Property OraVarAna() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.OraVarAnaColumn), Me.dtIVA_056.OraVarAnaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' The split is the same as for DatVarCar and OraVarCar: the time goes to its own
                ' column, and the date is neither checked nor changed.
                MyBase.SetField(Of String)(Me(dtIVA_056.OraVarAnaColumn), value, Me.dtIVA_056.OraVarAnaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CodComFis through IndFis mirror the CodComNas group above: they are separate String
        ''' columns, with no link or lookup between them.
        ''' </summary>
        Public Property CodComFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.CodComFisColumn), Me.dtIVA_056.CodComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.CodComFisColumn), value, Me.dtIVA_056.CodComFisColumn.ColumnName)
            End Set
        End Property


        Public Property ComFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.ComFisColumn), Me.dtIVA_056.ComFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.ComFisColumn), value, Me.dtIVA_056.ComFisColumn.ColumnName)
            End Set
        End Property


        Public Property ProFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.ProFisColumn), Me.dtIVA_056.ProFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.ProFisColumn), value, Me.dtIVA_056.ProFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' CapFis is typed as String, so the setter accepts any text, whether or not it is made of
        ''' digits, and no length is enforced here.
        ''' </summary>
        Public Property CapFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.CapFisColumn), Me.dtIVA_056.CapFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.CapFisColumn), value, Me.dtIVA_056.CapFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' IndFis is one free-text column; nothing here splits it into parts or checks it against
        ''' CapFis or ComFis.
        ''' </summary>
        Public Property IndFis() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.IndFisColumn), Me.dtIVA_056.IndFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.IndFisColumn), value, Me.dtIVA_056.IndFisColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' No format check is made on EMail; the setter below stores any string it is given.
        ''' </summary>
        Public Property EMail() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.EMailColumn), Me.dtIVA_056.EMailColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.EMailColumn), value, Me.dtIVA_056.EMailColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Telefono is free text; separators or spaces are not stripped or normalised in this
        ''' class.
        ''' </summary>
        Public Property Telefono() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.TelefonoColumn), Me.dtIVA_056.TelefonoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.TelefonoColumn), value, Me.dtIVA_056.TelefonoColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Tribunale and NumTribunale are separate columns, and nothing checks that one is set when
        ''' the other is.
        ''' </summary>
        Public Property Tribunale() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.TribunaleColumn), Me.dtIVA_056.TribunaleColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.TribunaleColumn), value, Me.dtIVA_056.TribunaleColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' NumTribunale is held as a String, not a number, so values with letters or separators are
        ''' accepted and no numeric parse happens here.
        ''' </summary>
        Public Property NumTribunale() As String
            Get
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.NumTribunaleColumn), Me.dtIVA_056.NumTribunaleColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.NumTribunaleColumn), value, Me.dtIVA_056.NumTribunaleColumn.ColumnName)
            End Set
        End Property


        Public Property DatSentenza() As String
            Get
                ' The value comes back as stored text; nothing here compares it with DatNomina or
                ' any other date column.
                Return MyBase.GetFieldString(Me(Me.dtIVA_056.DatSentenzaColumn), Me.dtIVA_056.DatSentenzaColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(Of String)(Me(dtIVA_056.DatSentenzaColumn), value, Me.dtIVA_056.DatSentenzaColumn.ColumnName)
            End Set
        End Property


        ''' <summary>
        ''' Calcolo accepts only 0 and 1 through its setter while the column type is Short, so only
        ''' two of the Short range's values can be set this way.
        ''' </summary>
        Public Property Calcolo() As Short
            Get
                ' As with CodCar, the getter does not check the list, so a value outside 0 and 1
                ' that reached the column another way is returned without filtering.
                Return MyBase.GetFieldShort(Me(Me.dtIVA_056.CalcoloColumn), Me.dtIVA_056.CalcoloColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only 0 and 1 pass. For example, 10 gives "10", which does not occur in "0|1".
                ' Rejected values are handled as in CodCar.
                If Not ("0|1").Contains(value.ToString) Then
                    ' A negative such as -1 turns into "-1", which is not in "0|1", so it ends up
                    ' here and is not stored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Calcolo della tabella IVA_056", value.ToString))
                Else
                    ' Only 0 and 1 get this far, because the only digit runs in "0|1" are those
                    ' two single digits.
                    MyBase.SetField(Of Short)(Me(dtIVA_056.CalcoloColumn), value, Me.dtIVA_056.CalcoloColumn.ColumnName)
                End If

            End Set
        End Property


        ''' <summary>
        ''' Two properties are named AF1. Visual Basic binds any use without an argument to this
        ''' one, and it is the only one an assignment such as row.AF1 = 5 can bind to.
        ''' </summary>
        Public Property AF1() As Long
            Get
                ' The parameterless form always passes False, so AF1 and AF1(False) read the same
                ' value; only AF1(True) can differ.
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF1Column), Me.dtIVA_056.AF1Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' The value is stored as given; no range or sign check is done here.
                MyBase.SetField(Of Long)(Me(dtIVA_056.AF1Column), value, Me.dtIVA_056.AF1Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Read-only overload that hands the Boolean straight to GetFieldlong. Writing goes through
        ''' the parameterless AF1 only.
        ''' </summary>
        Public ReadOnly Property AF1(ByVal bolNegative As Boolean) As Long
            Get
                ' The column and column name passed are the same as in the parameterless getter,
                ' so the two reads differ only in the flag. What the flag changes in the result is
                ' decided inside GetFieldlong.
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF1Column), Me.dtIVA_056.AF1Column.ColumnName, bolNegative)
            End Get
        End Property


        ''' <summary>
        ''' AF2 to AF6 repeat the AF1 pattern: a parameterless get and set that reads with False,
        ''' plus a read-only overload taking the flag.
        ''' </summary>
        Public Property AF2() As Long
            Get
                ' Pair this with AF2(True) when both readings of the same column are needed; the
                ' column stays the same and only the flag changes.
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF2Column), Me.dtIVA_056.AF2Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Any Long is written, including zero and negative values; there is no check,
                ' message box or allowed list as there is on CodCar.
                MyBase.SetField(Of Long)(Me(dtIVA_056.AF2Column), value, Me.dtIVA_056.AF2Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This property has no setter, so an assignment to AF2(True) does not compile; writes go
        ''' through the parameterless AF2.
        ''' </summary>
        Public ReadOnly Property AF2(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF2Column), Me.dtIVA_056.AF2Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AF3() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF3Column), Me.dtIVA_056.AF3Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(dtIVA_056.AF3Column), value, Me.dtIVA_056.AF3Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The Boolean is passed on unchanged; this property does no arithmetic of its own on the
        ''' AF3 value.
        ''' </summary>
        Public ReadOnly Property AF3(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF3Column), Me.dtIVA_056.AF3Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AF4() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF4Column), Me.dtIVA_056.AF4Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(dtIVA_056.AF4Column), value, Me.dtIVA_056.AF4Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF4(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF4Column), Me.dtIVA_056.AF4Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AF5() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF5Column), Me.dtIVA_056.AF5Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                ' Writing AF5 leaves AF1 to AF4 and AF6 untouched; this class keeps no total of
                ' the AF columns and does not check them against each other.
                MyBase.SetField(Of Long)(Me(dtIVA_056.AF5Column), value, Me.dtIVA_056.AF5Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property AF5(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF5Column), Me.dtIVA_056.AF5Column.ColumnName, bolNegative)
            End Get
        End Property


        Public Property AF6() As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF6Column), Me.dtIVA_056.AF6Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                MyBase.SetField(Of Long)(Me(dtIVA_056.AF6Column), value, Me.dtIVA_056.AF6Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This is the last of the flag overloads; like the others, it reads through GetFieldlong
        ''' with the caller's Boolean and the AF6 column name.
        ''' </summary>
        Public ReadOnly Property AF6(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dtIVA_056.AF6Column), Me.dtIVA_056.AF6Column.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
