Option Explicit On
Imports Bridator.Framework.Base.Serv_DefBase
Partial Public Class dsIVA_019
    Inherits DataSetBase
    '-----------------------------------------------------------------------------
    'Rappresenta il generico record della tabella IVA_019
    Partial Public Class _IVA_019Row
        Inherits DataRowBase


        ''' <summary>
        ''' accede al campo: X8
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property X8() As Long
            Get
                ' The parameterless getter always passes False for bolNegative, so reading X8 is
                ' the same as reading X8(False). Only the overload below lets a caller ask for the
                ' True behaviour.
                Return GetFieldlong(Me((Me.dtIVA_019.X8Column)), dtIVA_019.X8Column.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The current cell, the new value and the column name are all handed to SetField.
                ' This accessor adds no range check of its own, unlike the coded fields Versamento
                ' and ModVersamento.
                Me.SetField(Me((Me.dtIVA_019.X8Column)), Value, dtIVA_019.X8Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overloads the property by its parameter. This read-only form uses the same column
        ''' as the read/write one above and differs only in passing bolNegative through unchanged.
        ''' There is no setter taking bolNegative, so writes always go through the parameterless
        ''' form.
        ''' </summary>
        Public ReadOnly Property X8(ByVal bolNegative As Boolean) As Long
            Get
                ' bolNegative reaches GetFieldlong as given. Its effect is decided there, not in
                ' this row class.
                Return GetFieldlong(Me((dtIVA_019.X8Column)), dtIVA_019.X8Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: IndAffEcoAnnoPrec
        ''' copia indicatore riportato nella dichiarazione dell'anno precedente (presentata nel 2011)
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property IndAffEcoAnnoPrec() As Decimal
            Get
                ' This follows the same pattern as X8, but reads through GetFieldDec as a Decimal,
                ' so fractional values are kept. It is the only Decimal field among these
                ' accessors, and all the others are Long.
                Return GetFieldDec(Me((Me.dtIVA_019.IndAffEcoAnnoPrecColumn)), dtIVA_019.IndAffEcoAnnoPrecColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The Decimal is handed to SetField with no rounding or range check here.
                Me.SetField(Me((Me.dtIVA_019.IndAffEcoAnnoPrecColumn)), Value, dtIVA_019.IndAffEcoAnnoPrecColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This is the read-only companion of IndAffEcoAnnoPrec and passes bolNegative to
        ''' GetFieldDec.
        ''' </summary>
        Public ReadOnly Property IndAffEcoAnnoPrec(ByVal bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me((dtIVA_019.IndAffEcoAnnoPrecColumn)), dtIVA_019.IndAffEcoAnnoPrecColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: Versamento
        ''' definisce il tipo di versamento effettuato 
        ''' </summary>
        ''' <remarks>
        ''' Dominio:
        '''    0 - Attivo
        '''    1 - Passivo
        '''    2 - Nullo
        ''' 
        ''' </remarks>
        Property Versamento() As Short
            Get
                ' The getter does no domain check and returns the column as stored. Unlike the
                ' amount fields, this code field has no overload taking bolNegative.
                Return GetFieldShort(Me((Me.dtIVA_019.VersamentoColumn)), dtIVA_019.VersamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is a substring test on the decimal text of Value against "0|1|2". The codes
                ' are separated by "|", so only the single digits 0, 1 and 2 match. Text such as
                ' "-1", "10" or "12" is not found and is rejected. A new code must be added both
                ' to this string and to the domain listed above.
                If Not "0|1|2".Contains(Value.ToString) Then
                    ' A rejected value only shows a modal message box. No exception is raised and
                    ' the column keeps its previous value, so the caller cannot tell from the
                    ' assignment alone that it was ignored.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Versamento della tabella IVA_019", Value.ToString))
                Else
                    ' This is reached only for 0, 1 or 2, so this setter never writes a code
                    ' outside the domain.
                    Me.SetField(Me((Me.dtIVA_019.VersamentoColumn)), Value, dtIVA_019.VersamentoColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' accede al campo: ModVersamento
        ''' definisce il tipo di modalita di versamento prescelta dal cliente
        ''' </summary>
        ''' <remarks>
        ''' Dominio:
        '''    0 - IVA
        '''    1 - F24
        ''' 
        ''' </remarks>
        Property ModVersamento() As Short
            Get
                ' The getter does no domain check and returns the column as stored.
                Return GetFieldShort(Me((Me.dtIVA_019.ModVersamentoColumn)), dtIVA_019.ModVersamentoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' This is the same substring test as Versamento, but against "0|1". Only 0 and 1
                ' pass, so 2 is rejected here even though Versamento accepts it.
                If Not "0|1".Contains(Value.ToString) Then
                    ' As with Versamento, the user only sees a message, no exception is raised and
                    ' the column is left unchanged.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ModVersamento della tabella IVA_019", Value.ToString))
                Else
                    ' This is reached only for 0 or 1.
                    Me.SetField(Me((Me.dtIVA_019.ModVersamentoColumn)), Value, dtIVA_019.ModVersamentoColumn.ColumnName)
                End If

            End Set
        End Property

        ''' <summary>
        ''' accede al campo: DataVerDatInt
        ''' data del versamento esterno
        ''' </summary>
        Property DataVerDatInt() As String
            Get
                ' Dates are held as text. No parsing or format check happens here: any string,
                ' including an empty one, goes to SetField as given, and readers get it back as a
                ' string to interpret themselves.
                Return GetFieldString(Me((Me.dtIVA_019.DataVerDatIntColumn)), dtIVA_019.DataVerDatIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' This column takes no date type, so ordering or comparing these values must be
                ' done by whoever reads them as text.
                Me.SetField(Me((Me.dtIVA_019.DataVerDatIntColumn)), Value, dtIVA_019.DataVerDatIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' accede al campo: DataPresDichInt
        ''' data della presentazione della dichiarazione iva
        ''' </summary>
        Property DataPresDichInt() As String
            Get
                ' This is text storage like DataVerDatInt, and no date format is enforced by this
                ' accessor.
                Return GetFieldString(Me((Me.dtIVA_019.DataPresDichIntColumn)), dtIVA_019.DataPresDichIntColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me((Me.dtIVA_019.DataPresDichIntColumn)), Value, dtIVA_019.DataPresDichIntColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' accede al campo: DataVerDat
        ''' data del versamento mod. 24
        ''' </summary>
        Property DataVerDat() As String
            Get
                ' This is text storage like DataVerDatInt, and no date format is enforced by this
                ' accessor.
                Return GetFieldString(Me((Me.dtIVA_019.DataVerDatColumn)), dtIVA_019.DataVerDatColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me((Me.dtIVA_019.DataVerDatColumn)), Value, dtIVA_019.DataVerDatColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' accede al campo: DatPresenta
        ''' data della presentazione mod. 24
        ''' </summary>
        Property DatPresenta() As String
            Get
                ' This is text storage like DataVerDatInt, and no date format is enforced by this
                ' accessor.
                Return GetFieldString(Me((Me.dtIVA_019.DatPresentaColumn)), dtIVA_019.DatPresentaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Me((Me.dtIVA_019.DatPresentaColumn)), Value, dtIVA_019.DatPresentaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' accede al campo: F31_Studi_Int
        ''' Mod. F24 integrazioni - studi di settore - interessi dovuti
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F31_Studi_Int() As Long
            Get
                ' The F*_Studi_Int and E*_Int fields all follow the X8 pattern: a Long column, a
                ' read/write property that reads with False, and a read-only overload that passes
                ' bolNegative through. Amounts here are whole numbers and hold no fractional part,
                ' unlike IndAffEcoAnnoPrec.
                Return GetFieldlong(Me((Me.dtIVA_019.F31_Studi_IntColumn)), dtIVA_019.F31_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' No sign or range check is made on the amount before it goes to SetField. The
                ' same holds for every Long setter below.
                Me.SetField(Me((Me.dtIVA_019.F31_Studi_IntColumn)), Value, dtIVA_019.F31_Studi_IntColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The result can differ from F31_Studi_Int only when bolNegative is True, because the
        ''' parameterless form always reads with False.
        ''' </summary>
        Public ReadOnly Property F31_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F31_Studi_IntColumn)), dtIVA_019.F31_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: F32_Studi_Int
        ''' MOD. F24  integrazioni - studi di settore - sanzione
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F32_Studi_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.F32_Studi_IntColumn)), dtIVA_019.F32_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.F32_Studi_IntColumn)), Value, dtIVA_019.F32_Studi_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F32_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F32_Studi_IntColumn)), dtIVA_019.F32_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: F33_Studi_Int
        ''' Mod. F24  integrazioni - studi di settore - importo a debito versato
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F33_Studi_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.F33_Studi_IntColumn)), dtIVA_019.F33_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.F33_Studi_IntColumn)), Value, dtIVA_019.F33_Studi_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F33_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F33_Studi_IntColumn)), dtIVA_019.F33_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: F35A_Studi_Int
        ''' Mod. F24 integrazioni - studi di settore - importo a credito
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F35A_Studi_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.F35A_Studi_IntColumn)), dtIVA_019.F35A_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' The credit amount is stored on its own. This setter does not adjust any related
                ' debit or credit field.
                Me.SetField(Me((Me.dtIVA_019.F35A_Studi_IntColumn)), Value, dtIVA_019.F35A_Studi_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35A_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F35A_Studi_IntColumn)), dtIVA_019.F35A_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: F35B_Studi_Int
        ''' Mod. F24  importo a credito che si vuole utilizzare compensando parzialmente o totalmente gli importi a testo a debito 
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F35B_Studi_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.F35B_Studi_IntColumn)), dtIVA_019.F35B_Studi_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F35B_Studi_Int is written independently of F35A_Studi_Int. This accessor does
                ' not compare the amount used against the credit available.
                Me.SetField(Me((Me.dtIVA_019.F35B_Studi_IntColumn)), Value, dtIVA_019.F35B_Studi_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F35B_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F35B_Studi_IntColumn)), dtIVA_019.F35B_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E24c1_Int
        ''' Interessi sulle maggiori imposte
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E24c1_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E24c1_IntColumn)), dtIVA_019.E24c1_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E24c1_IntColumn)), Value, dtIVA_019.E24c1_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E24c1_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E24c1_IntColumn)), dtIVA_019.E24c1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E26_Int
        ''' Interessi sulle minori imposte
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E26_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E26_IntColumn)), dtIVA_019.E26_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E26_IntColumn)), Value, dtIVA_019.E26_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E26_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E26_IntColumn)), dtIVA_019.E26_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E30_Int
        ''' Interessi al 30 %
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E30_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E30_IntColumn)), dtIVA_019.E30_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E30_IntColumn)), Value, dtIVA_019.E30_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E30_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E30_IntColumn)), dtIVA_019.E30_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E31_Int
        ''' Sanzione al 30 %
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E31_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E31_IntColumn)), dtIVA_019.E31_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E31_IntColumn)), Value, dtIVA_019.E31_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E31_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E31_IntColumn)), dtIVA_019.E31_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E34_Int
        ''' Interessi al 40 %
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E34_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E34_IntColumn)), dtIVA_019.E34_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E34_IntColumn)), Value, dtIVA_019.E34_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E34_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E34_IntColumn)), dtIVA_019.E34_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E35_Int
        ''' Sanzione al 40 %
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E35_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E35_IntColumn)), dtIVA_019.E35_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E35_IntColumn)), Value, dtIVA_019.E35_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E35_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E35_IntColumn)), dtIVA_019.E35_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E38_Int
        ''' Interessi: importi a credito
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E38_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E38_IntColumn)), dtIVA_019.E38_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E38_IntColumn)), Value, dtIVA_019.E38_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E38_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E38_IntColumn)), dtIVA_019.E38_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E38_1_Int
        ''' Interessi da deteminare
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E38_1_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E38_1_IntColumn)), dtIVA_019.E38_1_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.E38_1_IntColumn)), Value, dtIVA_019.E38_1_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E38_1_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E38_1_IntColumn)), dtIVA_019.E38_1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: E40_Int
        ''' Saldo a credito utilizzato in compensazione
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property E40_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.E40_IntColumn)), dtIVA_019.E40_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' E40_Int is written independently of the other interest and credit fields. No
                ' totals are recomputed here.
                Me.SetField(Me((Me.dtIVA_019.E40_IntColumn)), Value, dtIVA_019.E40_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property E40_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.E40_IntColumn)), dtIVA_019.E40_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: F25_Int
        ''' modello F24 - importo a debito versato
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F25_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.F25_IntColumn)), dtIVA_019.F25_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                ' F25_Int is written independently of F27c1_Int. Nothing here nets the debit paid
                ' against the credit used.
                Me.SetField(Me((Me.dtIVA_019.F25_IntColumn)), Value, dtIVA_019.F25_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F25_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F25_IntColumn)), dtIVA_019.F25_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' accede al campo: F27c1_Int
        ''' modello F24 - Credito utilizzato
        ''' Verifica validita' dei legami associati
        ''' </summary>
        ''' <param name="bolNegative">
        ''' True = ritorna valore su vero
        ''' False = ritorna valore su falso, verifica esistenza legami
        ''' negativi associati
        ''' </param>
        Property F27c1_Int() As Long
            Get
                Return GetFieldlong(Me((Me.dtIVA_019.F27c1_IntColumn)), dtIVA_019.F27c1_IntColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Long)
                Me.SetField(Me((Me.dtIVA_019.F27c1_IntColumn)), Value, dtIVA_019.F27c1_IntColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property F27c1_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return GetFieldlong(Me((dtIVA_019.F27c1_IntColumn)), dtIVA_019.F27c1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class


End Class
