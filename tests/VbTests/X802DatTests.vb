Public Class X802DatTests

    ' The import reads IVADAT and ANAGRA column by column by ExtLenCampoOrg and checks the file
    ' length against RetLenTab, so the widths of a new dataset's tables must add up to it.
    <Fact>
    Public Sub RecordWidthsAddUpToRetLenTab()
        Dim ds As New RALNELIA.Iva.Base.Serv_PerSysTracont.dsTmpTraIva()
        Dim keys() As String = {"ExtTipoCampoOrg", "ExtLenCampoOrg", "ExtLenDec", "ExtTipoValidita", "ExtDescrizioneOrg"}
        For Each dt As Object In New Object() {ds.X802Dat, ds.X801Anagra}
            Dim total As Integer = 0
            For Each dc As DataColumn In dt.Columns
                For Each k As String In keys
                    Assert.True(dc.ExtendedProperties.Contains(k), dc.ColumnName & " " & k)
                Next
                total += CInt(dc.ExtendedProperties("ExtLenCampoOrg"))
            Next
            Assert.Equal(CInt(dt.RetLenTab), total)
        Next
        Assert.Equal(747, ds.X802Dat.Columns.Count)
    End Sub

End Class
