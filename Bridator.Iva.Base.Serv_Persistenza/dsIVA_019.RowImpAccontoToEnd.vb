Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsIVA_019
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _IVA_019Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        ''' <summary>
        ''' Flag columns are read through GetFieldShort, which takes no negative-value argument, so
        ''' flag properties have no overload with bolNegative.
        ''' </summary>
        Public Property ImpAcconto_Flag() As Short
            Get
                ' The getter looks up the ImpAcconto_Flag column object on dtIVA_019, reads this
                ' row's cell for it through the base Item indexer, and passes that cell together
                ' with the column's ColumnName to GetFieldShort. Because the name comes from
                ' ColumnName rather than a typed string, the two arguments always refer to the
                ' same column. Every accessor in this class follows this shape with its own
                ' column.
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_019.ImpAcconto_FlagColumn), Me.dtIVA_019.ImpAcconto_FlagColumn.ColumnName)
            End Get
            Set
                ' SetField receives its arguments in a fixed order: the cell's current value read
                ' through Item, then the new value, then the column name. Every setter in this
                ' class keeps that order, so a new setter should copy it exactly.
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.ImpAcconto_FlagColumn), value, Me.dtIVA_019.ImpAcconto_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The getter always passes False as the negative-value argument. Use the
        ''' ImpAcconto(bolNegative) overload when a caller needs True. The setter passes no such
        ''' argument, so negative handling applies only when reading.
        ''' </summary>
        Public Property ImpAcconto() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.ImpAccontoColumn), Me.dtIVA_019.ImpAccontoColumn.ColumnName, False)
            End Get
            Set
                ' Whatever sign the caller assigns is handed to SetField unchanged. The read
                ' overloads below never affect what is stored; they only affect how a read is
                ' requested.
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.ImpAccontoColumn), value, Me.dtIVA_019.ImpAccontoColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' A read-only overload that forwards the caller's flag to GetFieldDec. ImpAcconto and
        ''' ImpAcconto(False) return the same value. Writes go only through the parameterless
        ''' property, since this overload has no setter.
        ''' </summary>
        Public ReadOnly Property ImpAcconto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.ImpAccontoColumn), Me.dtIVA_019.ImpAccontoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' SpecialiCreditiRes follows the ImpAcconto pattern. Its plain getter fixes the
        ''' negative-value argument to False, and its setter carries no such argument. Any
        ''' difference in sign handling therefore depends only on which getter a reader calls.
        ''' </summary>
        Public Property SpecialiCreditiRes() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.SpecialiCreditiResColumn), Me.dtIVA_019.SpecialiCreditiResColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.SpecialiCreditiResColumn), value, Me.dtIVA_019.SpecialiCreditiResColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This overload reads the same cell as the parameterless SpecialiCreditiRes, so a value
        ''' written through the setter above is what it sees. Only the flag forwarded to GetFieldDec
        ''' differs.
        ''' </summary>
        Public ReadOnly Property SpecialiCreditiRes(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.SpecialiCreditiResColumn), Me.dtIVA_019.SpecialiCreditiResColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The other Decimal amounts keep the same pairing. The plain getter hard-codes False and
        ''' the overload passes the caller's flag. A new amount column should add both members so
        ''' callers can choose either form.
        ''' </summary>
        Public Property TotaleAcconto() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.TotaleAccontoColumn), Me.dtIVA_019.TotaleAccontoColumn.ColumnName, False)
            End Get
            Set
                ' TotaleAcconto is stored as its own cell. This setter does not update
                ' TotaleAccontoDaVers or any other amount, so related totals must be written
                ' separately by the caller.
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.TotaleAccontoColumn), value, Me.dtIVA_019.TotaleAccontoColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property TotaleAcconto(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.TotaleAccontoColumn), Me.dtIVA_019.TotaleAccontoColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' Both SpecialiCreditiUti members address SpecialiCreditiUtiColumn in every call. If a
        ''' copied accessor were left pointing at another column in just one spot, get and set would
        ''' touch different cells without any error. Each pair must therefore name a single column
        ''' throughout, both in the Item lookup and in the ColumnName argument.
        ''' </summary>
        Public Property SpecialiCreditiUti() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.SpecialiCreditiUtiColumn), Me.dtIVA_019.SpecialiCreditiUtiColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.SpecialiCreditiUtiColumn), value, Me.dtIVA_019.SpecialiCreditiUtiColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property SpecialiCreditiUti(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.SpecialiCreditiUtiColumn), Me.dtIVA_019.SpecialiCreditiUtiColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' TotaleAccontoDaVers is only read from and written to its stored cell. These accessors
        ''' derive nothing from TotaleAcconto, ImpAcconto or the credit amounts, so keeping the
        ''' figures consistent is the caller's job.
        ''' </summary>
        Public Property TotaleAccontoDaVers() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.TotaleAccontoDaVersColumn), Me.dtIVA_019.TotaleAccontoDaVersColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.TotaleAccontoDaVersColumn), value, Me.dtIVA_019.TotaleAccontoDaVersColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Passing False here makes the same GetFieldDec call as the plain getter. Passing True
        ''' changes only the third argument; the cell and column name stay the same.
        ''' </summary>
        Public ReadOnly Property TotaleAccontoDaVers(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.TotaleAccontoDaVersColumn), Me.dtIVA_019.TotaleAccontoDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' X4ImpostaDiCui_Flag is another Short flag read through GetFieldShort, so it has no
        ''' bolNegative overload. These accessors apply no range check, so the column holds whatever
        ''' Short code the caller sets.
        ''' </summary>
        Public Property X4ImpostaDiCui_Flag() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_019.X4ImpostaDiCui_FlagColumn), Me.dtIVA_019.X4ImpostaDiCui_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.X4ImpostaDiCui_FlagColumn), value, Me.dtIVA_019.X4ImpostaDiCui_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This is read with GetFieldDec like the currency amounts, so the same False default and
        ''' overload apply to this average.
        ''' </summary>
        Public Property MediaIndiciISA() As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.MediaIndiciISAColumn), Me.dtIVA_019.MediaIndiciISAColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.MediaIndiciISAColumn), value, Me.dtIVA_019.MediaIndiciISAColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The overload reads the same average as the plain getter. With bolNegative False the
        ''' arguments are identical to the plain getter's call; the same holds for each Decimal and
        ''' Long pair in this class.
        ''' </summary>
        Public ReadOnly Property MediaIndiciISA(ByVal bolNegative As Boolean) As Decimal
            Get
                Return MyBase.GetFieldDec(MyBase.Item(Me.dtIVA_019.MediaIndiciISAColumn), Me.dtIVA_019.MediaIndiciISAColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' FlagCesBeniAmm has no _Flag suffix, unlike the other flags, but it is typed and read the
        ''' same way: through GetFieldShort, with no negative-value argument and no overload.
        ''' </summary>
        Public Property FlagCesBeniAmm() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_019.FlagCesBeniAmmColumn), Me.dtIVA_019.FlagCesBeniAmmColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.FlagCesBeniAmmColumn), value, Me.dtIVA_019.FlagCesBeniAmmColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' This property is typed String and passes the value straight to the base helpers. No
        ''' parsing or format check happens here, so the stored text format is up to the callers.
        ''' </summary>
        Public Property DatAccoglimentoDich() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_019.DatAccoglimentoDichColumn), Me.dtIVA_019.DatAccoglimentoDichColumn.ColumnName)
            End Get
            Set
                ' The string the caller passes goes to SetField unchanged. Any code that later
                ' parses DatAccoglimentoDich as a date must therefore agree with whatever format
                ' the writers used.
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.DatAccoglimentoDichColumn), value, Me.dtIVA_019.DatAccoglimentoDichColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' DataVerDatInt_Flag and DataVerDat_Flag are separate Short columns. Setting one leaves
        ''' the other untouched, so code that keeps them in step must write both.
        ''' </summary>
        Public Property DataVerDatInt_Flag() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_019.DataVerDatInt_FlagColumn), Me.dtIVA_019.DataVerDatInt_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.DataVerDatInt_FlagColumn), value, Me.dtIVA_019.DataVerDatInt_FlagColumn.ColumnName)
            End Set
        End Property
        
        Public Property DataVerDat_Flag() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_019.DataVerDat_FlagColumn), Me.dtIVA_019.DataVerDat_FlagColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.DataVerDat_FlagColumn), value, Me.dtIVA_019.DataVerDat_FlagColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' The study figures are Long and are read through GetFieldLong with the same
        ''' negative-value argument as the Decimal amounts. The plain getter always passes False,
        ''' and each read-only overload passes the caller's flag.
        ''' </summary>
        Public Property F24_Studi_Int() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F24_Studi_IntColumn), Me.dtIVA_019.F24_Studi_IntColumn.ColumnName, False)
            End Get
            Set
                ' The setter passes a Long, so the value keeps its full 64-bit range on the way to
                ' SetField. The Integer system fields at the end of the class do not.
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.F24_Studi_IntColumn), value, Me.dtIVA_019.F24_Studi_IntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F24_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F24_Studi_IntColumn), Me.dtIVA_019.F24_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The three F25_Studi columns, c1, c2 and c3, are independent cells, each with its own
        ''' plain property and read-only overload. None of them is summed into, or derived from, the
        ''' others or F24_Studi_Int in these accessors.
        ''' </summary>
        Public Property F25_Studi_c1_Int() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F25_Studi_c1_IntColumn), Me.dtIVA_019.F25_Studi_c1_IntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.F25_Studi_c1_IntColumn), value, Me.dtIVA_019.F25_Studi_c1_IntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Studi_c1_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F25_Studi_c1_IntColumn), Me.dtIVA_019.F25_Studi_c1_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Studi_c2_Int() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F25_Studi_c2_IntColumn), Me.dtIVA_019.F25_Studi_c2_IntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.F25_Studi_c2_IntColumn), value, Me.dtIVA_019.F25_Studi_c2_IntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the c1 overload, pointed at the c2 column. The column object and the
        ''' ColumnName must both be F25_Studi_c2_Int for the read to match the setter above.
        ''' </summary>
        Public ReadOnly Property F25_Studi_c2_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F25_Studi_c2_IntColumn), Me.dtIVA_019.F25_Studi_c2_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F25_Studi_c3_Int() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F25_Studi_c3_IntColumn), Me.dtIVA_019.F25_Studi_c3_IntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.F25_Studi_c3_IntColumn), value, Me.dtIVA_019.F25_Studi_c3_IntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F25_Studi_c3_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F25_Studi_c3_IntColumn), Me.dtIVA_019.F25_Studi_c3_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' F26_Studi_Int and F27_Studi_Int repeat the Long pattern of the F24 and F25 figures. The
        ''' plain getter always passes False, and the overload forwards the caller's flag.
        ''' </summary>
        Public Property F26_Studi_Int() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F26_Studi_IntColumn), Me.dtIVA_019.F26_Studi_IntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.F26_Studi_IntColumn), value, Me.dtIVA_019.F26_Studi_IntColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property F26_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F26_Studi_IntColumn), Me.dtIVA_019.F26_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property F27_Studi_Int() As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F27_Studi_IntColumn), Me.dtIVA_019.F27_Studi_IntColumn.ColumnName, False)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.F27_Studi_IntColumn), value, Me.dtIVA_019.F27_Studi_IntColumn.ColumnName)
            End Set
        End Property
        
        ''' <summary>
        ''' When adding another study figure, give it the same pair: a read-write Long property that
        ''' passes False and a read-only overload that forwards bolNegative, both built on one
        ''' column.
        ''' </summary>
        Public ReadOnly Property F27_Studi_Int(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldLong(MyBase.Item(Me.dtIVA_019.F27_Studi_IntColumn), Me.dtIVA_019.F27_Studi_IntColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        ''' <summary>
        ''' The system fields read through GetFieldString and GetFieldInt, which take no
        ''' negative-value argument, so none of the three has an overload.
        ''' </summary>
        Public Property Sys_NumArc() As String
            Get
                ' Sys_NumArc is read with GetFieldString, like DatAccoglimentoDich. The text is
                ' returned as GetFieldString yields it, with no further handling in this property.
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_019.Sys_NumArcColumn), Me.dtIVA_019.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.Sys_NumArcColumn), value, Me.dtIVA_019.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_Identity() As Integer
            Get
                ' Sys_Identity has a public setter like any other column, and this property itself
                ' places no restriction on assigning it. Whether a written value is kept is up to
                ' SetField and the table's column settings.
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_019.Sys_IdentityColumn), Me.dtIVA_019.Sys_IdentityColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.Sys_IdentityColumn), value, Me.dtIVA_019.Sys_IdentityColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumDic() As Integer
            Get
                ' Sys_NumDic is an Integer read through GetFieldInt, not a Long like the study
                ' figures. Code that copies a Long into it has to respect Integer's narrower
                ' range, or the conversion will fail on large values.
                Return MyBase.GetFieldInt(MyBase.Item(Me.dtIVA_019.Sys_NumDicColumn), Me.dtIVA_019.Sys_NumDicColumn.ColumnName)
            End Get
            Set
                MyBase.SetField(MyBase.Item(Me.dtIVA_019.Sys_NumDicColumn), value, Me.dtIVA_019.Sys_NumDicColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
