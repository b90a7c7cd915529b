' Edits a worker's pre-role service rows (school year, role, days, hours, flags) held in the
' shared DataSet table DatiUtiliPreruoloReligione, through one BindingSource that feeds both the
' grid and the detail controls. The constructor wires the bindings. Load filters the rows to the
' current worker, makes sure the worker code is stored, fills the toolbar year list and computes
' the summary labels. Save, delete and clear-all each send changes through a data adapter on a
' connection opened and closed around the call, accept them, then rebuild the year list and
' labels. The toolbar filter combines the worker code with the chosen year's date range.
Imports System.data.oledb
Public Class FrmDatiUtiliPreruoloReligione

    ''' <summary>
    ''' Holds the years that have data for this worker, shown in the toolbar combo. It starts with
    ''' the structure of TabAnniFiltro but no rows, and AggiornaFiltroAnni refills it.
    ''' </summary>
    Dim TabellaFiltroAnni As New DataTable
    ''' <summary>
    ''' Single binding source shared by the grid, the navigator and every detail control, so moving
    ''' its position changes them all together.
    ''' </summary>
    Dim BdsDatiUtiliPreRuolo As New BindingSource
    ''' <summary>
    ''' Date range of the year picked in the toolbar combo. The 1900 value means no year has been
    ''' picked yet, and AggiornaFiltro only adds a date range when the start is later than it.
    ''' </summary>
    Dim DatainizioAnnoscolastico As Date = #1/1/1900#
    Dim DataFineAnnoScolastico As Date = #1/1/1900#

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try
            ' Bindings are set up before the handlers are attached, so filling the lists does not
            ' trigger the handlers.
            InizializzaBinding()
            AddHandler BdsDatiUtiliPreRuolo.PositionChanged, AddressOf BdsDatiUtiliPreRuolo_CambiaPosizione
            AddHandler BdsDatiUtiliPreRuolo.CurrentChanged, AddressOf BdsDatiCambia_Current
        Catch ex As Exception
            MostraErrore(ex, "Legge Preruolo Inizializza Binding")
        End Try

    End Sub

    Private Sub BdsDatiUtiliPreRuolo_CambiaPosizione(sender As Object, e As System.EventArgs)

        If BdsDatiUtiliPreRuolo.Count > 0 And BdsDatiUtiliPreRuolo.Position >= 0 Then

        ElseIf (BdsDatiUtiliPreRuolo.Position > -1) Then

        End If
    End Sub

    Private Sub BdsDatiCambia_Current(sender As Object, e As System.EventArgs)


    End Sub

    Private Sub InizializzaBinding()
        Try
            ' Clone copies only the columns, so the toolbar combo stays empty until
            ' AggiornaFiltroAnni adds rows.
            TabellaFiltroAnni = VbAvvioCarriera.TabAnniFiltro.Clone

            Dim v As DataView
            ' A separate DataView is used so that the role filter and sort do not change the
            ' shared TabMansione table or its default view.
            v = New DataView(VbAvvioCarriera.DsArchivi.Tables("TabMansione"))
            v.RowFilter = ("TipoContratto = 1") 'solo contratto Supplent annuale che comporta carriera
            v.Sort = "C_NomeMansione"
            CmbMansione.DisplayMember = "C_NomeMansione"
            CmbMansione.ValueMember = "CodiceMansione"
            ' DisplayMember and ValueMember are set before DataSource, so the list binds once with
            ' the right columns.
            CmbMansione.DataSource = v
            'inizializza comboboxdell'anno scolastico
            CmbAnnoScolastico.DisplayMember = "Annoscolastico"
            CmbAnnoScolastico.ValueMember = "CodiceAnno"

            CmbAnnoScolastico.DataSource = VbAvvioCarriera.DsArchivi.Tables("AnniScolastici")


            BdnAnniScolastici.ComboBox.DisplayMember = "Annoscolastico"
            BdnAnniScolastici.ComboBox.ValueMember = "CodiceAnno"
            BdnAnniScolastici.ComboBox.DataSource = TabellaFiltroAnni

            ' The grid, the navigator and the detail controls all read from this one table through
            ' BdsDatiUtiliPreRuolo.
            BdsDatiUtiliPreRuolo.DataSource = VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione
            BdnPreruoloReligione.BindingSource = BdsDatiUtiliPreRuolo
            'Binds GridView
            GrdDatiUtiliPreruolo.AutoGenerateColumns = False
            GrdDatiUtiliPreruolo.DataSource = BdsDatiUtiliPreRuolo

            'Binds diretti
            MTxtGiorni.DataBindings.Add("Text", BdsDatiUtiliPreRuolo, "Giorni")
            MTxtOrarioSvolto.DataBindings.Add("Text", BdsDatiUtiliPreRuolo, "OrarioSvolto")

            CkPossessoTitoloPerInsegnare.DataBindings.Add("Checked", BdsDatiUtiliPreRuolo, "PossessoTitolo")
            CKValidoCarriera.DataBindings.Add("Checked", BdsDatiUtiliPreRuolo, "ValidoCarriera")
            CKRagioniStrutturali.DataBindings.Add("Checked", BdsDatiUtiliPreRuolo, "RagioniStrutturali")

            ' Binding SelectedValue writes the chosen year and role codes into the current row.
            ' Picking an item in either combo therefore changes the row's CodiceAnno or
            ' CodiceMansione.
            CmbAnnoScolastico.DataBindings.Add("SelectedValue", BdsDatiUtiliPreRuolo, "CodiceAnno")
            CmbMansione.DataBindings.Add("SelectedValue", BdsDatiUtiliPreRuolo, "CodiceMansione")
            EtiC_Motivazione.DataBindings.Add("Text", BdsDatiUtiliPreRuolo, "C_Motivazione")

        Catch ex As Exception
            MostraErrore(ex, "Inizializza binding")
        End Try
    End Sub

    ''' <summary>
    ''' Runs once when the form opens. The filter and sort are applied first, so the row count and
    ''' the last-row position below refer only to this worker's rows.
    ''' </summary>
    Private Sub FrmDatiUtiliPreruolo_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        'controlla se ldatore valido anno
        Dim DataRichiestaCarriera As Date = VbAvvioCarriera.C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
        Dim DataInizioPreruolo As Date = VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore
        Dim CodiceDipente As String = VbAvvioCarriera.C_Anagrafe.CodiceDipende

        ' The worker code is concatenated into a LIKE pattern with no wildcards, so in practice it
        ' matches rows whose code equals it.
        BdsDatiUtiliPreRuolo.Filter = "CodiceLavoratore like '" & CodiceDipente & "'"
        BdsDatiUtiliPreRuolo.Sort = "CodiceAnno ASC"

        ' If the worker code is already stored, nothing more is needed. Otherwise SalvaDipende is
        ' tried, and a failure closes the form.
        If VbGestioneArchivi.ControllaMemorizzazioneCodice(VbAvvioCarriera.C_Anagrafe.CodiceDipende) Then

        ElseIf Not VbGestioneArchivi.SalvaDipende(VbAvvioCarriera.C_Anagrafe.CodiceDipende, "", 0) Then
            Me.Close()

        End If
        ' Builds the toolbar year list from the rows this worker already has.
        AggiornaFiltroAnni(VbAvvioCarriera.C_Anagrafe.CodiceDipende)

        ' Delete stays disabled until a row header is clicked.
        CmdElimina.Enabled = False
        'se non ci sono record apre nuovo record
        If BdsDatiUtiliPreRuolo.Count = 0 Then
            AggiungiNuovo()
        Else
            'altrimenti visualizza l'ultimo record
            BdsDatiUtiliPreRuolo.Position = (BdsDatiUtiliPreRuolo.Count - 1)
        End If
        ' The supplied date is shown only when it is not DataErrata and its year is before 2080.
        ' Any other value shows NESSUNA.
        If (VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloFornita <> VbAvvioCarriera.C_Anagrafe.DataErrata) And VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloFornita.Year < 2080 Then
            EtiDataInizioPossessoTitoloFornita.Text = VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloFornita.ToShortDateString
        Else
            EtiDataInizioPossessoTitoloFornita.Text = "NESSUNA"
        End If
        ' 1900 marks a date that was never set, so the label keeps its designer text in that case.
        If DataRichiestaCarriera <> #1/1/1900# Then
            EtiDataRichiestaRicostruzioneCarriera.Text = DataRichiestaCarriera.ToShortDateString
        End If
        If DataInizioPreruolo <> #1/1/3000# Then
            EtiDataInizioPossessoTitoloFornita.Text = DataInizioPreruolo.ToShortDateString
        End If
        AggiornaEtiPreruolo()

    End Sub

    'controlli cambiamento controllo
    Private Sub Controllo_Lascia(sender As Object, e As System.EventArgs) Handles CmbMansione.Leave, MTxtOrarioSvolto.Leave, MTxtGiorni.Leave, CmbAnnoScolastico.Leave, CKRagioniStrutturali.Leave, CkPossessoTitoloPerInsegnare.Leave, CKValidoCarriera.Leave
        ' Late-bound on sender, so each control listed in Handles must expose a BackColor
        ' property. A control leaving focus turns blue, and the Enter handler below turns it
        ' green.
        sender.backcolor = System.Drawing.Color.Blue
    End Sub
    Private Sub Controllo_Enter(sender As Object, e As System.EventArgs) Handles CmbMansione.Enter, MTxtOrarioSvolto.Enter, MTxtGiorni.Enter, CmbAnnoScolastico.Enter, CKRagioniStrutturali.Enter, CkPossessoTitoloPerInsegnare.Enter, CKValidoCarriera.Enter
        sender.backcolor = System.Drawing.Color.Green
    End Sub
    'gestisce l'interruzione
    Private Sub Tasto_Giu(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MTxtOrarioSvolto.KeyDown, CmbMansione.KeyDown, MTxtGiorni.KeyDown, CmbAnnoScolastico.KeyDown, CKRagioniStrutturali.KeyDown, CkPossessoTitoloPerInsegnare.KeyDown, CKValidoCarriera.KeyDown

        ' Control names are compared as strings, so renaming CKRagioniStrutturali or
        ' CmbAnnoScolastico in the designer breaks the wrap-around jumps below.
        Dim NomeCorrente As String = sender.name
        Dim KeyCode As Integer = e.KeyValue

        ' Key value 13 is Enter. Plain Enter moves forward and Ctrl+Enter moves back.
        ' SuppressKeyPress stops the key from reaching the control.
        If KeyCode = 13 Then
            If e.Control = False Then
                e.SuppressKeyPress = True
                ' The tab order wraps inside the data fields. Forward from the last checkbox goes
                ' to the year combo, and backward from the year combo goes to that checkbox.
                If NomeCorrente = "CKRagioniStrutturali" Then
                    CmbAnnoScolastico.Focus()
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Else
                e.SuppressKeyPress = True
                If NomeCorrente = "CmbAnnoScolastico" Then
                    CKRagioniStrutturali.Focus()
                Else
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the valid-for-career flag from the number of days typed in.
    ''' </summary>
    Private Sub MTxtGiorni_TextChanged(sender As Object, e As System.EventArgs) Handles MTxtGiorni.TextChanged
        ' The check only runs while the box has focus. Text set by the binding when the user moves
        ' between rows therefore does not overwrite the stored flag.
        If sender.focused = False Then Exit Sub
        Try
            ' Converting the text to an integer throws on non-numeric text, and the Catch then
            ' clears the flag.
            Dim Giorni As Integer = sender.text
            ' The test is strictly greater than 180. For example, 181 days sets the flag, while
            ' 180 days clears it.
            If Giorni > 180 Then
                CKValidoCarriera.Checked = True
            Else
                CKValidoCarriera.Checked = False
            End If

        Catch ex As Exception
            CKValidoCarriera.Checked = False
        End Try
    End Sub

    ''' <summary>
    ''' The checked state and the colour are toggled by hand: red means the year filter is on, beige
    ''' means off. The filter is then reapplied with the new state.
    ''' </summary>
    Private Sub BdnCkFiltro_Click(sender As Object, e As System.EventArgs) Handles BdnCkFiltro.Click
        If BdnCkFiltro.Checked = False Then
            BdnCkFiltro.Checked = True
            BdnCkFiltro.BackColor = Color.Red
        Else
            BdnCkFiltro.Checked = False
            BdnCkFiltro.BackColor = Color.Beige
        End If
        AggiornaFiltro()
    End Sub

    'legge l'anno scolastico 
    Private Sub BdnCkFiltro_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BdnAnniScolastici.SelectedIndexChanged
        ' SelectedItem is a row of TabellaFiltroAnni, so its DataInizio and DataFine columns give
        ' the date range that AggiornaFiltro uses.
        If sender.name = "BdnAnniScolastici" Then
            DatainizioAnnoscolastico = BdnAnniScolastici.SelectedItem("DataInizio")
            DataFineAnnoScolastico = BdnAnniScolastici.SelectedItem("DataFine")
            BdnDataInizio.Text = DatainizioAnnoscolastico.ToShortDateString()
            BdnDataFine.Text = DataFineAnnoScolastico.ToShortDateString
        End If
        ' The filter is reapplied even when the year filter is off. In that case AggiornaFiltro
        ' keeps only the worker condition.
        AggiornaFiltro()
    End Sub

    Private Sub CmdChiudi_Click(sender As System.Object, e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        ' Discards uncommitted edits on the current row and lets the user add a row again.
        BdsDatiUtiliPreRuolo.CancelEdit()
        CmdNuovo.Enabled = True
    End Sub

    Private Sub CmdElimina_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdElimina.Click
        Dim scelta As Integer
        ' The button is disabled again at once, so each deletion needs a new row-header click.
        CmdElimina.Enabled = False
        Dim Messaggio As String = "Elimino il record corrente. Continuo?"

        Dim titolo As String = "Attenzione"
        Const tipo = vbYesNo
        scelta = MsgBox(Messaggio, tipo, titolo)
        If scelta = vbNo Then
            Exit Sub
        End If

        Try
            Dim Riga As Integer
            Riga = BdsDatiUtiliPreRuolo.Position
            ' Deletes the current row from the table and marks it for deletion. The adapter's
            ' Update then sends that deletion, and AcceptChanges removes the deleted row from the
            ' DataSet.
            BdsDatiUtiliPreRuolo.RemoveAt(Riga)
            VbAvvioCarriera.CnArcDip.Open()
            VbAvvioCarriera.DaDatiUtiliPreruolo.Update(VbAvvioCarriera.DsArchivi, "DatiUtiliPreruoloReligione")
            VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione.AcceptChanges()
            AggiornaAnniScolasticiFiltro(VbAvvioCarriera.C_Anagrafe.CodiceDipende)


            If BdsDatiUtiliPreRuolo.Count = 0 Then
                ' With no rows left, the detail panel is disabled so the fields cannot be edited
                ' without a current row.
                PanelTesto.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            ' The connection is closed in Finally, so it closes whether Update succeeds or throws.
            VbAvvioCarriera.CnArcDip.Close()
        End Try

        ' The year list and labels are rebuilt even after a failed deletion, so they match what
        ' the DataSet now holds.
        AggiornaFiltroAnni(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
        AggiornaEtiPreruolo()

    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click

        Try
            ' Stamps the current worker's code on the row being saved. If there is no current row,
            ' indexing Current throws, the error is shown and nothing is saved.
            If BdsDatiUtiliPreRuolo.Current("CodiceLavoratore").ToString <> VbAvvioCarriera.C_Anagrafe.CodiceDipende Then
                BdsDatiUtiliPreRuolo.Current("CodiceLavoratore") = VbAvvioCarriera.C_Anagrafe.CodiceDipende
            End If
        Catch ex As Exception
            MostraErrore(ex, "Salva dato")
            Exit Sub
        End Try

        ' Validation runs after the worker code is stamped, because its checks read the current
        ' row.
        If Not controlloValori() Then
            Exit Sub
        End If


        Try
            ' Mono non riporta nella riga, alla fine della modifica, i controlli legati che non hanno
            ' avuto il fuoco (.NET sì): Valido Carriera lo spunta il codice dai giorni
            CKValidoCarriera.DataBindings("Checked").WriteValue()
            ' EndEdit moves the control values into the DataRow. Without it, the adapter's Update
            ' would not see the pending edits.
            BdsDatiUtiliPreRuolo.EndEdit()

            VbAvvioCarriera.CnArcDip.Open()
            VbAvvioCarriera.DaDatiUtiliPreruolo.Update(VbAvvioCarriera.DsArchivi, "DatiUtiliPreruoloReligione")
            ' AcceptChanges marks the saved rows unchanged, so the next Update does not send them
            ' again.
            VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione.AcceptChanges()

            GrdDatiUtiliPreruolo.Refresh()
            CmdNuovo.Enabled = True

            AggiornaAnniScolasticiFiltro(VbAvvioCarriera.C_Anagrafe.CodiceDipende)

        Catch ex As Exception

            ' On failure, any edit still pending on the current row is dropped. Changes that
            ' EndEdit had already committed stay in the DataSet.
            BdsDatiUtiliPreRuolo.CancelEdit()
            MostraErrore(ex, "Salva Dati Utili Preruolo")

        Finally
            VbAvvioCarriera.CnArcDip.Close()
        End Try
        ' These run after the connection is closed and whether or not the save worked, so the year
        ' list, motivations and labels reflect the DataSet as it is.
        AggiornaFiltroAnni(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
        AggiornaMotivazioneDatiUtili(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
        AggiornaEtiPreruolo()
    End Sub

    Private Sub CmdAggiornaDati_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAggiornaDati.Click
        ' Labels are recomputed last, after the motivations and title flags have been updated, so
        ' they reflect both.
        AggiornaMotivazioneDatiUtili(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
        AggiornaPossessoTitolo()
        AggiornaEtiPreruolo()

    End Sub
    Private Sub CmdNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNuovo.Click
        AggiungiNuovo()

    End Sub

    Private Sub CmdAzzera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAzzera.Click
        'elimina tutti icampi che rispettono il filtro
        Dim scelta As Integer

        Dim Messaggio As String = "Elimino tutti i record. Continuo?"

        Dim titolo As String = "Attenzione"

        Const tipo = vbYesNo
        scelta = MsgBox(Messaggio, tipo, titolo)
        If scelta = vbNo Then Exit Sub

        Try

            Dim DataFiltro As String
            Dim Filtro As String
            Dim rows() As DataRow
            Dim i As Integer

            DataFiltro = VbAvvioCarriera.C_Anagrafe.CodiceDipende
            ' The same worker condition as in Load, so only this worker's rows are deleted and
            ' other workers' rows in the table stay untouched.
            Filtro = "CodiceLavoratore like '" & DataFiltro & "'"

            rows = VbAvvioCarriera.DsArchivi.Tables!DatiUtiliPreruoloReligione.Select(Filtro)
            For i = 0 To rows.Length - 1
                Dim row As DataRow = rows(i)
                ' Delete only marks each row. The adapter's Update below sends all the deletions
                ' in one call.
                row.Delete()
            Next i

            Try 'prova ad aggiornare il dataset

                ' The connection is opened only when it is closed, and Finally closes it in every
                ' case.
                If VbAvvioCarriera.CnArcDip.State = ConnectionState.Closed Then VbAvvioCarriera.CnArcDip.Open()

                ' Table name lookup in a DataSet ignores case when the name is unique, so this
                ' spelling reaches the same table as in the other handlers.
                VbAvvioCarriera.DaDatiUtiliPreruolo.Update(VbAvvioCarriera.DsArchivi, "DatiUtiliPreRuoloreligione")

            Catch DuplicaException As DuplicateNameException

                ' RejectChanges restores the rows marked deleted, so a failed update leaves the
                ' worker's data in the DataSet.
                VbAvvioCarriera.DsArchivi.Tables.Item("DatiUtiliPreruoloreligione").RejectChanges()
                MostraErrore(DuplicaException, "")

            Catch ex As Exception
                VbAvvioCarriera.DsArchivi.Tables.Item("DatiUtiliPreruoloreligione").RejectChanges()
                MostraErrore(ex, "")
            Finally
                VbAvvioCarriera.CnArcDip.Close()
            End Try
            ' AcceptChanges here discards the deleted rows from the DataSet once the adapter has
            ' sent them; if the adapter failed, the rows were restored in the Catch above.
            VbAvvioCarriera.DsArchivi.Tables.Item("DatiUtiliPreruoloreligione").AcceptChanges

            If BdsDatiUtiliPreRuolo.Count = 0 Then
                PanelTesto.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally


        End Try
        AggiornaFiltroAnni(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
        AggiornaEtiPreruolo()

        ' The panel and the New button are re-enabled after the rebuild, even when no rows remain,
        ' so a first row can be added straight away.
        PanelTesto.Enabled = True
        CmdNuovo.Enabled = True

    End Sub

    Private Sub CmdStampaDatiUtili_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaDatiUtili.Click
        ' Setting RowFilter on DefaultView changes the table's shared default view, and the filter
        ' stays in place after this handler returns.
        Dim FiltroStampa As String = "codicelavoratore like '" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "'"

        VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione.DefaultView.RowFilter = FiltroStampa

        Dim N As New ClsStampaTabella
        ' ToTable copies only the rows that pass the view's filter into a new, separate table.
        N.TabellaDati = VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione.DefaultView.ToTable
        N.Nometabella = "DatiUtiliPreruoloReligione"
    End Sub

    Private Sub GrdDatiUtiliPreruolo_RowHeaderMouseClick(sender As Object, e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles GrdDatiUtiliPreruolo.RowHeaderMouseClick
        ' Focus is late-bound and returns whether the grid took focus. Delete is enabled only when
        ' it did.
        If sender.focus Then
            CmdElimina.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Mono non solleva RowHeaderMouseClick e non porta la riga corrente su quella dell'intestazione
    ''' cliccata (.NET sì): lo si fa qui dal clic sulla griglia
    ''' </summary>
    Private Sub GrdDatiUtiliPreruolo_MouseClick(sender As Object, e As MouseEventArgs) Handles GrdDatiUtiliPreruolo.MouseClick
        Dim Punto As DataGridView.HitTestInfo = GrdDatiUtiliPreruolo.HitTest(e.X, e.Y)
        If Punto.Type <> DataGridViewHitTestType.RowHeader Then Exit Sub
        ' The hit-test row index is used directly as the binding position. The grid displays
        ' BdsDatiUtiliPreRuolo rows in the same order.
        BdsDatiUtiliPreRuolo.Position = Punto.RowIndex
        ' The header-click handler does not read its event argument, so Nothing is passed.
        GrdDatiUtiliPreruolo_RowHeaderMouseClick(sender, Nothing)
    End Sub
#Region "Ausiliarie"
    ''' <summary>
    ''' Starts a new row for the current worker. New and Delete stay disabled until Save or Cancel
    ''' re-enables New.
    ''' </summary>
    Private Sub AggiungiNuovo()
        Try
            ' Drops any half-filled row first, so at most one pending new row exists at a time.
            BdsDatiUtiliPreRuolo.CancelEdit()
            BdsDatiUtiliPreRuolo.AddNew()
            ' Mono non porta la posizione sulla riga aggiunta (.NET sì): nella vista è l'ultima
            BdsDatiUtiliPreRuolo.Position = BdsDatiUtiliPreRuolo.Count - 1
            CmdElimina.Enabled = False
            CmdNuovo.Enabled = False
            ' Focus goes to the year combo, the first field in the Enter key loop.
            CmbAnnoScolastico.Focus()

        Catch ex As System.ArgumentNullException
            MostraErrore(ex, "Nuovo periodo")
        Catch ex As Exception
            MostraErrore(ex, "Nuovo periodo")
        End Try
    End Sub

    ''' <summary>
    ''' Returns False at the first check that fails, after showing its message. Any exception during
    ''' the checks also returns False, with two messages.
    ''' </summary>
    Private Function ControlloValori() As Boolean
        Try
            If VbAvvioCarriera.C_Anagrafe.CodiceDipende = "" Then
                MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            ' Val reads leading digits and returns 0 for empty text. For example, "" is rejected
            ' and "12x" counts as 12.
            If Val(MTxtGiorni.Text) <= 0 Then
                MsgBox("Impossibile non sono stati indicati i giorni", MsgBoxStyle.Critical, "Attenzione")
                MTxtGiorni.Focus()
                Return False
            End If
            ' A DBNull code turns into an empty string, so a row whose year or role was never
            ' picked is rejected.
            If BdsDatiUtiliPreRuolo.Current("CodiceAnno").ToString = "" Then
                MsgBox("Manca l'anno scolastico", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            If BdsDatiUtiliPreRuolo.Current("CodiceMansione").ToString = "" Then
                MsgBox("Manca la mansione", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If

            ' This second check reads the bound Giorni value in the row, not the text box.
            If BdsDatiUtiliPreRuolo.Current("Giorni") <= 0 Then
                MsgBox("Mancano i giorni", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If

        Catch ex As Exception
            MostraErrore(ex, "Controllo Errore")
            MsgBox("Errori nei dati, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Once a row with the title flag is met, every later row gets the flag too.
    ''' </summary>
    Private Sub AggiornaPossessoTitolo()
        Try

            Dim TrovatoTitolo As Boolean = False
            Dim v As DataView
            Dim RowV As DataRowView
            v = New DataView(VbAvvioCarriera.DsArchivi.Tables("DatiutiliPreruoloReligione"))
            v.RowFilter = "codicelavoratore = '" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "'"
            ' The rows must be ordered by year code, because the flag is passed forward to later
            ' years only. For example, flags F, T, F, F by year become F, T, T, T.
            v.Sort = "CodiceAnno ASC"

            For Each RowV In v

                Try
                    If TrovatoTitolo = True Then
                        ' Changes go only into the DataSet. This method calls no adapter Update,
                        ' so they reach the database only when a later save sends them.
                        RowV("PossessoTitolo") = True
                    ElseIf RowV("PossessoTitolo") = True Then

                        TrovatoTitolo = True

                    End If

                Catch ex As Exception
                    MostraErrore(ex, "Aggiorna Filtro Anni")
                End Try
            Next
        Catch ex As Exception
            VbAvvioCarriera.MsgBar(ex.ToString, 0)
        End Try
    End Sub
    'funzione che aggiorna l'etichetta preruolo
    Private Sub AggiornaEtiPreruolo()
        Try
            ' Both labels are cleared first, so a failure below leaves them blank rather than
            ' showing stale values.
            EtiDataInizioPossessoTitoloRilevata.Text = ""
            EtiAnniPreruolo.Text = ""
            Dim NumeroAnni As Integer
            Dim DataPossesso As Date
            'esegue la funzione che calcola gli anni validi in base al filtro possesso titolo

            NumeroAnni = NumeroAnniPreruoloValidi(CType(#1/1/1900#, DateTime), CType(#1/1/1900#, DateTime))

            ' The computed count is stored on the worker's Carriera object as well as shown, so
            ' other code reading AnniPreruolo sees the same value.
            VbAvvioCarriera.C_Anagrafe.Carriera.AnniPreruolo = NumeroAnni
            EtiAnniPreruolo.Text = VbAvvioCarriera.C_Anagrafe.Carriera.AnniPreruolo.ToString

            'esegue la funzione che calcola la prima data utile per il possesso titolo
            DataPossesso = DataInizialePossessotitolo(VbAvvioCarriera.C_Anagrafe.CodiceDipende)

            ' The detected title date is shown only when it is later than the start of 2000.
            ' Otherwise the label stays blank.
            If Not IsNothing(DataPossesso) And DataPossesso > #1/1/2000# Then
                EtiDataInizioPossessoTitoloRilevata.Text = DataPossesso.ToShortDateString
            End If
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna etichette preruolo")
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid filter from the worker code, adding the year range when the toolbar filter
    ''' is on. It returns False only if the BindingSource rejects the filter.
    ''' </summary>
    Private Function AggiornaFiltro() As Boolean
        'esegue la funzione di aggiornamento
        BdsDatiUtiliPreRuolo.CancelEdit()

        Dim Filtro As String
        Dim CodiceLavoratore As String = VbAvvioCarriera.C_Anagrafe.CodiceDipende

        Filtro = "codicelavoratore like '" & CodiceLavoratore & "'"
        BdsDatiUtiliPreRuolo.RemoveFilter()
        If BdnCkFiltro.Checked = False Then
            Filtro = "codicelavoratore like '" & CodiceLavoratore & "'"
        Else
            If DatainizioAnnoscolastico > #1/1/1900# Then
                ' DataColumn expressions need dates between # signs in month/day/year form, hence
                ' the invariant culture. Only rows that both start and end inside the chosen year
                ' pass.
                Filtro = "codicelavoratore like '" & CodiceLavoratore & "' and C_DataInizio >= #" & DatainizioAnnoscolastico.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and C_DataFine <= #" & DataFineAnnoScolastico.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                ' Mono, quando il filtro accorcia la lista, rilegge la riga corrente prima di
                ' riportarvi la posizione (.NET no) e lascia griglia e campi fermi: si parte dalla
                ' prima riga
                BdsDatiUtiliPreRuolo.Position = 0
            End If
        End If

        Try
            BdsDatiUtiliPreRuolo.Filter = (Filtro)
        Catch ex As Exception
            MostraErrore(ex, "Aggiunge Filtro")
            Return False
        End Try
        Return True
    End Function

    'effettua un controllo e modifica il filtro per far apparirele date di possesso titolo sui rispettivi anni scolastici
    Private Sub AggiornaFiltroAnni(ByVal CodiceDipende As String)
        Try
            ' The list is emptied before each rebuild. Each of the worker's rows whose year code
            ' exists in AnniScolastici adds one entry, so two rows in the same year give two
            ' entries.
            TabellaFiltroAnni.Clear()
            Dim Anno As Integer
            Dim Annoscolastico As String
            Dim rowTabAnni() As DataRow
            Dim rowTabDati As DataRow
            Dim rRowAggiunta As DataRow
            For Each rTabDati In VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione.Select("codicelavoratore = '" & CodiceDipende & "'")
                Try
                    ' CodiceAnno must convert to an integer. A row where it does not goes to the
                    ' inner Catch and is skipped, and the loop continues.
                    Anno = CType(rTabDati("CodiceAnno"), Integer)

                    Annoscolastico = "CodiceAnno = '" & CType(Anno, String) & "'"
                    rowTabAnni = VbAvvioCarriera.DsArchivi.Tables("AnniScolastici").Select(Annoscolastico)
                    ' se trova l'anno scolastico  lo aggiunge al filtro
                    If rowTabAnni.Length > 0 Then 'popola se c'è qualcosa
                        rRowAggiunta = TabellaFiltroAnni.NewRow

                        ' Only the four columns the toolbar combo and the year-change handler read
                        ' are copied from the matching AnniScolastici row.
                        rRowAggiunta("CodiceAnno") = rowTabAnni(0)("CodiceAnno")
                        rRowAggiunta("AnnoScolastico") = rowTabAnni(0)("AnnoScolastico")
                        rRowAggiunta("DataInizio") = rowTabAnni(0)("Datainizio")
                        rRowAggiunta("DataFine") = rowTabAnni(0)("DataFine")

                        TabellaFiltroAnni.Rows.Add(rRowAggiunta)
                    End If

                Catch ex As Exception
                    ShowError()
                End Try
            Next

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Filtro Anni")
        End Try
    End Sub

    Private Sub BakAggiornaFiltroAnni()
        Try
            TabellaFiltroAnni.Clear()
            Dim DataMemo As Date
            Dim Annoscolastico As String
            Dim rowTabAnni() As DataRow
            Dim rowTabDati As DataRow
            Dim rRowAggiunta As DataRow
            For Each rTabDati In VbAvvioCarriera.DsArchivi.Tables("DatiutiliPreruoloReligione").Select("codicelavoratore = '" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "'")
                Try
                    DataMemo = CType(rTabDati("C_DataFine"), Date)
                    'Criterio di ricerca aggiornato 31/102011
                    Annoscolastico = " DataInizio <= #" & DataMemo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and DataFine >= #" & DataMemo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                    rowTabAnni = VbAvvioCarriera.DsArchivi.Tables("AnniScolastici").Select(Annoscolastico)
                    ' se trova l'anno scolastico  lo aggiunge al filtro
                    If rowTabAnni.Length > 0 Then 'popola se c'è qualcosa
                        rRowAggiunta = TabellaFiltroAnni.NewRow

                        rRowAggiunta("CodiceAnno") = rowTabAnni(0)("CodiceAnno")
                        rRowAggiunta("AnnoScolastico") = rowTabAnni(0)("AnnoScolastico")
                        rRowAggiunta("datainizio") = rowTabAnni(0)("Datainizio")
                        rRowAggiunta("DataFine") = rowTabAnni(0)("DataFine")

                        TabellaFiltroAnni.Rows.Add(rRowAggiunta)
                    End If

                Catch ex As Exception
                    MostraErrore(ex, "Aggiorna Filtro")
                End Try
            Next

        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Filtro Anni")
        End Try
    End Sub

#End Region
End Class
