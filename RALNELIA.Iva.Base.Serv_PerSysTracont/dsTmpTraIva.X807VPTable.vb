' Defines a typed table and its row class for one fixed record of periodic VAT settlement data
' inside the dsTmpTraIva data set. The table has twenty-two string, boolean and decimal columns,
' each tagged with extended properties for an original field type code, length, decimal count,
' validity code and description. InitClass builds the columns in a fixed order, and the table's
' column properties hand out those same DataColumn objects. Each X807VPRow caches its owning table
' and reads and writes cells through those column objects. String setters cut input to the column
' width and store empty input as DBNull, while getters turn DBNull back into an empty string or
' False.
Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase
Imports System.Data

Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    'Tabella X807VP
    '-------------------------------------------------------------------------------------------------
    Partial Public Class X807VPDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Each column property returns the DataColumn instance that InitClass assigned, so it is
        ''' Nothing until InitClass has run. The row properties index cells by these objects rather
        ''' than by column name, so renaming a column in InitClass does not break them.
        ''' </summary>
        Public ReadOnly Property X807_DBIVA2023TCOColumn() As DataColumn
            Get
                Return dcX807_DBIVA2023TCO
            End Get
        End Property

        Public ReadOnly Property X807_FLAGColumn() As DataColumn
            Get
                Return dcX807_FLAG
            End Get
        End Property

        ''' <summary>
        ''' X807_Chiave and the next four columns are marked as key fields only by their description
        ''' text. InitClass itself sets no PrimaryKey or unique constraint, so the table accepts two
        ''' rows with identical values in these columns.
        ''' </summary>
        Public ReadOnly Property X807_ChiaveColumn() As DataColumn
            Get
                Return dcX807_Chiave
            End Get
        End Property

        Public ReadOnly Property X807_CodFisColumn() As DataColumn
            Get
                Return dcX807_CodFis
            End Get
        End Property

        Public ReadOnly Property X807_SubInsColumn() As DataColumn
            Get
                Return dcX807_SubIns
            End Get
        End Property

        Public ReadOnly Property X807_TipoDichColumn() As DataColumn
            Get
                Return dcX807_TipoDich
            End Get
        End Property

        Public ReadOnly Property X807_SimulazioneColumn() As DataColumn
            Get
                Return dcX807_Simulazione
            End Get
        End Property

        ''' <summary>
        ''' The month and quarter fields are two-character strings, not numbers, so a value such as
        ''' 3 is held as text. The row setter keeps only the first two characters, so "123" is
        ''' stored as "12".
        ''' </summary>
        Public ReadOnly Property X807_LiPe1MeseColumn() As DataColumn
            Get
                Return dcX807_LiPe1Mese
            End Get
        End Property

        Public ReadOnly Property X807_LiPe1TrimestreColumn() As DataColumn
            Get
                Return dcX807_LiPe1Trimestre
            End Get
        End Property

        Public ReadOnly Property X807_LiPe1SubfornitureColumn() As DataColumn
            Get
                Return dcX807_LiPe1Subforniture
            End Get
        End Property

        Public ReadOnly Property X807_LiPe1LiqGruppoColumn() As DataColumn
            Get
                Return dcX807_LiPe1LiqGruppo
            End Get
        End Property

        ''' <summary>
        ''' From X807_LiPe2 onward the columns are Decimal and no MaxLength is set on them. Their
        ''' width of 15 and 2 decimals exists only as ExtLenCampoOrg and ExtLenDec metadata, and
        ''' nothing in the table rejects larger values.
        ''' </summary>
        Public ReadOnly Property X807_LiPe2Column() As DataColumn
            Get
                Return dcX807_LiPe2
            End Get
        End Property

        Public ReadOnly Property X807_LiPe3Column() As DataColumn
            Get
                Return dcX807_LiPe3
            End Get
        End Property

        Public ReadOnly Property X807_LiPe4Column() As DataColumn
            Get
                Return dcX807_LiPe4
            End Get
        End Property

        Public ReadOnly Property X807_LiPe5Column() As DataColumn
            Get
                Return dcX807_LiPe5
            End Get
        End Property

        Public ReadOnly Property X807_LiPe7Column() As DataColumn
            Get
                Return dcX807_LiPe7
            End Get
        End Property

        Public ReadOnly Property X807_LiPe8Column() As DataColumn
            Get
                Return dcX807_LiPe8
            End Get
        End Property

        Public ReadOnly Property X807_LiPe9Column() As DataColumn
            Get
                Return dcX807_LiPe9
            End Get
        End Property

        Public ReadOnly Property X807_LiPe10Column() As DataColumn
            Get
                Return dcX807_LiPe10
            End Get
        End Property

        Public ReadOnly Property X807_LiPe11Column() As DataColumn
            Get
                Return dcX807_LiPe11
            End Get
        End Property

        ''' <summary>
        ''' X807_LiPe13c1 is Decimal like its neighbours, but its ExtLenCampoOrg is 1 rather than
        ''' 15. Code that sizes fields from ExtLenCampoOrg will treat it as a one-position field.
        ''' </summary>
        Public ReadOnly Property X807_LiPe13c1Column() As DataColumn
            Get
                Return dcX807_LiPe13c1
            End Get
        End Property

        Public ReadOnly Property X807_LiPe13c2Column() As DataColumn
            Get
                Return dcX807_LiPe13c2
            End Get
        End Property

        ''' <summary>
        ''' The order of the Me.Columns.Add calls fixes each column's ordinal: X807_DBIVA2023TCO is
        ''' 0, X807_FLAG is 1, X807_LiPe2 is 11 and X807_LiPe13c2 is 21. Code that reads cells by
        ''' position depends on this order. Running InitClass a second time on the same table adds
        ''' columns with names that already exist, which DataColumnCollection rejects with a
        ''' DuplicateNameException.
        ''' </summary>
        Private Sub InitClass()

            ' This first column is a String with no MaxLength and an ExtLenCampoOrg of 0, so the
            ' table puts no length limit on it. Its description names the whole record group
            ' rather than a single field.
            dcX807_DBIVA2023TCO = New DataColumn("X807_DBIVA2023TCO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' The five keys must be spelled exactly as the ExtTipoCampoOrg, ExtLenCampoOrg,
            ' ExtLenDec, ExtTipoValidita and ExtDescrizioneOrg readers look them up. A misspelled
            ' key makes a reader get Nothing, which CInt turns into 0. ExtendedProperties is a
            ' Hashtable, so adding the same key twice to one column throws an ArgumentException.
            dcX807_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX807_DBIVA2023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            ' ExtLenDec is 2 and ExtTipoValidita is 0 on every column in this method, including
            ' the strings and the boolean, so neither value tells columns apart.
            dcX807_DBIVA2023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_DBIVA2023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_DBIVA2023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO VP - LIQUIDAZIONI PERIODICHE IVA")
            Me.Columns.Add(dcX807_DBIVA2023TCO)
            '--------------------------------------------------------
            dcX807_FLAG = New DataColumn("X807_FLAG", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' For every string column that sets MaxLength, it equals the column's ExtLenCampoOrg:
            ' 1 for FLAG, 2 for Chiave, 16 for CodFis. DataColumn rejects a longer string with an
            ' ArgumentException, which is why the row setters cut values with Left before storing
            ' them.
            dcX807_FLAG.MaxLength = 1
            dcX807_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "IDENTIFICATORE RECORD")
            Me.Columns.Add(dcX807_FLAG)
            '--------------------------------------------------------
            dcX807_Chiave = New DataColumn("X807_Chiave", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_Chiave.MaxLength = 2
            dcX807_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX807_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX807_Chiave)
            '--------------------------------------------------------
            dcX807_CodFis = New DataColumn("X807_CodFis", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_CodFis.MaxLength = 16
            dcX807_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX807_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE         ( CHIAVE )")
            Me.Columns.Add(dcX807_CodFis)
            '--------------------------------------------------------
            dcX807_SubIns = New DataColumn("X807_SubIns", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_SubIns.MaxLength = 1
            dcX807_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO  ( CHIAVE )")
            Me.Columns.Add(dcX807_SubIns)
            '--------------------------------------------------------
            dcX807_TipoDich = New DataColumn("X807_TipoDich", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_TipoDich.MaxLength = 1
            ' TipoDich carries type code 2, the same code the Decimal columns use, yet its
            ' DataType is String with MaxLength 1. Code that classifies fields by ExtTipoCampoOrg
            ' and code that classifies them by DataType will therefore disagree about it.
            dcX807_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE     ( CHIAVE )")
            Me.Columns.Add(dcX807_TipoDich)
            '--------------------------------------------------------
            dcX807_Simulazione = New DataColumn("X807_Simulazione", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            dcX807_Simulazione.DefaultValue = False
            dcX807_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX807_Simulazione)
            '--------------------------------------------------------
            dcX807_LiPe1Mese = New DataColumn("X807_LiPe1Mese", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe1Mese.MaxLength = 2
            dcX807_LiPe1Mese.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe1Mese.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX807_LiPe1Mese.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe1Mese.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe1Mese.ExtendedProperties.Add("ExtDescrizioneOrg", "VP1  MESE")
            Me.Columns.Add(dcX807_LiPe1Mese)
            '--------------------------------------------------------
            dcX807_LiPe1Trimestre = New DataColumn("X807_LiPe1Trimestre", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe1Trimestre.MaxLength = 2
            dcX807_LiPe1Trimestre.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe1Trimestre.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX807_LiPe1Trimestre.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe1Trimestre.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe1Trimestre.ExtendedProperties.Add("ExtDescrizioneOrg", "VP1  TRIMESTRE")
            Me.Columns.Add(dcX807_LiPe1Trimestre)
            '--------------------------------------------------------
            dcX807_LiPe1Subforniture = New DataColumn("X807_LiPe1Subforniture", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' Subforniture and LiqGruppo are single-character text fields with type code 4, stored
            ' as String rather than Boolean even though each holds one mark.
            dcX807_LiPe1Subforniture.MaxLength = 1
            dcX807_LiPe1Subforniture.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_LiPe1Subforniture.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_LiPe1Subforniture.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe1Subforniture.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe1Subforniture.ExtendedProperties.Add("ExtDescrizioneOrg", "VP1  SUBFORNITURE")
            Me.Columns.Add(dcX807_LiPe1Subforniture)
            '--------------------------------------------------------
            dcX807_LiPe1LiqGruppo = New DataColumn("X807_LiPe1LiqGruppo", GetType(System.String), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe1LiqGruppo.MaxLength = 1
            dcX807_LiPe1LiqGruppo.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX807_LiPe1LiqGruppo.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_LiPe1LiqGruppo.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe1LiqGruppo.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe1LiqGruppo.ExtendedProperties.Add("ExtDescrizioneOrg", "VP1  LIQUID. IVA DI GRUPPO (Art.73)")
            Me.Columns.Add(dcX807_LiPe1LiqGruppo)
            '--------------------------------------------------------
            dcX807_LiPe2 = New DataColumn("X807_LiPe2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe2.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe2.ExtendedProperties.Add("ExtDescrizioneOrg", "VP2  TOTALE OPERAZIONI ATTIVE")
            Me.Columns.Add(dcX807_LiPe2)
            '--------------------------------------------------------
            dcX807_LiPe3 = New DataColumn("X807_LiPe3", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe3.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe3.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe3.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe3.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe3.ExtendedProperties.Add("ExtDescrizioneOrg", "VP3  TOTALE OPERAZIONI PASSIVE")
            Me.Columns.Add(dcX807_LiPe3)
            '--------------------------------------------------------
            dcX807_LiPe4 = New DataColumn("X807_LiPe4", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe4.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe4.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe4.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe4.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe4.ExtendedProperties.Add("ExtDescrizioneOrg", "VP4  IVA ESIGIBILE DEBITI")
            Me.Columns.Add(dcX807_LiPe4)
            '--------------------------------------------------------
            dcX807_LiPe5 = New DataColumn("X807_LiPe5", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe5.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe5.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe5.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe5.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe5.ExtendedProperties.Add("ExtDescrizioneOrg", "VP5  IVA DETRATTA CREDITI")
            Me.Columns.Add(dcX807_LiPe5)
            '--------------------------------------------------------
            dcX807_LiPe7 = New DataColumn("X807_LiPe7", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe7.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe7.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe7.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe7.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe7.ExtendedProperties.Add("ExtDescrizioneOrg", "VP7  DEB. PERIODO PREC. NO SUP. 25.82")
            Me.Columns.Add(dcX807_LiPe7)
            '--------------------------------------------------------
            dcX807_LiPe8 = New DataColumn("X807_LiPe8", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe8.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe8.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe8.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe8.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe8.ExtendedProperties.Add("ExtDescrizioneOrg", "VP8  CREDITO PERIODO PRECEDENTE")
            Me.Columns.Add(dcX807_LiPe8)
            '--------------------------------------------------------
            dcX807_LiPe9 = New DataColumn("X807_LiPe9", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe9.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe9.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe9.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe9.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe9.ExtendedProperties.Add("ExtDescrizioneOrg", "VP9  CREDITO ANNO PRECEDENTE")
            Me.Columns.Add(dcX807_LiPe9)
            '--------------------------------------------------------
            dcX807_LiPe10 = New DataColumn("X807_LiPe10", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe10.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe10.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe10.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe10.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe10.ExtendedProperties.Add("ExtDescrizioneOrg", "VP10 VERSAMENTI AUTO UE")
            Me.Columns.Add(dcX807_LiPe10)
            '--------------------------------------------------------
            dcX807_LiPe11 = New DataColumn("X807_LiPe11", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe11.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe11.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe11.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe11.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe11.ExtendedProperties.Add("ExtDescrizioneOrg", "VP11 CREDITI D'IMPOSTA")
            Me.Columns.Add(dcX807_LiPe11)
            '--------------------------------------------------------
            dcX807_LiPe13c1 = New DataColumn("X807_LiPe13c1", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe13c1.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            ' ExtLenCampoOrg of 1 here is the only decimal column width that differs from 15.
            dcX807_LiPe13c1.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX807_LiPe13c1.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe13c1.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe13c1.ExtendedProperties.Add("ExtDescrizioneOrg", "VP13 METODO")
            Me.Columns.Add(dcX807_LiPe13c1)

            '--------------------------------------------------------
            dcX807_LiPe13c2 = New DataColumn("X807_LiPe13c2", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            dcX807_LiPe13c2.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX807_LiPe13c2.ExtendedProperties.Add("ExtLenCampoOrg", 15)
            dcX807_LiPe13c2.ExtendedProperties.Add("ExtLenDec", 2)
            dcX807_LiPe13c2.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX807_LiPe13c2.ExtendedProperties.Add("ExtDescrizioneOrg", "VP13 ACCONTO DOVUTO")
            Me.Columns.Add(dcX807_LiPe13c2)

        End Sub
        ''' <summary>
        ''' Count is Rows.Count, so rows marked Deleted but not yet accepted are still counted and
        ''' can still be reached through Item.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The default property lets callers write table(0) and get a typed row. The cast succeeds
        ''' because NewRowFromBuilder makes every row an X807VPRow. An index outside 0 to Count - 1
        ''' raises IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As X807VPRow
            Get
                Return CType(Me.Rows(index), X807VPRow)
            End Get
        End Property

        ''' <summary>
        ''' DataTable.Clone copies the schema but no rows, creating an instance of the same derived
        ''' type, so the CType to X807VPDataTable holds. InitVars is then run on the copy before it
        ''' is returned.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim dt As X807VPDataTable = CType(MyBase.Clone(), X807VPDataTable)
            dt.InitVars()
            Return dt
        End Function

        ''' <summary>
        ''' The new row is detached: it is not in Rows and does not show in Count until AddX807VPRow
        ''' is called. Until then, X807_Simulazione holds False from its DefaultValue and the other
        ''' columns hold DBNull.
        ''' </summary>
        Public Function NewX807VPRow() As X807VPRow
            Return CType(Me.NewRow(), X807VPRow)
        End Function

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change at once. Unlike calling Delete, it
        ''' leaves no Deleted row behind for later change tracking to find.
        ''' </summary>
        Public Sub RemoveX807VPRow(ByVal row As X807VPRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' The row should come from NewX807VPRow on this same table. Rows.Add raises an
        ''' ArgumentException for a row that is already in a table or that belongs to another table,
        ''' and it enforces the columns' MaxLength limits.
        ''' </summary>
        Public Sub AddX807VPRow(ByVal row As X807VPRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Rows are yielded as Object in collection order, so For Each with an X807VPRow loop
        ''' variable works. Adding or removing rows while enumerating invalidates the enumerator.
        ''' </summary>
        Public Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable.NewRow calls this factory, so it is the single place that decides the class of
        ''' every row in the table. Changing it would break the casts in Item and NewX807VPRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X807VPRow(builder)
        End Function

        ''' <summary>
        ''' This reports the row class to the DataTable base so that row arrays it builds are typed
        ''' as X807VPRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X807VPRow)
        End Function

        ''' <summary>
        ''' These readers accept any DataColumn. For a column that lacks the key, the lookup returns
        ''' Nothing and CInt turns it into 0, so a column from another table reads as 0 instead of
        ''' failing.
        ''' </summary>
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtTipoCampoOrg"))
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CInt(dc.ExtendedProperties("ExtLenDec"))
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                ' CType to Integer here converts the value the same way as CInt does in the other
                ' readers, including turning Nothing into 0.
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                ' This returns the description text that InitClass stored, such as "VP2  TOTALE
                ' OPERAZIONI ATTIVE" for X807_LiPe2.
                Return CStr(dc.ExtendedProperties("ExtDescrizioneOrg"))
            End Get
        End Property

        ''' <summary>
        ''' RetLenTab returns a fixed constant. It is not computed from the columns' ExtLenCampoOrg
        ''' values, so adding a column or changing a width in InitClass leaves it unchanged.
        ''' </summary>
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 179
            End Get
        End Property

    End Class
    '-------------------------------------------------------------------------------------------------

    <System.Diagnostics.DebuggerStepThrough()> Partial Public Class X807VPRow
        Inherits System.Data.DataRow

        ''' <summary>
        ''' The builder has already attached the row to its table, so Me.Table is set and the cast
        ''' works. The typed table is cached in dtX807VP because every property below reads its
        ''' columns through it.
        ''' </summary>
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX807VP = CType(Me.Table, X807VPDataTable)
        End Sub

        Public Property X807_DBIVA2023TCO() As String
            Get
                ' A DBNull cell makes CType to String raise InvalidCastException, which is caught,
                ' so an empty cell reads as "". Other exceptions still propagate, for example
                ' DeletedRowInaccessibleException when the row has been deleted.
                Try
                    Return CType(Me(Me.dtX807VP.X807_DBIVA2023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_DBIVA2023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_DBIVA2023TCOColumn) = Microsoft.VisualBasic.Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X807_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                ' Visual Basic's = treats Nothing as equal to "", so assigning either one stores
                ' DBNull. That value then reads back as "" through the getter, so a caller cannot
                ' tell an empty string from no value.
                If Value = "" Then
                    Me(Me.dtX807VP.X807_FLAGColumn) = System.Convert.DBNull
                Else
                    ' Left(Value, 1) keeps the first character, so "AB" is stored as "A". This
                    ' matches the column's MaxLength of 1 and prevents the ArgumentException that
                    ' a longer string would raise.
                    Me(Me.dtX807VP.X807_FLAGColumn) = Microsoft.VisualBasic.Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X807_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_ChiaveColumn) = System.Convert.DBNull
                Else
                    ' Left(Value, 2) cuts a longer key to two characters, for example "XYZ" to
                    ' "XY". A one-character value is stored unpadded.
                    Me(Me.dtX807VP.X807_ChiaveColumn) = Microsoft.VisualBasic.Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X807_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_CodFisColumn) = System.Convert.DBNull
                Else
                    ' An 18-character input keeps only its first 16 characters, and a shorter
                    ' input is stored as given, without padding or trimming.
                    Me(Me.dtX807VP.X807_CodFisColumn) = Microsoft.VisualBasic.Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X807_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_SubInsColumn) = System.Convert.DBNull
                Else
                    ' Only the first character is kept, matching MaxLength 1. A leading space
                    ' counts as that character.
                    Me(Me.dtX807VP.X807_SubInsColumn) = Microsoft.VisualBasic.Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X807_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_TipoDichColumn) = System.Convert.DBNull
                Else
                    ' As with SubIns, a longer value is cut to one character before the MaxLength
                    ' check can reject it.
                    Me(Me.dtX807VP.X807_TipoDichColumn) = Microsoft.VisualBasic.Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X807_Simulazione() As Boolean
            Get
                Try
                    ' DBNull fails the Boolean cast with InvalidCastException, so an empty cell
                    ' reads as False, the same as a stored False.
                    Return CType(Me(Me.dtX807VP.X807_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                ' Assigning False stores DBNull rather than False. After that, the cell tests as
                ' null while a newly created row's default False does not, and code checking
                ' IsNull on this column will treat the two cases differently even though the
                ' property returns False for both.
                If Value = False Then
                    Me(Me.dtX807VP.X807_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX807VP.X807_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X807_LiPe1Mese() As String
            Get
                Try
                    Return CType(Me(Me.dtX807VP.X807_LiPe1MeseColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX807VP.X807_LiPe1MeseColumn) = System.Convert.DBNull
                Else
                    ' Only the first two characters are kept, so "123" is stored as "12". Any
                    ' two-character text is accepted, since nothing here checks that it is a
                    ' number.
                    Me(Me.dtX807VP.X807_LiPe1MeseColumn) = Microsoft.VisualBasic.Left(Value, 2)
                End If
            End Set
        End Property

    End Class
    '-------------------------------------------------------------------------------------------------

End Class
