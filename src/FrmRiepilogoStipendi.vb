''' <summary>
''' Shows a summary of salary amounts held in the shared table
''' VbAvvioCarriera.DsCalcoli.RiepilogoImportiStipendi, filling it through
''' VbCarriera.CalcolaRiepilogoStipendi only when it has no rows. One binding source sorted by
''' DataCorrente feeds both the navigator and the grid. Each change of current row looks up the name
''' for that row's CodiceMotivazione and shows it in BdnMotivazione.
''' </summary>
Public Class FrmRiepilogoStipendi
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmRiepilogoStipendi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The table is computed only when empty, so rows already in the shared dataset are reused
        ' when the form opens again.
        If VbAvvioCarriera.DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0 Then
            VbCarriera.CalcolaRiepilogoStipendi(VbAvvioCarriera.DsCalcoli.RiepilogoImportiStipendi)
        End If

        BdsRiepilogoImporti.DataSource = VbAvvioCarriera.DsCalcoli.RiepilogoImportiStipendi
        ' Sorting the binding source orders the grid and navigator by date without reordering the
        ' table's own rows.
        BdsRiepilogoImporti.Sort = "DataCorrente ASC"
        BdnRiepilogoImporti.BindingSource = BdsRiepilogoImporti
        ' Columns are not generated, so the grid shows only the columns defined on it.
        GrdRiepilogoStipendi.AutoGenerateColumns = False
        GrdRiepilogoStipendi.DataSource = BdsRiepilogoImporti

    End Sub

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim StampaImporti As New ClsStampaTabella
        ' Sorting the default view and then copying it with ToTable gives ClsStampaTabella a
        ' separate table in date order.
        VbAvvioCarriera.DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "DataCorrente ASC"
        StampaImporti.TabellaDati = VbAvvioCarriera.DsCalcoli.RiepilogoImportiStipendi.DefaultView.ToTable

        StampaImporti.Nometabella = "RiepilogoImportiStipendi"
    End Sub

    Private Sub CmdEsposrta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEsposrta.Click

    End Sub

    Private Sub BdsRiepilogoImporti_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BdsRiepilogoImporti.PositionChanged
        Dim Codice As Object
        Dim NomeMotivazione As String

        ' Senza righe (creazione della maschera, tabella svuotata dal ricalcolo) non c'e' riga corrente
        If BdsRiepilogoImporti.Current Is Nothing Then Exit Sub
        ' With a DataTable as source, Current is a DataRowView, so the column is read by name.
        Codice = BdsRiepilogoImporti.Current("CodiceMotivazione")


        NomeMotivazione = VBLeggeImporti.TrovaNomeMotivazione(Codice)
        BdnMotivazione.Text = NomeMotivazione
    End Sub


    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        ' Recalculation is left to MdiInizio.CalcolaStipendiCarriera.
        MdiInizio.CalcolaStipendiCarriera()
    End Sub
End Class
