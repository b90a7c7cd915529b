''' <summary>
''' Shows, saves or deletes one worker's date in the shared DateCarriera table, found by the
''' worker's code with motivation code 170. Loading fills the checkbox and date box from the first
''' matching row. Saving edits that row or adds one, sends the table to the database through the
''' shared adapter, then copies the entered text into the in-memory career. Deleting marks the
''' matching rows, clears the form and the in-memory value, then sends the table the same way.
''' </summary>
Public Class FrmDataRicostruzioneCarriera
    Private Sub CmdChiudi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmDataRicostruzioneCarriera_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Verifica se in DateCarriera è presente la data con codice motivazione 170
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim Riga() As DataRow
        ' Select returns an empty array when no row matches, which leads to the Else branch that
        ' clears the form.
        Riga = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and CodiceMOtivazione = '170'")
        If Riga.Length > 0 Then
            CkSiRicostruzione.Checked = True


            Dim dt As Date
            ' Only the first match is read, so any further matching rows are ignored here.
            dt = Riga(0)("datacorrente")

            ' The short date uses the current culture, the same culture TryParse uses on save, so
            ' a shown value parses back unchanged.
            Me.MtxtDataRichiestaRicostruzioneCarriera.Text = dt.ToShortDateString
        Else
            Me.CkSiRicostruzione.Checked = False
            Me.MtxtDataRichiestaRicostruzioneCarriera.Text = ""
        End If
    End Sub


    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        Dim dt As Date
        ' An empty or malformed box fails here and nothing is written.
        If Not DateTime.TryParse(MtxtDataRichiestaRicostruzioneCarriera.Text, dt) Then
            MsgBox("Valore Data Non Corretta", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        Dim Riga() As DataRow
        Riga = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and CodiceMOtivazione = '170'")
        Try
            'POSSIBILE UN SOLO RECORD IN DATE CARRIERA CON QUESTO CODICE MOTIVAZIONE, QUINDI FACCIO RECORD.ADD oppure RECORD.EDIT
            If Riga.Length > 0 Then
                ' Editing the row leaves it Modified, so the adapter update below issues an UPDATE
                ' for it.
                Riga(0)("Datacorrente") = dt
                Riga(0)("CkFornito") = True
            Else
                ' AGGIUNGO IL RECORD
                Dim RigaNew As DataRow = VbAvvioCarriera.DsArchivi.DateCarriera.NewRow
                RigaNew.Item("CodiceLavoratore") = VbAvvioCarriera.C_Anagrafe.CodiceDipende
                RigaNew.Item("Datacorrente") = dt
                RigaNew.Item("CodiceMOtivazione") = 170
                RigaNew.Item("CkFornito") = True
                ' The added row is in Added state, so the update below inserts it.
                VbAvvioCarriera.DsArchivi.DateCarriera.Rows.Add(RigaNew)
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva Data")
        End Try

        'messo in comune il salvataggio vista appartenenza a tabella
        Try
            VbAvvioCarriera.CnArcDip.Open()
            ' Update sends every pending change in DateCarriera. AcceptChanges then resets row
            ' states so a later save does not send them again.
            VbAvvioCarriera.DaDateCarriera.Update(VbAvvioCarriera.DsArchivi, "DateCarriera")
            VbAvvioCarriera.DsArchivi.DateCarriera.AcceptChanges()

            '' 04/12/2007 caso in cui potrebbero esserci state modifiche dell'ultima ora
            VbAvvioCarriera.C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = Me.MtxtDataRichiestaRicostruzioneCarriera.Text

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva Data")
        Finally
            ' Closing in Finally means the shared connection is closed even when Open or Update
            ' throws.
            VbAvvioCarriera.CnArcDip.Close()
        End Try

    End Sub

    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click
        Dim RigaNew As DataRow
        ' Elimina i record DateCarriera per gestire possibile riuscribilità del microdato
        Dim Riga() As DataRow
        Riga = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and CodiceMOtivazione = '170'")
        For Each RigaNew In Riga
            ' Delete only marks rows as Deleted, which lets the adapter update below send the
            ' matching DELETE statements.
            RigaNew.Delete()
        Next
        Me.CkSiRicostruzione.Checked = False
        Me.MtxtDataRichiestaRicostruzioneCarriera.Text = ""
        ' anche la carriera in memoria perde la data
        VbAvvioCarriera.C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = ""
        'messo in comune il salvataggio vista appartenenza a tabella
        Try
            VbAvvioCarriera.CnArcDip.Open()
            VbAvvioCarriera.DaDateCarriera.Update(VbAvvioCarriera.DsArchivi, "DateCarriera")
            VbAvvioCarriera.DsArchivi.DateCarriera.AcceptChanges()
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva Data")
        Finally
            VbAvvioCarriera.CnArcDip.Close()
        End Try
    End Sub
End Class
