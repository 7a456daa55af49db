' Gives typed access to the _IVA_056 table of the dsIVA_056 data set. The table class exposes each
' column object through a read-only property, and adds typed indexing, row creation, insertion,
' removal, enumeration and lookup by a three-part key. It also tells the DataTable machinery to
' build _IVA_056Row instances, so the casts elsewhere in the class hold. Each row stores its
' owning table in dtIVA_056 when it is constructed, then reads and writes fields by indexing
' itself with that table's column objects and passing the value and column name to the base-class
' helpers GetFieldString, GetFieldShort and SetField. Row properties therefore depend on the
' table's column properties returning real columns, because indexing a row with Nothing throws.
' Among the row properties only ImpTel74 is not a String: it is a Short whose setter accepts a
' fixed set of values.
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsIVA_056

    Inherits DataSetBase
    Partial Public Class _IVA_056DataTable
        Inherits DataTableBase
        Implements IEnumerable

#Region " Column Accessors "

        ''' <summary>
        ''' Each column accessor returns its dc field directly rather than looking the column up by
        ''' name, so it yields whatever the field holds at that moment: Nothing until the field is
        ''' assigned, and the same column object on every call after that. Code that indexes rows or
        ''' builds expressions with these properties relies on the fields having been bound to this
        ''' table's own columns.
        ''' </summary>
        Public ReadOnly Property ProNasColumn() As DataColumn
            Get
                Return dcProNas
            End Get
        End Property

        Public ReadOnly Property CodAnaColumn() As DataColumn
            Get
                Return dcCodAna
            End Get
        End Property

        ''' <summary>
        ''' The date and time accessors come in pairs by name, such as DatVarCar and OraVarCar, but
        ''' each is an independent column, so the table does nothing to keep a pair consistent.
        ''' </summary>
        Public ReadOnly Property DatVarCarColumn() As DataColumn
            Get
                Return dcDatVarCar
            End Get
        End Property

        Public ReadOnly Property OraVarCarColumn() As DataColumn
            Get
                Return dcOraVarCar
            End Get
        End Property

        Public ReadOnly Property DatVarAnaColumn() As DataColumn
            Get
                Return dcDatVarAna
            End Get
        End Property

        Public ReadOnly Property OraVarAnaColumn() As DataColumn
            Get
                Return dcOraVarAna
            End Get
        End Property

        Public ReadOnly Property CodComFisColumn() As DataColumn
            Get
                Return dcCodComFis
            End Get
        End Property

        Public ReadOnly Property ComFisColumn() As DataColumn
            Get
                Return dcComFis
            End Get
        End Property

        Public ReadOnly Property ProFisColumn() As DataColumn
            Get
                Return dcProFis
            End Get
        End Property

        Public ReadOnly Property CapFisColumn() As DataColumn
            Get
                Return dcCapFis
            End Get
        End Property

        Public ReadOnly Property IndFisColumn() As DataColumn
            Get
                Return dcIndFis
            End Get
        End Property

        Public ReadOnly Property EMailColumn() As DataColumn
            Get
                Return dcEMail
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As DataColumn
            Get
                Return dcTelefono
            End Get
        End Property

        Public ReadOnly Property TribunaleColumn() As DataColumn
            Get
                Return dcTribunale
            End Get
        End Property

        Public ReadOnly Property NumTribunaleColumn() As DataColumn
            Get
                Return dcNumTribunale
            End Get
        End Property

        Public ReadOnly Property DatSentenzaColumn() As DataColumn
            Get
                Return dcDatSentenza
            End Get
        End Property

        Public ReadOnly Property CalcoloColumn() As DataColumn
            Get
                Return dcCalcolo
            End Get
        End Property

        ''' <summary>
        ''' The AF accessors, including numbered sub-groups such as AF8c1 to AF8c13, follow the same
        ''' pattern. Each returns its own field and none is derived from another, so adding such a
        ''' column takes both a new field and a matching accessor.
        ''' </summary>
        Public ReadOnly Property AF1Column() As DataColumn
            Get
                Return dcAF1
            End Get
        End Property

        Public ReadOnly Property AF2Column() As DataColumn
            Get
                Return dcAF2
            End Get
        End Property

        Public ReadOnly Property AF3Column() As DataColumn
            Get
                Return dcAF3
            End Get
        End Property

        Public ReadOnly Property AF4Column() As DataColumn
            Get
                Return dcAF4
            End Get
        End Property

        Public ReadOnly Property AF5Column() As DataColumn
            Get
                Return dcAF5
            End Get
        End Property

        Public ReadOnly Property AF6Column() As DataColumn
            Get
                Return dcAF6
            End Get
        End Property

        Public ReadOnly Property AF7Column() As DataColumn
            Get
                Return dcAF7
            End Get
        End Property

        ''' <summary>
        ''' The AF8 sub-columns run from c1 to c13 with no gaps. Code that walks them by building
        ''' names in a loop must stay in step with this list.
        ''' </summary>
        Public ReadOnly Property AF8c1Column() As DataColumn
            Get
                Return dcAF8c1
            End Get
        End Property

        Public ReadOnly Property AF8c2Column() As DataColumn
            Get
                Return dcAF8c2
            End Get
        End Property

        Public ReadOnly Property AF8c3Column() As DataColumn
            Get
                Return dcAF8c3
            End Get
        End Property

        Public ReadOnly Property AF8c4Column() As DataColumn
            Get
                Return dcAF8c4
            End Get
        End Property

        Public ReadOnly Property AF8c5Column() As DataColumn
            Get
                Return dcAF8c5
            End Get
        End Property

        Public ReadOnly Property AF8c6Column() As DataColumn
            Get
                Return dcAF8c6
            End Get
        End Property

        Public ReadOnly Property AF8c7Column() As DataColumn
            Get
                Return dcAF8c7
            End Get
        End Property

        Public ReadOnly Property AF8c8Column() As DataColumn
            Get
                Return dcAF8c8
            End Get
        End Property

        Public ReadOnly Property AF8c9Column() As DataColumn
            Get
                Return dcAF8c9
            End Get
        End Property

        Public ReadOnly Property AF8c10Column() As DataColumn
            Get
                Return dcAF8c10
            End Get
        End Property

        Public ReadOnly Property AF8c11Column() As DataColumn
            Get
                Return dcAF8c11
            End Get
        End Property

        Public ReadOnly Property AF8c12Column() As DataColumn
            Get
                Return dcAF8c12
            End Get
        End Property

        Public ReadOnly Property AF8c13Column() As DataColumn
            Get
                Return dcAF8c13
            End Get
        End Property

        Public ReadOnly Property AF10c1Column() As DataColumn
            Get
                Return dcAF10c1
            End Get
        End Property

        Public ReadOnly Property AF10c2Column() As DataColumn
            Get
                Return dcAF10c2
            End Get
        End Property

        Public ReadOnly Property AF11Column() As DataColumn
            Get
                Return dcAF11
            End Get
        End Property

        Public ReadOnly Property AF12Column() As DataColumn
            Get
                Return dcAF12
            End Get
        End Property

        Public ReadOnly Property AF13c1Column() As DataColumn
            Get
                Return dcAF13c1
            End Get
        End Property

        Public ReadOnly Property AF13c2Column() As DataColumn
            Get
                Return dcAF13c2
            End Get
        End Property

        Public ReadOnly Property AF14c1Column() As DataColumn
            Get
                Return dcAF14c1
            End Get
        End Property

        Public ReadOnly Property AF14c2Column() As DataColumn
            Get
                Return dcAF14c2
            End Get
        End Property

        Public ReadOnly Property AF20Column() As DataColumn
            Get
                Return dcAF20
            End Get
        End Property

        Public ReadOnly Property AF21Column() As DataColumn
            Get
                Return dcAF21
            End Get
        End Property

        Public ReadOnly Property AF22Column() As DataColumn
            Get
                Return dcAF22
            End Get
        End Property

        Public ReadOnly Property AF23Column() As DataColumn
            Get
                Return dcAF23
            End Get
        End Property

        Public ReadOnly Property AF24Column() As DataColumn
            Get
                Return dcAF24
            End Get
        End Property

        Public ReadOnly Property AF25Column() As DataColumn
            Get
                Return dcAF25
            End Get
        End Property

        Public ReadOnly Property AF26c1Column() As DataColumn
            Get
                Return dcAF26c1
            End Get
        End Property

        Public ReadOnly Property AF26c2Column() As DataColumn
            Get
                Return dcAF26c2
            End Get
        End Property

        Public ReadOnly Property AF27Column() As DataColumn
            Get
                Return dcAF27
            End Get
        End Property

        Public ReadOnly Property AF28Column() As DataColumn
            Get
                Return dcAF28
            End Get
        End Property

        Public ReadOnly Property AF29Column() As DataColumn
            Get
                Return dcAF29
            End Get
        End Property

        Public ReadOnly Property AF30Column() As DataColumn
            Get
                Return dcAF30
            End Get
        End Property

        Public ReadOnly Property AF31Column() As DataColumn
            Get
                Return dcAF31
            End Get
        End Property

        Public ReadOnly Property AF32Column() As DataColumn
            Get
                Return dcAF32
            End Get
        End Property

        Public ReadOnly Property AF33Column() As DataColumn
            Get
                Return dcAF33
            End Get
        End Property

        Public ReadOnly Property AF34Column() As DataColumn
            Get
                Return dcAF34
            End Get
        End Property

        ''' <summary>
        ''' Messaggi and the mail, state and archive accessors below are plain column accessors like
        ''' the rest; none of them checks or converts anything.
        ''' </summary>
        Public ReadOnly Property MessaggiColumn() As DataColumn
            Get
                Return dcMessaggi
            End Get
        End Property

        Public ReadOnly Property MailInviataImpTelColumn() As DataColumn
            Get
                Return dcMailInviataImpTel
            End Get
        End Property

        ''' <summary>
        ''' The accessors whose names end in _C form a group only by name. Nothing in the table
        ''' links them, and each returns its own separate field.
        ''' </summary>
        Public ReadOnly Property Tipo_CColumn() As DataColumn
            Get
                Return dcTipo_C
            End Get
        End Property

        Public ReadOnly Property CodFis_CColumn() As DataColumn
            Get
                Return dcCodFis_C
            End Get
        End Property

        Public ReadOnly Property SubIns_CColumn() As DataColumn
            Get
                Return dcSubIns_C
            End Get
        End Property

        Public ReadOnly Property ParIva_CColumn() As DataColumn
            Get
                Return dcParIva_C
            End Get
        End Property

        Public ReadOnly Property DatVarOmn_CColumn() As DataColumn
            Get
                Return dcDatVarOmn_C
            End Get
        End Property

        Public ReadOnly Property OraVarOmn_CColumn() As DataColumn
            Get
                Return dcOraVarOmn_C
            End Get
        End Property

        Public ReadOnly Property Denom_CColumn() As DataColumn
            Get
                Return dcDenom_C
            End Get
        End Property

        Public ReadOnly Property Nome_CColumn() As DataColumn
            Get
                Return dcNome_C
            End Get
        End Property

        Public ReadOnly Property Telefono_CColumn() As DataColumn
            Get
                Return dcTelefono_C
            End Get
        End Property

        Public ReadOnly Property Fax_CColumn() As DataColumn
            Get
                Return dcFax_C
            End Get
        End Property

        Public ReadOnly Property EMail_CColumn() As DataColumn
            Get
                Return dcEMail_C
            End Get
        End Property

        Public ReadOnly Property DatNas_CColumn() As DataColumn
            Get
                Return dcDatNas_C
            End Get
        End Property

        Public ReadOnly Property Sesso_CColumn() As DataColumn
            Get
                Return dcSesso_C
            End Get
        End Property

        Public ReadOnly Property CodComNas_CColumn() As DataColumn
            Get
                Return dcCodComNas_C
            End Get
        End Property

        Public ReadOnly Property ComNas_CColumn() As DataColumn
            Get
                Return dcComNas_C
            End Get
        End Property

        Public ReadOnly Property ProNas_CColumn() As DataColumn
            Get
                Return dcProNas_C
            End Get
        End Property

        Public ReadOnly Property NatGiu_CColumn() As DataColumn
            Get
                Return dcNatGiu_C
            End Get
        End Property

        ''' <summary>
        ''' Var_, Ctrl and Sta accessors come in Data, Ora and SiglaOp triplets by name. They are
        ''' independent columns, so keeping a triplet consistent is up to the code that writes the
        ''' rows.
        ''' </summary>
        Public ReadOnly Property Var_DataColumn() As DataColumn
            Get
                Return dcVar_Data
            End Get
        End Property

        Public ReadOnly Property Var_OraColumn() As DataColumn
            Get
                Return dcVar_Ora
            End Get
        End Property

        Public ReadOnly Property Var_SiglaOpColumn() As DataColumn
            Get
                Return dcVar_SiglaOp
            End Get
        End Property

        Public ReadOnly Property DatCtrlColumn() As DataColumn
            Get
                Return dcDatCtrl
            End Get
        End Property

        Public ReadOnly Property OraCtrlColumn() As DataColumn
            Get
                Return dcOraCtrl
            End Get
        End Property

        Public ReadOnly Property SiglaOpCtrlColumn() As DataColumn
            Get
                Return dcSiglaOpCtrl
            End Get
        End Property

        Public ReadOnly Property Data_StaColumn() As DataColumn
            Get
                Return dcData_Sta
            End Get
        End Property

        Public ReadOnly Property Ora_StaColumn() As DataColumn
            Get
                Return dcOra_Sta
            End Get
        End Property

        Public ReadOnly Property SiglaOp_StaColumn() As DataColumn
            Get
                Return dcSiglaOp_Sta
            End Get
        End Property

        Public ReadOnly Property DatVarFornColumn() As DataColumn
            Get
                Return dcDatVarForn
            End Get
        End Property

        Public ReadOnly Property OraVarFornColumn() As DataColumn
            Get
                Return dcOraVarForn
            End Get
        End Property

        Public ReadOnly Property SiglaOp_ScaColumn() As DataColumn
            Get
                Return dcSiglaOp_Sca
            End Get
        End Property

        Public ReadOnly Property Cognome_CColumn() As DataColumn
            Get
                Return dcCognome_C
            End Get
        End Property

        Public ReadOnly Property UfficioCompColumn() As DataColumn
            Get
                Return dcUfficioComp
            End Get
        End Property

        Public ReadOnly Property AF32DovutaColumn() As DataColumn
            Get
                Return dcAF32Dovuta
            End Get
        End Property

        Public ReadOnly Property AF32VersataColumn() As DataColumn
            Get
                Return dcAF32Versata
            End Get
        End Property

        Public ReadOnly Property StatoMessaggi74Column() As DataColumn
            Get
                Return dcStatoMessaggi74
            End Get
        End Property

        Public ReadOnly Property StatoOTPImpTelIva74Column() As DataColumn
            Get
                Return dcStatoOTPImpTelIva74
            End Get
        End Property

        Public ReadOnly Property StatoArch74Column() As DataColumn
            Get
                Return dcStatoArch74
            End Get
        End Property

        Public ReadOnly Property StatoArchImpegno74Column() As DataColumn
            Get
                Return dcStatoArchImpegno74
            End Get
        End Property

        Public ReadOnly Property DatVarArch74Column() As DataColumn
            Get
                Return dcDatVarArch74
            End Get
        End Property

        Public ReadOnly Property OraVarArch74Column() As DataColumn
            Get
                Return dcOraVarArch74
            End Get
        End Property

        Public ReadOnly Property SiglaOpArch74Column() As DataColumn
            Get
                Return dcSiglaOpArch74
            End Get
        End Property

        Public ReadOnly Property Pubblica74Column() As DataColumn
            Get
                Return dcPubblica74
            End Get
        End Property

        Public ReadOnly Property Notifica74Column() As DataColumn
            Get
                Return dcNotifica74
            End Get
        End Property

        ''' <summary>
        ''' FindByKey passes Sys_NumArc and Sys_Identity as the second and third values of its key
        ''' array, after ChiavePadre.
        ''' </summary>
        Public ReadOnly Property Sys_NumArcColumn() As DataColumn
            Get
                Return dcSys_NumArc
            End Get
        End Property

        Public ReadOnly Property Sys_IdentityColumn() As DataColumn
            Get
                Return dcSys_Identity
            End Get
        End Property

        Public ReadOnly Property Sys_NumDicColumn() As DataColumn
            Get
                Return dcSys_NumDic
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Counts every row in the Rows collection. That includes rows marked Deleted and not yet
        ''' removed by AcceptChanges, so the figure can exceed the number of rows still holding live
        ''' data.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                ' Assigning to the property name sets the value returned, just as Return would.
                Count = Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' This is the default property, so table(i) yields a typed row. The index is a position in
        ''' Rows, and an out-of-range index throws. The cast succeeds for rows this table builds,
        ''' because NewRowFromBuilder creates only _IVA_056Row instances.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As _IVA_056Row
            Get
                Return CType(Me.Rows(index), _IVA_056Row)
            End Get
        End Property

        ''' <summary>
        ''' MyBase.Clone copies the schema but not the data, and creates the copy as an instance of
        ''' this same type, which is why the CType succeeds. InitVars then runs on the copy before
        ''' it is returned, so that setup is applied to the new table and not to the source.
        ''' </summary>
        Public Overrides Function Clone() As DataTable
            Dim tmp As _IVA_056DataTable
            tmp = CType(MyBase.Clone, _IVA_056DataTable)
            ' Skipping this call would leave the copy's per-instance setup undone while its schema
            ' already matches the source.
            tmp.InitVars()
            Return tmp
        End Function

        ''' <summary>
        ''' NewRow builds the row through NewRowFromBuilder, so the cast always succeeds. The row
        ''' carries this table's schema and column defaults but stays detached until Add_IVA_056Row
        ''' or Rows.Add inserts it, so Count and FindByKey do not see it before then.
        ''' </summary>
        Public Function New_IVA_056Row() As _IVA_056Row
            New_IVA_056Row = CType(Me.NewRow, _IVA_056Row)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out at once rather than leaving it marked Deleted, so no
        ''' pending deletion remains for a later update to the data source. It throws if the row is
        ''' not in this table's collection.
        ''' </summary>
        Public Sub Remove_IVA_056Row(ByVal row As _IVA_056Row)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Rows.Add appends the row, marks it Added and enforces the table's constraints. It throws
        ''' if the row already belongs to a table or breaks a unique, key or non-null rule.
        ''' </summary>
        Public Sub Add_IVA_056Row(ByVal row As _IVA_056Row)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Enumerates Rows directly, so For Each over the table yields DataRow objects that are
        ''' _IVA_056Row instances, including any marked Deleted.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, whether through NewRow or while loading
        ''' data, so every row in the table is an _IVA_056Row. The casts in Item, New_IVA_056Row and
        ''' FindByKey depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _IVA_056Row(builder)
        End Function

        ''' <summary>
        ''' Tells DataTable the row type, so the row arrays it creates internally, such as those
        ''' returned by Select, are typed as _IVA_056Row.
        ''' </summary>
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_IVA_056Row)
        End Function

        ''' <summary>
        ''' Rows.Find matches the array by position against the table's primary key columns. For
        ''' this lookup to mean what its parameters say, the key needs exactly three columns ordered
        ''' as ChiavePadre, Sys_NumArc, Sys_Identity. With no primary key Find throws, and a wrong
        ''' value count also throws. When nothing matches, Find returns Nothing and the cast passes
        ''' it through, so callers must test for Nothing. For example, FindByKey(k, a, 7) returns
        ''' the row whose three key columns hold k, a and 7.
        ''' </summary>
        Public Function FindByKey(ByVal ChiavePadre As String, ByVal Sys_NumArc As String, ByVal Sys_Identity As Int32) As _IVA_056Row
            Return CType(Me.Rows.Find(New Object() {ChiavePadre, Sys_NumArc, Sys_Identity}), _IVA_056Row)
        End Function

    End Class

#Region " Table DataRow Definitions "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class _IVA_056Row
        Inherits DataRowBase

        ''' <summary>
        ''' Marked Friend, so rows can be constructed only from within this assembly, as
        ''' NewRowFromBuilder does. The class carries DebuggerStepThrough, so the debugger steps
        ''' over this constructor and the property bodies below.
        ''' </summary>
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is available only after MyBase.New has run, so the table is stored here and
            ' not earlier. The cast holds because the builder comes from an _IVA_056DataTable, and
            ' every property below reads its column through this field.
            dtIVA_056 = CType(Me.Table, _IVA_056DataTable)
        End Sub

        ''' <summary>
        ''' Each string property indexes the row with a column object taken from the stored table
        ''' and passes the raw value plus the column name to GetFieldString. The setter passes the
        ''' current value, the new value and the name to SetField(Of String), so any null handling
        ''' or conversion comes from the base class. Indexing a row that is marked Deleted throws.
        ''' </summary>
        Public Property FLAG() As String
            Get
                Return GetFieldString(Me(dtIVA_056.FLAGColumn), dtIVA_056.FLAGColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.FLAGColumn), Value, dtIVA_056.FLAGColumn.ColumnName)
            End Set
        End Property

        Public Property DatVar() As String
            Get
                Return GetFieldString(Me(dtIVA_056.DatVarColumn), dtIVA_056.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.DatVarColumn), Value, dtIVA_056.DatVarColumn.ColumnName)
            End Set
        End Property

        Public Property OraVar() As String
            Get
                Return GetFieldString(Me(dtIVA_056.OraVarColumn), dtIVA_056.OraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.OraVarColumn), Value, dtIVA_056.OraVarColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Me(dtIVA_056.FlagEditColumn), dtIVA_056.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.FlagEditColumn), Value, dtIVA_056.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre is the value FindByKey passes first. A row is found by its value only when
        ''' the table's primary key starts with this column.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Me(dtIVA_056.ChiavePadreColumn), dtIVA_056.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.ChiavePadreColumn), Value, dtIVA_056.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property KeyRagSoc() As String
            Get
                Return GetFieldString(Me(dtIVA_056.KeyRagSocColumn), dtIVA_056.KeyRagSocColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.KeyRagSocColumn), Value, dtIVA_056.KeyRagSocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The properties ending in 74 here are ordinary string fields, except ImpTel74, which is
        ''' the only one that restricts its values.
        ''' </summary>
        Public Property CodCaf74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.CodCaf74Column), dtIVA_056.CodCaf74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.CodCaf74Column), Value, dtIVA_056.CodCaf74Column.ColumnName)
            End Set
        End Property

        Public Property PrgForn74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.PrgForn74Column), dtIVA_056.PrgForn74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.PrgForn74Column), Value, dtIVA_056.PrgForn74Column.ColumnName)
            End Set
        End Property

        Public Property ScaForn74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.ScaForn74Column), dtIVA_056.ScaForn74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.ScaForn74Column), Value, dtIVA_056.ScaForn74Column.ColumnName)
            End Set
        End Property

        Public Property DatConsegna74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.DatConsegna74Column), dtIVA_056.DatConsegna74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.DatConsegna74Column), Value, dtIVA_056.DatConsegna74Column.ColumnName)
            End Set
        End Property

        Public Property CodAnag_C() As String
            Get
                Return GetFieldString(Me(dtIVA_056.CodAnag_CColumn), dtIVA_056.CodAnag_CColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.CodAnag_CColumn), Value, dtIVA_056.CodAnag_CColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Unlike the other properties this one is a Short, read through GetFieldShort, and its
        ''' setter checks the value against a fixed list before writing.
        ''' </summary>
        Public Property ImpTel74() As Short

            Get
                Return GetFieldShort(Me(dtIVA_056.ImpTel74Column), dtIVA_056.ImpTel74Column.ColumnName)
            End Get

            Set(ByVal Value As Short)
                ' The check is a substring test on the text of the value. 4 gives "4", which is
                ' found, so it is written, while 3 gives "3", which is not found. Any value with
                ' two or more characters, such as 12 or -1, also fails, because the list never has
                ' two digits next to each other and has no minus sign. So only 0, 1, 2, 4 and 5
                ' pass.
                If Not "0|1|2|4|5".Contains(Value.ToString()) Then
                    ' MsgBox shows a modal dialog and blocks until the user closes it, so this
                    ' branch needs an interactive session. The message text is in Italian and
                    ' names the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ImpTel74 della tabella IVA_056", Value.ToString()))
                    ' Returning here leaves the stored value unchanged and raises no exception, so
                    ' a caller cannot tell from the call alone that the assignment was refused.
                    Return
                End If
                ' The write is reached only for an accepted value, which then goes through
                ' SetField(Of Short) with the column name, like the string fields.
                Me.SetField(Of Short)(Me(dtIVA_056.ImpTel74Column), Value, dtIVA_056.ImpTel74Column.ColumnName)
            End Set

        End Property

        Public Property ProtTel74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.ProtTel74Column), dtIVA_056.ProtTel74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.ProtTel74Column), Value, dtIVA_056.ProtTel74Column.ColumnName)
            End Set
        End Property

        Public Property ProgrTel74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.ProgrTel74Column), dtIVA_056.ProgrTel74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.ProgrTel74Column), Value, dtIVA_056.ProgrTel74Column.ColumnName)
            End Set
        End Property

        Public Property DicErr() As String
            Get
                Return GetFieldString(Me(dtIVA_056.DicErrColumn), dtIVA_056.DicErrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.DicErrColumn), Value, dtIVA_056.DicErrColumn.ColumnName)
            End Set
        End Property

        Public Property PronSta() As String
            Get
                Return GetFieldString(Me(dtIVA_056.PronStaColumn), dtIVA_056.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.PronStaColumn), Value, dtIVA_056.PronStaColumn.ColumnName)
            End Set
        End Property

        Public Property MailInviataArt74() As String
            Get
                Return GetFieldString(Me(dtIVA_056.MailInviataArt74Column), dtIVA_056.MailInviataArt74Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.MailInviataArt74Column), Value, dtIVA_056.MailInviataArt74Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Anno is stored as a String, so the caller must convert it before any year arithmetic,
        ''' and the setter checks neither range nor format.
        ''' </summary>
        Public Property Anno() As String
            Get
                Return GetFieldString(Me(dtIVA_056.AnnoColumn), dtIVA_056.AnnoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.AnnoColumn), Value, dtIVA_056.AnnoColumn.ColumnName)
            End Set
        End Property

        Public Property UffIva() As String
            Get
                Return GetFieldString(Me(dtIVA_056.UffIvaColumn), dtIVA_056.UffIvaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.UffIvaColumn), Value, dtIVA_056.UffIvaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Like most fields, Correttiva is written as given, with no list check of the kind
        ''' ImpTel74 applies.
        ''' </summary>
        Public Property Correttiva() As String
            Get
                Return GetFieldString(Me(dtIVA_056.CorrettivaColumn), dtIVA_056.CorrettivaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                Me.SetField(Of String)(Me(dtIVA_056.CorrettivaColumn), Value, dtIVA_056.CorrettivaColumn.ColumnName)
            End Set
        End Property

    End Class


#End Region


End Class
