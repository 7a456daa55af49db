Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class dsTmpTraIva
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

#Region " Code generato dalla finestra di progettazione di Dataset. "

    Partial Public Class X802DatDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Builds the table under the fixed name X802Dat, with its columns.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X802Dat")
            InitClass()

            '--- In questa sezione sono stati inseriti i valori da inizializzare come richiesto

            NomeDatabase = ""
            OrdineAggiornamento = 0

        End Sub
        ''' <summary>
        ''' Only the given table's name reaches the base constructor, and InitClass is not called
        ''' here, unlike in the no-argument constructor.
        ''' </summary>
        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)

            '--- In questa sezione sono stati inseriti i valori da inizializzare come richiesto

            NomeDatabase = ""
            OrdineAggiornamento = 0

        End Sub

    End Class

#End Region

End Class
