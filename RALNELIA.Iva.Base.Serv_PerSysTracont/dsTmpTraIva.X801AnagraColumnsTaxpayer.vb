' Exposes each column of a data row as a typed property whose getter turns a null cell into a
' default value and whose setter turns that same default back into a null cell. Getters cast the
' stored object with CType and catch the InvalidCastException that VB raises when converting
' DBNull, so callers read 0, False, an empty string or New Date(0) instead of handling nulls.
' Setters store DBNull for those defaults, cut strings to a fixed length with Left, and store
' anything else unchanged, always addressing the cell through the column objects held by
' dtX801Anagra. Because a default and a null are written the same way, a cell set through these
' properties never holds a stored 0, False or empty string, and a read cannot tell a null from a
' default.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X801AnagraRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The getter returns 0 for a null cell and the setter writes DBNull for 0, so 0 and null
        ''' are one state here. Only exactly zero maps to null: 0.5 or -3 are stored as given.
        ''' </summary>
        Public Property X801_FisDiv() As Decimal
            Get
                ' Converting DBNull to Decimal raises InvalidCastException, which the Catch turns
                ' into 0; any other stored value that cannot convert also reads as 0, while other
                ' exception types, such as OverflowException, are not caught and reach the caller.
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_FisDivColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' Writing DBNull rather than 0 keeps the cell in step with the getter's default:
                ' after setting 0, the property reads 0 but the cell itself is null, so a null
                ' check or a filter on nulls treats the row as empty.
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_FisDivColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_FisDivColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the zero-means-null rule of X801_FisDiv, so a caller cannot store 0 as a value
        ''' distinct from null.
        ''' </summary>
        Public Property X801_Regime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_RegimeColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_RegimeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_RegimeColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is stored only as True or DBNull because the setter never writes False, so a
        ''' read returns False both for an explicit False and for a cell that was never set.
        ''' </summary>
        Public Property X801_SocFuse() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SocFuseColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                ' Setting False clears the cell rather than storing False, so any query or filter
                ' on this column sees null, not False, for a flag turned off through this
                ' property.
                If value = false Then
                    Me(Me.dtX801Anagra.X801_SocFuseColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SocFuseColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns "" for a null cell rather than Nothing, so callers can use string
        ''' methods on the result without a null check.
        ''' </summary>
        Public Property X801_ParIva() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ParIvaColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                ' In VB, comparing Nothing with "" gives True, so assigning Nothing also clears
                ' the cell instead of reaching Left.
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ParIvaColumn) = System.Convert.DBNull
                Else
                    ' Left keeps at most the first 11 characters: a 13-character input
                    ' "ABCDEFGHIJKLM" is stored as "ABCDEFGHIJK", and shorter input is stored
                    ' unchanged. The cut is silent, so nothing tells the caller that characters
                    ' were dropped.
                    Me(Me.dtX801Anagra.X801_ParIvaColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X801_Artig, X801_AmmStr, X801_VarDataCes, X801_VarFisF and X801_VarLeg all keep the
        ''' True-or-DBNull rule of X801_SocFuse, so every flag in the row reads False when null.
        ''' </summary>
        Public Property X801_Artig() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ArtigColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If value = false Then
                    Me(Me.dtX801Anagra.X801_ArtigColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ArtigColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_AmmStr() As Boolean
            Get
                Try 
                    ' CType also converts numbers to Boolean if the cell holds one: 0 gives False
                    ' and any other number True; only values that cannot convert fall back to
                    ' False through the Catch.
                    Return CType(Me(Me.dtX801Anagra.X801_AmmStrColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If value = false Then
                    Me(Me.dtX801Anagra.X801_AmmStrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_AmmStrColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_VarDataCes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarDataCesColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If value = false Then
                    Me(Me.dtX801Anagra.X801_VarDataCesColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarDataCesColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The date properties use New Date(0), midnight on 1 January of year 1 and equal to
        ''' Date.MinValue, as their null marker in both directions.
        ''' </summary>
        Public Property X801_DataCes() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DataCesColumn),Date)
                Catch e As System.InvalidCastException
                    ' A Date assigned Nothing in VB is this same value, so a caller can test for
                    ' "no date" with = Nothing or = Date.MinValue.
                    Return New Date(0)
                End Try
            End Get
            Set
                ' Only the exact tick count 0 clears the cell: a date one tick later, or midnight
                ' on 2 January of year 1, is stored as a real date.
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DataCesColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DataCesColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Values longer than 50 characters are cut, so a long input is stored in a shortened form
        ''' that no longer equals what the caller passed.
        ''' </summary>
        Public Property X801_EMail() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_EMailColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_EMailColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_EMailColumn) = Left(value, 50)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The four filler properties differ only in their limits of 4, 10, 4 and 10 characters. A
        ''' string of spaces is not equal to "", so it is stored, not cleared.
        ''' </summary>
        Public Property X801_Filler01() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler01Column),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler01Column) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X801_Filler02() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler02Column),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler02Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler02Column) = Left(value, 10)
                End If
            End Set
        End Property
        
        Public Property X801_Filler03() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler03Column),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler03Column) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X801_Filler04() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler04Column),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler04Column) = Left(value, 10)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Cut at 24 characters: a 30-character value keeps only characters 1 to 24. Left counts
        ''' UTF-16 characters, not bytes.
        ''' </summary>
        Public Property X801_Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CognomeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeColumn) = Left(value, 24)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same empty-as-null rule with a limit of 20 characters; trailing spaces in the input are
        ''' kept up to that limit.
        ''' </summary>
        Public Property X801_Nome() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NomeColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NomeColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeColumn) = Left(value, 20)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the New Date(0) rule of X801_DataCes, and since the setter stores the value
        ''' unchanged, any time-of-day part is kept in the cell.
        ''' </summary>
        Public Property X801_DatNas() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasColumn),Date)
                Catch e As System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Only the first character survives: "XY" is stored as "X". Case is not changed, so "x"
        ''' and "X" remain different stored values.
        ''' </summary>
        Public Property X801_Sesso() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SessoColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SessoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 4 characters; a 5-character input "ABCDE" is stored as "ABCD".
        ''' </summary>
        Public Property X801_CodComNas() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComNasColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComNasColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 40 characters, wider than the 28 used by X801_ComFisF and X801_ComFor, so
        ''' copying this value into either of those properties can cut it further.
        ''' </summary>
        Public Property X801_ComNas() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasColumn) = Left(value, 40)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 2 characters: "ABC" is stored as "AB".
        ''' </summary>
        Public Property X801_ProNas() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProNasColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag writes DBNull, so a later read cannot tell a flag switched off from
        ''' one never set.
        ''' </summary>
        Public Property X801_VarFisF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarFisFColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If value = false Then
                    Me(Me.dtX801Anagra.X801_VarFisFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarFisFColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The properties ending in FisF share the empty-as-null rule with limits of 4, 28, 2, 30
        ''' and 5 characters, the same as their counterparts ending in For, so copying a value from
        ''' one group to the other loses nothing more.
        ''' </summary>
        Public Property X801_CodComFisF() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComFisFColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComFisFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComFisFColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 28 characters: a 35-character value keeps its first 28.
        ''' </summary>
        Public Property X801_ComFisF() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComFisFColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComFisFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComFisFColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 2 characters; input is stored as given otherwise, with no check of its
        ''' content.
        ''' </summary>
        Public Property X801_ProFisF() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProFisFColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProFisFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProFisFColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 30 characters; a longer value silently loses everything after the 30th
        ''' character.
        ''' </summary>
        Public Property X801_IndFisF() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_IndFisFColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndFisFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndFisFColumn) = Left(value, 30)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as text, not a number, so leading zeros as in "00123" are kept; a 6-character
        ''' input loses its last character.
        ''' </summary>
        Public Property X801_CapFisF() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CapFisFColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CapFisFColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CapFisFColumn) = Left(value, 5)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The widest limit in the row, 60 characters: a 75-character value keeps its first 60.
        ''' </summary>
        Public Property X801_RagSoc() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_RagSocColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_RagSocColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_RagSocColumn) = Left(value, 60)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal with the zero-means-null rule, so reading it cannot tell 0 from an unset cell.
        ''' </summary>
        Public Property X801_Natura() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NaturaColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX801Anagra.X801_NaturaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NaturaColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same True-or-DBNull storage as the other flags; a False assignment clears the cell.
        ''' </summary>
        Public Property X801_VarLeg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarLegColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                If value = false Then
                    Me(Me.dtX801Anagra.X801_VarLegColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarLegColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 4 characters, like X801_CodComNas and X801_CodComFisF.
        ''' </summary>
        Public Property X801_CodComFor() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComForColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComForColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComForColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 28 characters, matching X801_ComFisF.
        ''' </summary>
        Public Property X801_ComFor() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComForColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComForColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComForColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 2 characters, matching X801_ProNas and X801_ProFisF.
        ''' </summary>
        Public Property X801_ProFor() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProForColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProForColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProForColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 30 characters, matching X801_IndFisF; like every string property here, it
        ''' reads "" when the cell is null.
        ''' </summary>
        Public Property X801_IndFor() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_IndForColumn),String)
                Catch e As System.InvalidCastException
                    Return CType("",String)
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndForColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndForColumn) = Left(value, 30)
                End If
            End Set
        End Property
        
    End Class
    
End Class
