''' <summary>
''' Main MDI window of the program. On load it reloads the employee code saved at exit when that
''' code is still a row of the Anagrafe table, then opens the anagrafe and resoconti forms inside
''' this frame and syncs the three flag checkboxes with the current career. The form-opening menu
''' items all go through ApriMaschera, which shows the form modally, disposes it and then refreshes
''' the anagrafe controls and the flags, so changes made in a dialog show at once. Save, backup and
''' restore items work on the current C_Anagrafe code. On closing, that code is stored through
''' ScrivePensSET only when FlagSalvaAlluscita is "S".
''' </summary>
Public Class MdiInizio

    ''' <summary>
    ''' Il costruttore non crea maschere figlie e non legge dati: MsgBar puo' creare questa
    ''' finestra durante l'avvio, prima che gli archivi siano caricati. Le maschere fisse
    ''' (anagrafe e resoconti) vengono mostrate qui, dopo il caricamento.
    ''' </summary>
    Private Sub MdiInizio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' riprende il dipendente salvato in uscita, come lo carica la scelta del dipendente
        Try
            ' In VB, Nothing compares as an empty string, so both an unset and an empty saved code
            ' skip the reload. Rows.Find needs a primary key on Anagrafe, otherwise it throws, and
            ' the Catch below reports it.
            If CodiceDipendeSalvatoInUscita > "" AndAlso Not DsArchivi.Tables("Anagrafe").Rows.Find(CodiceDipendeSalvatoInUscita) Is Nothing Then
                C_Anagrafe.CodiceDipende = CodiceDipendeSalvatoInUscita
                LeggeDipende(C_Anagrafe.CodiceDipende)
                ' Results computed for any earlier employee are dropped before the school-year
                ' filter list is rebuilt for the reloaded code.
                DsCalcoli.Clear()
                AggiornaAnniScolasticiFiltro(C_Anagrafe.CodiceDipende)
            End If
        Catch ex As Exception
            MostraErrore(ex, "Carica dipendente")
        End Try
        ' This runs even when the reload failed, so the windows open with whatever employee
        ' C_Anagrafe already holds. MdiParent is set before Show so each form opens inside this
        ' frame.
        FrmAnagrafe.MdiParent = Me
        FrmAnagrafe.Show()
        FrmResoconti.MdiParent = Me
        FrmResoconti.Show()
        ' Called after the reload, so the checkboxes reflect the reloaded career.
        AggiornaFlag()
        MsgBar("", 0)
    End Sub

    Private Sub MdiInizio_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' salvataggio in uscita: PensSET.dat ricorda il dipendente corrente
        If FlagSalvaAlluscita = "S" Then
            ' Whatever code is current, including one just set by Salva con nome, becomes the one
            ' reloaded at the next start.
            CodiceDipendeSalvatoInUscita = C_Anagrafe.CodiceDipende
            ScrivePensSET()
        End If
    End Sub

    ''' <summary>
    ''' Mostra una maschera come finestra modale e poi riallinea le maschere fisse
    ''' </summary>
    Private Sub ApriMaschera(ByVal Maschera As Form)
        ' A form shown with ShowDialog is hidden, not disposed, when it closes. Every caller
        ' passes a new instance, so disposing it here lets nothing leak.
        Using Maschera
            Maschera.ShowDialog(Me)
        End Using
        ' The dialog may have changed the current employee or its career, hence the refresh of the
        ' anagrafe form and of the flags.
        FrmAnagrafe.AggiornaControlli()
        AggiornaFlag()
    End Sub

    ''' <summary>
    ''' Le caselle mostrano i flag di calcolo della carriera del dipendente corrente
    ''' </summary>
    Private Sub AggiornaFlag()
        CkFlagPreruolo.Checked = C_Anagrafe.Carriera.FlagPreruolo
        CkFlagRicostruzioneCarriera.Checked = C_Anagrafe.Carriera.FlagRicostruzioneCarriera
        CkFlagScattiBiennali.Checked = C_Anagrafe.Carriera.FlagCalcoloScattiBiennali
    End Sub

    ''' <summary>
    ''' Calcola gli stipendi della carriera: carriera, riepilogo importi, importi mensili e
    ''' stipendio del mese scelto nell'anagrafe
    ''' </summary>
    Friend Sub CalcolaStipendiCarriera()
        ' With no pre-role career rows, the career without role is computed first. Each later step
        ' returns False to stop the chain, so a failing step skips the following ones and the
        ' success message.
        If DsCalcoli.CarrieraRuoloReligione.Rows.Count = 0 Then C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo("")
        If AggiornaCarriera(DsCalcoli.DatiCarriera) = False Then Exit Sub
        ' Emptied before recomputing, so the summary never keeps rows from an earlier run.
        DsCalcoli.RiepilogoImportiStipendi.Clear()
        If CalcolaRiepilogoStipendi(DsCalcoli.RiepilogoImportiStipendi) = False Then Exit Sub
        If CalcolaStipendiMensili() = False Then Exit Sub
        If CalcolaStipendio() = False Then Exit Sub
        MsgBar("Calcolo stipendi effettuato", 0)
    End Sub

    Private Sub MnuScegli_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuScegli.Click
        ApriMaschera(New FrmScegliDipende)
    End Sub

    Private Sub MnuSalva_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuSalva.Click
        ' The message appears only when SalvaDipende returns True.
        If SalvaDipende(C_Anagrafe.CodiceDipende, "", 0) Then MsgBar("Dati memorizzati", 0)
    End Sub

    Private Sub MnuSalvaConNome_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuSalvaConNome.Click
        ' Cancel on InputBox returns an empty string, so it exits below. For example, " abc "
        ' becomes "ABC".
        Dim NuovoCodice As String = InputBox("Codice con cui salvare il dipendente", "Salva con nome").Trim.ToUpper
        If NuovoCodice = "" Then Exit Sub
        ' The current code switches to the new one only when the save succeeds, and panel 2 of the
        ' status bar then shows it.
        If SalvaDipende(NuovoCodice, C_Anagrafe.CodiceDipende.ToUpper, 1) Then
            C_Anagrafe.CodiceDipende = NuovoCodice
            BarraStato.Panels(2).Text = C_Anagrafe.CodiceDipende
            MsgBar("Dati memorizzati", 0)
        End If
    End Sub

    Private Sub MnuBackupXls_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuBackupXls.Click
        EffettuaBackupArchivi("", "XLS")
    End Sub

    Private Sub MnuBackupXml_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuBackupXml.Click
        EffettuaBackupArchivi("", "XML")
    End Sub

    Private Sub MnuRipristina_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuRipristina.Click
        LeggeBackupArchivi(C_Anagrafe.CodiceDipende)
    End Sub

    Private Sub MnuTabelle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuTabelle.Click
        ApriMaschera(New FrmTabelle)
    End Sub

    Private Sub MnuEsci_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuEsci.Click
        ' Close raises FormClosing, so leaving from the menu also saves the current code,
        ' according to the flag.
        Me.Close()
    End Sub

    Private Sub MnuServiziPreruolo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuServiziPreruolo.Click
        ApriMaschera(New FrmServiziPreuroloReligione)
    End Sub

    Private Sub MnuRiepilogoPreruolo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuRiepilogoPreruolo.Click
        ApriMaschera(New FrmRiepioloServiziPreruolo)
    End Sub

    Private Sub MnuDatiUtili_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuDatiUtili.Click
        ApriMaschera(New FrmDatiUtiliPreruoloReligione)
    End Sub

    Private Sub MnuDataRicostruzione_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuDataRicostruzione.Click
        ApriMaschera(New FrmDataRicostruzioneCarriera)
    End Sub

    Private Sub MnuDataTitolo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuDataTitolo.Click
        ApriMaschera(New FrmDataTitoloStudi)
    End Sub

    Private Sub MnuScatti_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuScatti.Click
        ApriMaschera(New FrmScattiStipendiPreruolo)
    End Sub

    Private Sub MnuCarrieraPreruolo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuCarrieraPreruolo.Click
        ApriMaschera(New FrmCarrieraCompletaSenzaRuolo)
    End Sub

    Private Sub MnuRicostruzione_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuRicostruzione.Click
        ApriMaschera(New FrmRicostruzioneCarrieraReligione)
    End Sub

    Private Sub MnuServiziRuolo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuServiziRuolo.Click
        ApriMaschera(New FrmServiziRuolo)
    End Sub

    Private Sub MnuRiepilogoStipendi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuRiepilogoStipendi.Click
        ApriMaschera(New FrmRiepilogoStipendi)
    End Sub

    Private Sub MnuCalcolaStipendi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MnuCalcolaStipendi.Click
        CalcolaStipendiCarriera()
    End Sub

End Class
