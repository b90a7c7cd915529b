Public Class ArchiviTest

    <Fact>
    Public Sub AvvioCaricaGliArchiviConChiaviETipi()
        AvviaSuArchivi()
        ' TabMansione dagli stipendi, con la chiave che Rows.Find richiede
        Assert.Equal("DCR", DsStipendi.Tables("TabMansione").Rows.Find(25)("TipoMansione"))
        Assert.IsType(Of Decimal)(DsStipendi.Tables("Stipendi").Rows(0)("Importo"))
        Assert.IsType(Of Date)(DsStipendi.Tables("QDateStipendi").Rows(0)("DataInizio"))
        Assert.True(DsStipendi.Tables("QDateVacaAumenti").Columns.Contains("TipoAumento"))
        ' le tabelle dei docenti e la chiave di TabMotivazione
        Assert.NotNull(DsArchivi.TabMotivazione.Rows.Find(170))
        Assert.Equal(1, DsArchivi.Anagrafe.PrimaryKey.Length)
        Assert.True(TabAnniFiltro.Columns.Contains("CodiceAnno"))
    End Sub

End Class
