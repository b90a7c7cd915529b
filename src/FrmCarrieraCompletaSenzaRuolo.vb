''' <summary>
''' Shows and edits the career settings of the current record. On load it recomputes the valid
''' pre-role years and fills the date field and the three flag checkboxes from the career object. It
''' also binds the grid to DsCalcoli.CarrieraRuoloReligione, computing that table first if it is
''' empty. Edits the user makes to a flag or the date are written back to the career object and
''' mirrored on the matching MdiInizio checkboxes. A date change clears the table and recalculates
''' it. Calcola reruns the calculation and reports the outcome in the status bar.
''' </summary>
Public Class FrmCarrieraCompletaSenzaRuolo
    ''' <summary>
    ''' Set once when the form is created; Load reads C_Anagrafe directly for the flags, while the
    ''' other methods go through this field.
    ''' </summary>
    Dim F_Anagrafe As ClsAnagrafe = C_Anagrafe
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmCarrieraPreruolo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.AggiornaAnniValidiPreruolo()
        MtxtDataRichiestaRicostruzioneCarriera.Text = F_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera

        ' AndAlso means the calculation runs only when the table is still empty. If it fails, Load
        ' exits before the checkboxes and the grid are set.
        If DsCalcoli.CarrieraRuoloReligione.Rows.Count = 0 AndAlso C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo("") = False Then
            MsgBox("Impossibile Aggiornare la carriera", MsgBoxStyle.Critical + vbOKOnly, "AggiornaCarriera")
            Exit Sub
        End If
        'visualizza la carriera
        CkFlagPreruolo.Checked = C_Anagrafe.Carriera.FlagPreruolo
        CkFlagRicostruzioneCarriera.Checked = C_Anagrafe.Carriera.FlagRicostruzioneCarriera
        CkFlagScattiBiennali.Checked = C_Anagrafe.Carriera.FlagCalcoloScattiBiennali
        ' Only the columns defined on the grid are shown, not one per table column.
        GrdCarriera.AutoGenerateColumns = False
        GrdCarriera.DataSource = DsCalcoli.CarrieraRuoloReligione
    End Sub
    Private Sub Valore_Cambiato(ByVal sender As Object, ByVal e As System.EventArgs) Handles CkFlagPreruolo.CheckedChanged, CkFlagRicostruzioneCarriera.CheckedChanged, CkFlagScattiBiennali.CheckedChanged, MtxtDataRichiestaRicostruzioneCarriera.TextChanged
        ' Ignores changes not made by the user on the focused control, so the assignments in Load
        ' do not write back or trigger a recalculation.
        If sender.focused = False Then Exit Sub
        Try
            Select Case sender.name
                Case "CkFlagPreruolo"
                    F_Anagrafe.Carriera.FlagPreruolo = CkFlagPreruolo.Checked
                    MdiInizio.CkFlagPreruolo.Checked = F_Anagrafe.Carriera.FlagPreruolo

                Case "CkFlagRicostruzioneCarriera"
                    F_Anagrafe.Carriera.FlagRicostruzioneCarriera = CkFlagRicostruzioneCarriera.Checked
                    MdiInizio.CkFlagRicostruzioneCarriera.Checked = F_Anagrafe.Carriera.FlagRicostruzioneCarriera
                Case "CkFlagScattiBiennali"
                    F_Anagrafe.Carriera.FlagCalcoloScattiBiennali = CkFlagScattiBiennali.Checked
                    MdiInizio.CkFlagScattiBiennali.Checked = F_Anagrafe.Carriera.FlagCalcoloScattiBiennali

                Case "MtxtDataRichiestaRicostruzioneCarriera"
                    Dim ndata As Date
                    F_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = MtxtDataRichiestaRicostruzioneCarriera.Text
                    EtiDataRicostruzioneCarriera.Text = F_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
                    'se è cambiata la data richiesta
                    'anche perche se la data è cambiata allora rifa i conti se fisso cancello inoltre la lista dei calcoli che serve per recuperare le run date e gli anni preruolo validi
                    DsCalcoli.CarrieraRuoloReligione.Clear()
                    ' An incomplete entry, such as a half-typed mask, leaves the table empty until
                    ' a full valid date is entered.
                    If Date.TryParse(MtxtDataRichiestaRicostruzioneCarriera.Text, ndata) Then
                        Call AggiornaAnniValidiPreruolo()
                        F_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo("")
                    End If
            End Select
        Catch Ex As FormatException
        Catch ex2 As Exception
            ' Reports any other failure with the name of the control that raised it.
            MostraErrore(ex2, "Inserimento dati " & sender.name)
        End Try
    End Sub

    Private Sub CmdDataRicostruzione_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        FrmDataRicostruzioneCarriera.ShowDialog()
        EtiDataRicostruzioneCarriera.Text = F_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
        ' The result is not checked here, unlike in CmdCalcola.
        F_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo("")
    End Sub
    Private Sub CmdCalcola_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click

        If F_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo("") = False Then
            ' On failure the status panel shows the career object's DatoErrore text; on success it
            ' shows "Pronto".
            BarraStato.Panels("DatoErrore").Text = F_Anagrafe.Carriera.DatoErrore
        Else
            BarraStato.Panels("DatoErrore").Text = "Pronto"
        End If

    End Sub

    ''' <summary>
    ''' Counts the valid pre-role years from 1 Jan 1900 up to the requested date, stores the count
    ''' in AnniPreruolo and shows the date and the count in the labels. It returns True in every
    ''' case.
    ''' </summary>
    Private Function AggiornaAnniValidiPreruolo() As Boolean
        'recupera gli anni validi da motlpicare
        Dim xDatainiziale As Date = New Date(1900, 1, 1)
        With F_Anagrafe.Carriera
            Dim datafinale As Date = .DataRichiestaRicostruzioneCarriera
            Dim annipreruolo As Integer = NumeroAnniPreruoloValidi(xDatainiziale, datafinale)
            .DataRichiestaRicostruzioneCarriera = datafinale
            F_Anagrafe.Carriera.AnniPreruolo = annipreruolo
            EtiDataRicostruzioneCarriera.Text = F_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
            EtiAnniPreruolo.Text = F_Anagrafe.Carriera.AnniPreruolo.ToString
        End With
        Return True
    End Function

    Private Sub CmdStampa_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        Dim QDirectory As New ClsStampaTabella

        ' Passes the same table the grid shows, together with its name, to the print helper.
        QDirectory.TabellaDati = DsCalcoli.CarrieraRuoloReligione
        QDirectory.Nometabella = "CarrieraRuoloReligione"
    End Sub


End Class
