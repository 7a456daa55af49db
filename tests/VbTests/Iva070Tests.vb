Public Class Iva070Tests

    ' The import reads the parameters row 070 through its properties, which hand the column (not
    ' the cell) to the field helpers, and copies F24SoloVers into every new return
    ' (DoapTraIva.ScriviDatiMessage.cs, _InsDatiDefaultCheckList).
    <Fact>
    Public Sub Row070ReturnsTheValuesStoredInItsTable()
        Dim ds As New Bridator.Iva.Base.Serv_Persistenza.dsIVA_070()
        Dim dt = ds._IVA_070
        Dim dr As DataRow = dt.NewRow()
        dr(dt.ChiavePadreColumn) = "070"
        dr(dt.F24SoloVersColumn) = 1S
        dr(dt.CheckConversioneColumn) = 1S
        dt.Rows.Add(dr)
        dt.AcceptChanges()

        Dim dr070 = dt(0)
        Assert.Equal(1S, dr070.F24SoloVers)
        Assert.Equal(1S, dr070.CheckConversione)

        Dim dr088 = New Bridator.Iva.Base.Serv_Persistenza.dsAnagraficaIva()._IVA_088.New_IVA_088Row()
        dr088.ConsideraVersato = dr070.F24SoloVers
        Assert.Equal(1S, CShort(dr088("ConsideraVersato")))
    End Sub

End Class
