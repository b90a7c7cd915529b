' Lets the user view, add, edit, delete and print one worker's pre-tenure service periods as a
' religion teacher. The rows are kept in the DsArchivi table ServiziPreruoloReligione and filtered
' by C_Anagrafe.CodiceDipende. One BindingSource drives the grid, the navigator and every bound
' control. Each time the position moves, TrovaAnnoPerData works out the school year of the row's
' start date. It stores that year's bounds in DataInizioAnnoCorrente and DataFineAnnoCorrente,
' which the end-date checks use later. Writing the year code into EtiCodiceAnno filters the totals
' grid to that year. Saving commits the row, sends it through DaServiziPreruoloReligione over
' CnArcDip, and then runs ValutaAnniPreruoloReligione again.
Option Explicit On

''' <summary>
''' The form shares its data with the module-level DsArchivi, DsCalcoli, C_Anagrafe and the CnArcDip
''' connection. It keeps no copy of its own.
''' </summary>
Public Class FrmServiziPreuroloReligione


    ''' <summary>
    ''' This is the single source of currency for the services grid, the navigator and all bound
    ''' controls. Its Filter always begins with the worker-code condition.
    ''' </summary>
    Private BdsServiziPreRuoloReligione As New BindingSource
    ''' <summary>
    ''' View over the DsCalcoli totals table. Its RowFilter is reset to the current school-year code
    ''' each time EtiCodiceAnno changes.
    ''' </summary>
    Private DvAnniPreruoloReligione As New DataView
    Private StampaDatiPreRuoloReligione As New Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Called after each save and by the Aggiorna button. A False result is reported as missing
    ''' pre-tenure data.
    ''' </summary>
    Private C_PreruoloDocReligione As New ClsPreruoloDocReligione
    ''' <summary>
    ''' Bounds of the school year picked in the navigator combo. While the start bound is still
    ''' 1/1/1900, AggiornaFiltro ignores the year condition.
    ''' </summary>
    Private DataInizioAnnoscolastico As Date = #1/1/1900#
    Private DataFineAnnoScolastico As Date = #1/1/1900#
    ''' <summary>
    ''' Bounds of the school year that holds the current start date. A value of 1/1/1900 means
    ''' unknown and switches off the matching end-date check, both while typing and in
    ''' ControlloValori.
    ''' </summary>
    Private DataFineAnnoCorrente As Date = #1/1/1900#
    Private DataInizioAnnoCorrente As Date = #1/1/1900#
    ''' <summary>
    ''' Date from which the teaching qualification is held. Date.MinValue means none, so
    ''' AggiungiNuovo never ticks the qualification box.
    ''' </summary>
    Private DataInPossessoTitolo As Date = Date.MinValue
    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        ' With a DataTable source the filter sits on the table's DefaultView, which is shared. It
        ' is cleared here so the view is not left filtered after the form closes.
        BdsServiziPreRuoloReligione.RemoveFilter()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The binding must be set up after InitializeComponent, because it uses the designer controls.
    ''' The position handler is attached only afterwards, so the position changes made while binding
    ''' is built do not run it. If binding fails, the error is shown and the handler is never
    ''' attached.
    ''' </summary>
    Public Sub New()

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        Try
            InizializzaBinding()
            AddHandler BdsServiziPreRuoloReligione.PositionChanged, AddressOf BdsServiziPreRuoloReligione_CambiaPosizione

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Legge Preruolo Inizializza Binding")

        End Try

        ' Aggiungere le eventuali istruzioni di inizializzazione

    End Sub

    ''' <summary>
    ''' For a row that has a start date, fills the current school-year bounds, the year code and the
    ''' year label. Setting EtiCodiceAnno.Text then refilters the totals grid through
    ''' EtiCodiceAnno_TextChanged.
    ''' </summary>
    Private Sub BdsServiziPreRuoloReligione_CambiaPosizione(sender As Object, e As EventArgs)
        Dim Annoscolastico As String = Nothing
        Dim CodiceAnno As String = Nothing
        ' .NET trattiene l'eccezione che la riga nuova, senza DataInizio, dà qui; Mono la lascia
        ' uscire dal cambio di posizione: la riga nuova lascia le etichette come sono
        If BdsServiziPreRuoloReligione.Current IsNot Nothing AndAlso IsDBNull(BdsServiziPreRuoloReligione.Current("DataInizio")) Then Exit Sub
        If BdsServiziPreRuoloReligione.Count > 0 And BdsServiziPreRuoloReligione.Position >= 0 Then
            Dim C_Contratto = BdsServiziPreRuoloReligione.Current
            ' The late-bound row value converts to Date here. The DBNull case has already left at
            ' the guard above.
            Dim DataInizio As Date = C_Contratto("DataInizio")
            ' The end-date checks go by the school year of the row now shown.
            TrovaAnnoPerData(DataInizio, DataInizioAnnoCorrente, DataFineAnnoCorrente, CodiceAnno, Annoscolastico)
            EtiCodiceAnno.Text = CodiceAnno
            EtiAnnoScolastico.Text = Annoscolastico
        Else
            ' When the list is empty, the labels are cleared. Because EtiCodiceAnno becomes empty,
            ' the totals filter fails to convert and stays removed.
            If BdsServiziPreRuoloReligione.Count = 0 Then
                EtiCodiceAnno.Text = ""
                EtiAnnoScolastico.Text = ""
            End If

        End If

    End Sub
    Private Sub InizializzaBinding()

        ' Each combo gets DisplayMember and ValueMember before DataSource, and every combo has its
        ' list before its SelectedValue binding is added below.
        CmbTipoNomina.DisplayMember = "Nomina"
        CmbTipoNomina.ValueMember = "CodiceTipoNomina"
        CmbTipoNomina.DataSource = DsArchivi.Tables("TipoNomina")
        CmbTipoScuola.DisplayMember = "Scuola"
        CmbTipoScuola.ValueMember = "CodiceTipoScuola"
        CmbTipoScuola.DataSource = DsArchivi.Tables("TipoScuola")
        Dim DvMansione As New DataView(DsArchivi.Tables("TabMansione"))
        ' The Mansione list offers only rows with TipoContratto = 1, sorted by display name.
        DvMansione.RowFilter = "TipoContratto = 1"
        DvMansione.Sort = "C_NomeMansione"
        CmbMansione.DisplayMember = "C_NomeMansione"
        CmbMansione.ValueMember = "CodiceMansione"
        CmbMansione.DataSource = DvMansione


        BdnAnniScolastici.ComboBox.DisplayMember = "Annoscolastico"
        BdnAnniScolastici.ComboBox.ValueMember = "CodiceAnno"
        BdnAnniScolastici.ComboBox.DataSource = TabAnniFiltro

        BdsServiziPreRuoloReligione.DataSource = DsArchivi.Tables("ServiziPreruoloReligione")

        ' With no wildcard, LIKE matches the code exactly. AggiornaFiltro rebuilds this same base
        ' condition.
        BdsServiziPreRuoloReligione.Filter = "CodiceLavoratore like '" & C_Anagrafe.CodiceDipende & "'"
        ' Ascending start order makes the last position the latest period. Load and AggiungiNuovo
        ' both rely on this to reach it.
        BdsServiziPreRuoloReligione.Sort = "DataInizio ASC"
        BdnPreruoloReligione.BindingSource = BdsServiziPreRuoloReligione

        GrdServiziPreruoloReligione.AutoGenerateColumns = False
        GrdServiziPreruoloReligione.DataSource = BdsServiziPreRuoloReligione

        ' Con Mono la data legata senza formato (con l'ora) si scompone nella maschera 00/00/0000:
        ' si lega la data breve, come la maschera la mostra con .NET
        MtxtDataIniziale.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "DataInizio", True, DataSourceUpdateMode.OnValidation, Nothing, "d")
        MtxtDataFinale.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "DataFine", True, DataSourceUpdateMode.OnValidation, Nothing, "d")

        MTxtOrarioSvolto.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "OrarioSvolto")
        CkPossessoTitoloPerInsegnare.DataBindings.Add("Checked", BdsServiziPreRuoloReligione, "PossessoTitolo")
        CKRagioniStrutturali.DataBindings.Add("Checked", BdsServiziPreRuoloReligione, "RagioniStrutturali")
        CmbTipoNomina.DataBindings.Add("SelectedValue", BdsServiziPreRuoloReligione, "CodiceTipoNomina")
        CmbTipoScuola.DataBindings.Add("SelectedValue", BdsServiziPreRuoloReligione, "CodiceTipoScuola")
        CmbMansione.DataBindings.Add("SelectedValue", BdsServiziPreRuoloReligione, "CodiceMansione")

        ' These labels are bound to the row's Anni, Mesi and Giorni columns.
        ' CambiaTestoDate_TextChanged overwrites their text from the dates, and the save writes it
        ' back to the row.
        EtiAnniCorrenti.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "Anni")
        EtiMesiCorrenti.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "Mesi")
        EtiGiorniCorrenti.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "Giorni")
        EtiOrarioMansione.DataBindings.Add("Text", BdsServiziPreRuoloReligione, "OrarioMansione")

        BdnAnniScolastici.ComboBox.DisplayMember = "Annoscolastico"
        BdnAnniScolastici.ComboBox.ValueMember = "CodiceAnno"
        BdnAnniScolastici.ComboBox.DataSource = TabAnniFiltro

        ' The totals view is ordered by start date, like the services list.
        DvAnniPreruoloReligione.Table = DsCalcoli.Tables("AnniPreruoloreligione")
        DvAnniPreruoloReligione.Sort = "DataInizio ASC"

        GrdAnniPreruoloReligione.AutoGenerateColumns = False
        GrdAnniPreruoloReligione.DataSource = DvAnniPreruoloReligione
    End Sub

    Private Sub FrmCarReligio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Se non c'è il salvataggio di almeno uno dei record di Anagrafe lo effettuo
        If Not ControllaMemorizzazioneCodice(C_Anagrafe.CodiceDipende) Then
            If Not SalvaDipende(C_Anagrafe.CodiceDipende, "", 0) Then
                MsgBox("E' necessario effettuare il salvataggio dei dati anagrafe", MsgBoxStyle.Critical, "Attenzione")
                Me.Close()
            End If
        End If
        ' Mansione code "25" takes the upper-school qualification date and "26" the elementary
        ' one. The value 1/1/3000 is treated as not held, which leaves DataInPossessoTitolo at
        ' MinValue.
        If (C_Anagrafe.Carriera.CodiceMansioneImmissione = "25") And (C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore <> #1/1/3000#) Then
            DataInPossessoTitolo = C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore

        ElseIf (C_Anagrafe.Carriera.CodiceMansioneImmissione = "26") And (C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare <> #1/1/3000#) Then
            DataInPossessoTitolo = C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare
        End If
        ' With no rows, a blank row is started so the form opens ready for input. Otherwise the
        ' totals and the school-year list are refreshed, and moving to the last row runs the
        ' position handler for the latest period.
        If BdsServiziPreRuoloReligione.Count = 0 Then
            BdsServiziPreRuoloReligione.AddNew()
        Else
            AggiornaAnniPreruolo()
            AggiornaAnniScolasticiFiltro(C_Anagrafe.CodiceDipende)
            BdsServiziPreRuoloReligione.Position = BdsServiziPreRuoloReligione.Count - 1
        End If

    End Sub

    ''' <summary>
    ''' Leaving any of the editable controls turns it blue and entering it turns it green. BackColor
    ''' is late-bound on sender, so any control type works.
    ''' </summary>
    Private Sub Controllo_Lascia(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles CmbMansione.Leave, CmbTipoNomina.Leave, MtxtDataIniziale.Leave, CKRagioniStrutturali.Leave, MTxtOrarioSvolto.Leave, CkPossessoTitoloPerInsegnare.Leave, MtxtDataFinale.Leave, CmbTipoScuola.Leave
        sender.backcolor = Color.Blue

    End Sub


    Private Sub Controllo_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles CmbTipoNomina.Enter, MtxtDataIniziale.Enter, CmbTipoScuola.Enter, MtxtDataFinale.Enter,
        MTxtOrarioSvolto.Enter, CkPossessoTitoloPerInsegnare.Enter, CmbMansione.Enter, CKRagioniStrutturali.Enter

        sender.backcolor = Color.Green
    End Sub
    ''' <summary>
    ''' Enter moves focus forward and Ctrl+Enter moves it back, each in tab order. The only
    ''' exception is the hours box and the Mansione combo, which jump straight to each other in both
    ''' directions. SuppressKeyPress keeps the control from also handling the Enter.
    ''' </summary>
    Private Sub Tasto_Giu(ByVal Sender As System.Object, ByVal E As System.Windows.Forms.KeyEventArgs) _
              Handles CmbTipoNomina.KeyDown, MtxtDataIniziale.KeyDown, CmbTipoScuola.KeyDown, MtxtDataFinale.KeyDown, MTxtOrarioSvolto.KeyDown,
              CkPossessoTitoloPerInsegnare.KeyDown, CmbMansione.KeyDown, CKRagioniStrutturali.KeyDown

        Dim NomeControllo As String
        Dim Tasto As Integer


        NomeControllo = Sender.name
        Tasto = E.KeyValue
        If Tasto = Keys.Enter Then
            If Not E.Control Then
                E.SuppressKeyPress = True
                If NomeControllo = "MTxtOrarioSvolto" Then
                    CmbMansione.Focus()
                Else
                    Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                End If
            Else
                E.SuppressKeyPress = True
                If NomeControllo = "CmbMansione" Then
                    MTxtOrarioSvolto.Focus()
                Else
                    Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                End If

            End If
        End If
    End Sub
    ''' <summary>
    ''' Once all 10 characters of the date mask are typed, the text is converted to test it. A
    ''' failed conversion shows a message, but focus moves to the end date either way.
    ''' </summary>
    Private Sub MtxtDataIniziale_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MtxtDataIniziale.KeyUp
        Dim StringaData As String = sender.text
        If StringaData.Length = 10 Then
            Try
                Dim Data As Date = StringaData
            Catch ex As Exception
                MsgBox("La data sembra errata", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Attenzione")
            End Try
            MtxtDataFinale.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Runs for every text change, including those pushed by binding when the row changes. It
    ''' always clears the duration and year labels, but recomputes them only when the user types in
    ''' the focused box.
    ''' </summary>
    Private Sub CambiaTestoDate_TextChanged(sender As Object, e As EventArgs) Handles MtxtDataIniziale.TextChanged, MtxtDataFinale.TextChanged
        Dim StringaData As String = sender.text
        Dim Annoscolastico As String
        EtiAnniCorrenti.Text = ""
        EtiMesiCorrenti.Text = ""
        EtiGiorniCorrenti.Text = ""
        EtiAnnoScolastico.Text = ""
        If sender.FOCUSED = False Then
            Exit Sub
        End If

        Select Case sender.Name
            Case "MtxtDataIniziale"
                ' The year bounds are reset before each parse, so a partial or invalid start date
                ' turns both end-date checks off. The navigator shows ERRATA until a full date
                ' finds its school year.
                Dim dataini As Date = #1/1/1900#
                DataFineAnnoCorrente = #1/1/1900#
                DataInizioAnnoCorrente = #1/1/1900#
                BdnDataFineAnnoCorrente.Text = "ERRATA"
                BdnDataInizioAnnoCorrente.Text = ""

                Try
                    ' Length 10 requires the whole dd/mm/yyyy mask to be filled. TryParse then
                    ' guards the conversion instead of an exception.
                    If StringaData.Length = 10 And Date.TryParse(StringaData, dataini) Then
                        Annoscolastico = ""
                        Dim MyCodiceAnno As Integer = 0
                        If TrovaAnnoPerData(dataini, DataInizioAnnoCorrente, DataFineAnnoCorrente, MyCodiceAnno, Annoscolastico) Then
                            BdnDataFineAnnoCorrente.Text = DataFineAnnoCorrente.ToShortDateString
                            BdnDataInizioAnnoCorrente.Text = DataInizioAnnoCorrente.ToShortDateString
                        End If
                    End If
                Catch ex As Exception
                    '"La data sembra errata"
                End Try

            Case "MtxtDataFinale"
                Try
                    Dim datafin As Date = #1/1/1900#
                    If StringaData.Length = 10 And Date.TryParse(StringaData, datafin) Then
                        ' The end date must fall inside the school year that holds the start date.
                        ' Both bounds come from the start date of the row shown or the last one typed.
                        If (DataFineAnnoCorrente > #1/1/1900#) And (datafin > DataFineAnnoCorrente) Then
                            MsgBox("La data finale sembra errata", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Attenzione")
                            Exit Sub
                        End If
                        If (DataInizioAnnoCorrente > #1/1/1900#) And (datafin < DataInizioAnnoCorrente) Then
                            MsgBox("La data finale sembra errata", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Attenzione")
                            Exit Sub
                        End If

                    End If


                Catch ex As Exception
                    MsgBox("La data finale sembra errata", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, "Attenzione")
                End Try
        End Select
        Try
            Dim DataInizio As Date
            Dim DataFine As Date
            ' Recomputes the duration whenever both boxes parse, whichever box changed. Conversion
            ' errors are swallowed, and the labels then stay empty.
            If Date.TryParse(MtxtDataIniziale.Text, DataInizio) And Date.TryParse(MtxtDataFinale.Text, DataFine) Then
                Dim IniziDrt As Date = DataInizio
                ' One day is added so the end day itself counts. A period that starts and ends on
                ' the same day goes in as a one-day gap rather than zero.
                Dim FineDrt As Date = DataFine.AddDays(1)
                Dim Anni As Integer
                Dim Giorni As Integer
                Dim Mesi As Integer
                Dim Ore As Integer
                CalcDiffDate(IniziDrt, FineDrt, Anni, Mesi, Giorni, Ore)
                EtiAnniCorrenti.Text = Anni.ToString
                EtiMesiCorrenti.Text = Mesi.ToString
                EtiGiorniCorrenti.Text = Giorni.ToString
            End If


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Runs in a fixed order: stamp the worker code on the row, validate, make sure the master
    ''' record exists, then commit. Committing means writing the checkbox, EndEdit, the adapter
    ''' update, AcceptChanges, the totals evaluation, and refreshing the year code and the year
    ''' list. The first failure shows a message and stops the save.
    ''' </summary>
    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Try
            ' With no current row, the indexer throws. The catch reports it and the save stops.
            If BdsServiziPreRuoloReligione.Current("CodiceLavoratore").ToString <> C_Anagrafe.CodiceDipende Then
                BdsServiziPreRuoloReligione.Current("CodiceLavoratore") = C_Anagrafe.CodiceDipende
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva dato")
            Exit Sub
        End Try
        If Not ControlloValori() Then
            Exit Sub
        End If
        Try
            If Not ControllaMemorizzazioneCodice(C_Anagrafe.CodiceDipende) Then
                If Not SalvaDipende(C_Anagrafe.CodiceDipende, "", 0) Then
                    MsgBox("Impossibile meomorizzare")
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Salva dato")
            Exit Sub
        End Try

        Try
            ' Mono non riporta nella riga, alla fine della modifica, i controlli legati che non hanno
            ' avuto il fuoco (.NET sì): il Possesso Titolo che AggiungiNuovo spunta, e le etichette
            ' Anni, Mesi e Giorni, che si ricalcolano dalle date dopo EndEdit
            CkPossessoTitoloPerInsegnare.DataBindings("Checked").WriteValue()
            BdsServiziPreRuoloReligione.EndEdit()
            ' Runs between EndEdit and the adapter update, so it sees the row's committed values.
            AggiornaAnniMesiPreruolo(C_Anagrafe.CodiceDipende)
            CnArcDip.Open()
            DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreRuoloReligione")
            ' After the update, the committed rows are marked unchanged, so a later Update does
            ' not send them again.
            DsArchivi.Tables("ServiziPreRuoloReligione").AcceptChanges()
            GrdServiziPreruoloReligione.Refresh()
            CmdNuovo.Enabled = True
            C_PreruoloDocReligione.ValutaAnniPreruoloReligione(C_Anagrafe.CodiceDipende)
            Dim Myanno As Integer = 0
            ' Nothing is passed for the bounds because only the year code is wanted here. Writing
            ' EtiCodiceAnno then refilters the totals grid.
            TrovaAnnoPerData(BdsServiziPreRuoloReligione.Current("DataInizio"), Nothing, Nothing, Myanno, "")
            EtiCodiceAnno.Text = Myanno.ToString
            AggiornaAnniScolasticiFiltro(C_Anagrafe.CodiceDipende)
        Catch ex As Exception
            ' Any failure in the commit chain discards the pending edit and clears the year code.
            ' The Finally block closes the connection on every path.
            BdsServiziPreRuoloReligione.CancelEdit()
            EtiCodiceAnno.Text = ""
            VBGenerali.MostraErrore(ex, "Salva preruolo")
        Finally
            CnArcDip.Close()
        End Try


    End Sub

    Private Sub CmdNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdNuovo.Click
        AggiungiNuovo()
    End Sub

    Private Sub GrdServiziPreruolo_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles GrdServiziPreruoloReligione.RowHeaderMouseClick
        ' The late-bound focus calls Focus() and enables Elimina only if the grid actually took
        ' focus.
        If sender.focus Then
            CmdElimina.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Mono non solleva RowHeaderMouseClick e non porta la riga corrente su quella dell'intestazione
    ''' cliccata (.NET sì): lo si fa qui dal clic sulla griglia
    ''' </summary>
    Private Sub GrdServiziPreruolo_MouseClick(sender As Object, e As MouseEventArgs) Handles GrdServiziPreruoloReligione.MouseClick
        ' Only clicks on a row header move the list. The header's row index is used directly as
        ' the BindingSource position, because the grid shows that list in the same order.
        Dim Punto As DataGridView.HitTestInfo = GrdServiziPreruoloReligione.HitTest(e.X, e.Y)
        If Punto.Type <> DataGridViewHitTestType.RowHeader Then Exit Sub
        BdsServiziPreRuoloReligione.Position = Punto.RowIndex
        GrdServiziPreruolo_RowHeaderMouseClick(sender, Nothing)
    End Sub
    Private Sub CmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAnnulla.Click
        ' Drops the pending edit of the current row, including a row just added by AggiungiNuovo,
        ' and enables Nuovo and Salva again.
        BdsServiziPreRuoloReligione.CancelEdit()
        CmdNuovo.Enabled = True
        CmdSalva.Enabled = True

    End Sub

    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click
        Dim messaggio As String
        Dim stile As Integer
        Dim Titolo As String
        Dim risposta As Integer
        ' The button is disabled before asking, so each deletion needs a fresh row-header click.
        CmdElimina.Enabled = False
        messaggio = "Elimino il record corrente. Continuo?"
        'definisce i pulsanti: SI e NO 
        stile = vbYesNo
        Titolo = "Attenzione"
        risposta = MsgBox(messaggio, stile, Titolo)
        If risposta = vbNo Then    ' Valuta il valore restituito.
            'Definisce la risposta NO
        Else     ' Esegue quando la risposta è SI.
            Try
                Dim posizione As Integer = BdsServiziPreRuoloReligione.Position
                ' RemoveAt deletes the current row in the table. The adapter update then sends
                ' that delete to the archive.
                BdsServiziPreRuoloReligione.RemoveAt(posizione)
                CnArcDip.Open()
                DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreruoloReligione")
                DsArchivi.Tables("ServiziPreRuoloReligione").AcceptChanges()
                AggiornaAnniScolasticiFiltro(C_Anagrafe.CodiceDipende)
                ' When the last row goes, the edit panel is disabled until AggiungiNuovo enables
                ' it again.
                If BdsServiziPreRuoloReligione.Count = 0 Then
                    PanelTesto.Enabled = False

                End If
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Finally
                CnArcDip.Close()
            End Try

        End If

    End Sub
    ''' <summary>
    ''' The toggle is flipped by hand and coloured red while on. AggiornaFiltro then applies or
    ''' drops the school-year condition.
    ''' </summary>
    Private Sub BdnCkFiltro_Click(sender As Object, e As EventArgs) Handles BdnCkFiltro.Click
        If sender.name = "BdnCkFiltro" Then
            If Not BdnCkFiltro.Checked Then
                BdnCkFiltro.Checked = True
                BdnCkFiltro.BackColor = Color.Red
            Else
                BdnCkFiltro.Checked = False
                BdnCkFiltro.BackColor = Color.Beige
            End If
            AggiornaFiltro()
        End If
    End Sub

    Private Sub EtiCodiceAnno_TextChanged(sender As Object, e As EventArgs) Handles EtiCodiceAnno.TextChanged
        ' The filter is removed first, so a code that fails to convert, such as empty text, leaves
        ' all years shown instead of a stale filter.
        DvAnniPreruoloReligione.RowFilter = Nothing
        Try
            Dim codiceAnno As Integer = EtiCodiceAnno.Text
            DvAnniPreruoloReligione.RowFilter = "CodiceAnno =" & codiceAnno
        Catch ex As Exception
            MsgBar("Errore nel fitro", 0)
        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this handles the navigator's school-year combo. It reads DataInizio and
    ''' DataFine from the selected TabAnniFiltro row, shows them and refilters.
    ''' </summary>
    Private Sub BdnCkFiltro_CheckedChanged(sender As Object, e As EventArgs) Handles BdnAnniScolastici.SelectedIndexChanged
        If sender.name = "BdnAnniScolastici" Then
            DataInizioAnnoscolastico = BdnAnniScolastici.SelectedItem("DataInizio")
            DataFineAnnoScolastico = BdnAnniScolastici.SelectedItem("DataFine")
            BdnDataInizio.Text = DataInizioAnnoscolastico.ToShortDateString
            BdnDataFine.Text = DataFineAnnoScolastico.ToShortDateString
            AggiornaFiltro()
        End If
    End Sub
    Private Function AggiornaFiltro() As Boolean

        ' A pending edit, including an unsaved new row, is discarded before the list is
        ' refiltered.
        BdsServiziPreRuoloReligione.CancelEdit()
        Dim Filtro As String
        Dim CodiceDipe As String = C_Anagrafe.CodiceDipende
        Filtro = "codicelavoratore like '" & CodiceDipe & "'"
        BdsServiziPreRuoloReligione.RemoveFilter()
        If BdnCkFiltro.Checked And DataInizioAnnoscolastico > #1/1/1900# Then
            ' DataView expressions take dates between # in invariant month/day/year order. A
            ' period wholly inside the chosen year passes, while one that crosses either bound of
            ' the year is hidden.
            Filtro = "codicelavoratore like '" & CodiceDipe & "' and DataInizio >= #" & DataInizioAnnoscolastico.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and DataFine <= #" & DataFineAnnoScolastico.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
            ' Mono, quando il filtro accorcia la lista, rilegge la riga corrente prima di riportarvi
            ' la posizione (.NET no) e lascia griglia e campi fermi: si parte dalla prima riga
            BdsServiziPreRuoloReligione.Position = 0
        End If
        Try
            BdsServiziPreRuoloReligione.Filter = Filtro
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Aggiunge Filtro")

        End Try
    End Function
    ''' <summary>
    ''' The checks run in order: worker code, hours worked above zero, end date inside the current
    ''' year bounds, start date convertible, and then non-empty nomination, mansione and school
    ''' codes. The first failure shows its message and returns False. Any unexpected error also
    ''' returns False.
    ''' </summary>
    Private Function ControlloValori() As Boolean
        Try
            If C_Anagrafe.CodiceDipende = "" Then
                MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            ' Indicare l'orario svolto
            If Val(MTxtOrarioSvolto.Text) <= 0 Then
                MsgBox("Impossibile non è stato indicato l'orario svolto", MsgBoxStyle.Critical, "Attenzione")
                MTxtOrarioSvolto.Focus()
                Return False
            End If
            Try
                ' An empty or incomplete mask fails to convert. The catch reports it as a wrong
                ' end date.
                Dim DataFinale As Date = MtxtDataFinale.Text
                If (DataFineAnnoCorrente > #1/1/1900#) And (DataFinale > DataFineAnnoCorrente) Then
                    MsgBox("La data finale sembra errata", MsgBoxStyle.Critical, "Attenzione")
                    Return False
                End If
                If (DataInizioAnnoCorrente > #1/1/1900#) And (DataFinale < DataInizioAnnoCorrente) Then
                    MsgBox("La data finale sembra errata", MsgBoxStyle.Critical, "Attenzione")
                    Return False
                End If
            Catch ex As Exception
                MsgBox("La data finale sembra errata", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End Try


            Try
                Dim DataIniziale As Date = MtxtDataIniziale.Text
            Catch ex As Exception
                MsgBox("La data Iniziale sembra errata", MsgBoxStyle.Critical, "Attenzione")
                Return False

            End Try
            ' A DBNull code gives an empty string through ToString, so a missing value fails here.
            If BdsServiziPreRuoloReligione.Current("CodiceTipoNomina").ToString = "" Then
                MsgBox("Manca il tipo di preruolo", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            If BdsServiziPreRuoloReligione.Current("CodiceMansione").ToString = "" Then
                MsgBox("Manca la mansione", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            If BdsServiziPreRuoloReligione.Current("CodiceTipoScuola").ToString = "" Then
                MsgBox("Manca il tipo di scuola", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Controllo Errore")
            MsgBox("Errori nei dati, impossibile memorizzare", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End Try
        Return True


    End Function

    Private Function ControlloPossessoTitolo() As Boolean

    End Function
    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        ' Acts only when the button holds focus, as it does after a real click.
        If sender.focused = False Then
            Exit Sub
        End If
        ' The BindingSource filter is the services table's DefaultView filter, so a view with its
        ' filter and order gives the rows as shown, without the blank row that AddNew leaves pending
        ' in DefaultView. The totals view gets the same filter text.
        Dim FiltroTabella As String = BdsServiziPreRuoloReligione.Filter
        ' The totals table's default view gets the same filter text as the services list.
        VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.DefaultView.RowFilter = FiltroTabella
        Dim Vista As DataView = VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione.DefaultView
        Dim tabe As DataTable = New DataView(Vista.Table, Vista.RowFilter, Vista.Sort, DataViewRowState.CurrentRows).ToTable
        ' The table is handed to ClsStampaTabella together with its name. Nothing further is done
        ' with it here.
        Dim MyStampaTabella As New ClsStampaTabella
        MyStampaTabella.TabellaDati = tabe
        MyStampaTabella.Nometabella = "ServiziPreruoloReligione"
    End Sub
    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click
        InserisciInDatiUtili()
    End Sub

    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdAggiorna.Click
        AggiornaAnniPreruolo()

    End Sub
    Private Sub AggiornaAnniPreruolo()
        ' ValutaAnniPreruoloReligione works on the current worker. A False result gets a message
        ' and nothing else.
        If Not C_PreruoloDocReligione.ValutaAnniPreruoloReligione(C_Anagrafe.CodiceDipende) Then
            MsgBox("Errore: Dati preruolo non presente", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Starts a new period that inherits the school, nomination and mansione of the current row.
    ''' The qualification box is ticked when the latest period starts on or after the qualification
    ''' date. With an empty list, it just adds a blank row. Nuovo and Elimina stay disabled until a
    ''' save or cancel.
    ''' </summary>
    Private Sub AggiungiNuovo()
        Dim Codicescuola As String
        Dim Codicenomina As String
        Dim Codicemansione As Integer
        Try
            If BdsServiziPreRuoloReligione.Count > 0 Then
                Codicescuola = BdsServiziPreRuoloReligione.Current("Codicetiposcuola").ToString
                Codicenomina = BdsServiziPreRuoloReligione.Current("CodicetipoNomina").ToString
                ' The code is converted to Integer here. An empty or non-numeric code throws and
                ' ends up in the catch, which shows the error.
                Codicemansione = BdsServiziPreRuoloReligione.Current("CodiceMansione").ToString
                ' The latest period comes last because of the ascending sort. Its start date is
                ' the reference for the qualification check.
                BdsServiziPreRuoloReligione.MoveLast()
                Dim DataRif As Date = BdsServiziPreRuoloReligione.Current("DataInizio")
                ' Any pending edit is dropped before AddNew.
                BdsServiziPreRuoloReligione.CancelEdit()

                BdsServiziPreRuoloReligione.AddNew()
                ' Mono non porta la posizione sulla riga aggiunta (.NET sì): nella vista è l'ultima
                BdsServiziPreRuoloReligione.Position = BdsServiziPreRuoloReligione.Count - 1
                BdsServiziPreRuoloReligione.Current("Codicetiposcuola") = Codicescuola
                BdsServiziPreRuoloReligione.Current("CodicetipoNomina") = Codicenomina
                BdsServiziPreRuoloReligione.Current("CodiceMansione") = Codicemansione
                ' The combos are set from the new row's values as well, so they show the inherited
                ' codes straight away.
                CmbTipoScuola.SelectedValue = BdsServiziPreRuoloReligione.Current("Codicetiposcuola")
                CmbTipoNomina.SelectedValue = BdsServiziPreRuoloReligione.Current("CodicetipoNomina")
                CmbMansione.SelectedValue = BdsServiziPreRuoloReligione.Current("CodiceMansione")
                If DataInPossessoTitolo > Date.MinValue Then
                    ' For example, if the qualification date is later than the latest period's
                    ' start, the box stays unticked and the user ticks it by hand.
                    If DataRif >= DataInPossessoTitolo Then
                        CkPossessoTitoloPerInsegnare.Checked = True
                    End If
                End If
            Else
                BdsServiziPreRuoloReligione.AddNew()
            End If
            CmdElimina.Enabled = False
            CmdNuovo.Enabled = False
            PanelTesto.Enabled = True
            MtxtDataIniziale.Focus()

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Nuovo periodo")
        End Try

    End Sub

    Private Sub CmdStampaTabella_Click(sender As Object, e As EventArgs)
        ' stampa documento
        Dim iCopies As Integer = 0
        Dim MyPrintDialogStampa As New ClsPrintPreviewDialogSelectPrinter
        ' Sets up the shared MdiInizio.StampaTabella document from the sample document's printer
        ' and page settings. It then switches to landscape and sets margins in hundredths of an
        ' inch before showing the preview dialog.
        With MdiInizio.StampaTabella
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            .DefaultPageSettings.Margins.Left = 15
            .DefaultPageSettings.Margins.Right = 15
            .DefaultPageSettings.Margins.Top = 40
            .DefaultPageSettings.Margins.Bottom = 40
        End With

        MyPrintDialogStampa.Document = MdiInizio.StampaTabella
        MyPrintDialogStampa.ShowDialog()

    End Sub

    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)


        Dim StampaOggetto As New ClsStampaDataGridView(GrdServiziPreruoloReligione)
        ' Static counters keep the page number and next grid row from one PrintPage call to the
        ' next within a job.
        Static PaginaCorrente As Integer
        Static VRigaStampa As Integer
        Dim StartColumnPrint As Integer = 0
        Dim fontusato As Font = GrdServiziPreruoloReligione.DefaultCellStyle.Font
        Dim RigaIniziaStampa As Integer = 0
        MdiInizio.StampaTabella.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = MdiInizio.StampaTabella.PrinterSettings
        'Applico impostazioni del documento di appoggio
        PaginaCorrente = PaginaCorrente + 1
        ' Each page starts drawing at the row where the previous page stopped, and RigaFinale
        ' gives the start for the next page.
        RigaIniziaStampa = VRigaStampa
        StampaOggetto.RigaIniziale = RigaIniziaStampa
        StampaOggetto.Draw(e)
        VRigaStampa = StampaOggetto.RigaFinale

        If VRigaStampa < (StartColumnPrint - 1) Then
            e.Graphics.DrawString("Pagina n." & PaginaCorrente, fontusato, Brushes.Black, 100, 20)
            e.HasMorePages = True
        Else
            'NO, then we are done printing...
            e.HasMorePages = False
            ' At the end of the job both counters go back to zero, so the next print starts again
            ' from row 0 and page 1.
            VRigaStampa = 0
            PaginaCorrente = 0
            'Di sicuro qui non e' rimasta ultima riga
        End If

    End Sub

    Private Sub BindingManagerBase_PositionChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub BindingManagerBase_CurrentChanged(sender As Object, e As EventArgs)
    End Sub

    Private Sub GrdServiziPreruolo_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)
        ' Shows the error context first, then handles it by kind. A commit error also puts the
        ' message in the bar and cancels the edit.
        MessageBox.Show("Error happened " & e.Context.ToString())
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MsgBar("Errore " & e.Context.ToString, 0)
            BdsServiziPreRuoloReligione.CancelEdit()
        End If
        If e.Context = DataGridViewDataErrorContexts.CurrentCellChange Then
            MessageBox.Show("Cell change")
        End If
        If e.Context = DataGridViewDataErrorContexts.Parsing Then
            MessageBox.Show("parsing error")
        End If
        If e.Context = DataGridViewDataErrorContexts.LeaveControl Then
            MessageBox.Show("leave control error")
        End If
        ' A constraint error marks both the row and the cell with error text and keeps the grid
        ' from rethrowing.
        If TypeOf (e.Exception) Is ConstraintException Then
            Dim droppedRow As DataGridView = CType(sender, DataGridView)
            droppedRow.Rows(e.RowIndex).ErrorText = "an error"
            droppedRow.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub
    ''' <summary>
    ''' Prints the worker's periods as a report. It draws the heading, three horizontal rules and a
    ''' body filled into the AppoggioDati cell buffer by StampaCorpoDatiPreRuoloReligione, and then
    ''' prints every non-empty cell of the header, rules, buffer and evaluation area.
    ''' </summary>
    Private Sub BakStampaDatiPreRuoloReligione_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try

            'Stampa l'intestazione e il corpo della griglia

            Dim MargineSinistro As Integer
            Dim LarghezzaAreaStampa As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer

            MargineSinistro = FoglioStampa.MargineSinistro
            LarghezzaAreaStampa = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            MargineSuperiore = FoglioStampa.MargineSuperiore
            MargineInferiore = FoglioStampa.MargineInferiore
            StampaDatiPreRuoloReligione.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            '*************************************************************************
            'Si mette qui il codice particolare del report
            '**************************************************************************
            'Dichiarazione delle variabili di stampa dati della pagina
            Dim Intestazione(35) As TipoDatiStampa
            Dim RigaDati As TipoDatiStampa
            Dim RigaDati1 As TipoDatiStampa
            Dim RigaDati2 As TipoDatiStampa
            Dim AreaValutazione(6) As TipoDatiStampa
            Dim AreaStati(2) As TipoDatiStampa
            Dim Pagina As Integer

            Dim AltCarattere As Integer

            Pagina = 0
            Dim ColonneLette As Integer = GrdServiziPreruoloReligione.Columns.Count + 1
            ' The buffer has room for the grid's columns plus one, and for the list's rows plus
            ' 21, with loops indexing from 1.
            Dim RigheLette As Integer = BdsServiziPreRuoloReligione.Count + 1 + 20
            Dim Colonna As Integer = 0
            Dim Riga As Integer

            Dim AppoggioDati(ColonneLette, RigheLette) As TipoDatiStampa

            StampaInizioReport(Intestazione, "DOCENTI RELIGIONE  -  Servizi Preruolo", "", e)

            ' The rules sit 55 and 180 units below the top of the print area and 10 above its
            ' bottom. The body table runs between the second and third of them.
            StampaLinea(AreaStati(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(AreaStati(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(AreaStati(2), FoglioStampa.PosiYFin - 10)
            Dim carattere As New Font("Arial", 9, FontStyle.Regular)
            'Determina l'altezza del carattere del Testo
            AltCarattere = carattere.Height
            'Costruisce la lunghezza delle tabelle

            Dim RigheTabelle As Integer = CInt((AreaStati(2).PosiY - AreaStati(1).PosiY) / AltCarattere)

            '****** Stampa tabella Valutazione 1 *********
            Dim MyTabellaValutazione1 As DataTable
            ' CopyToDataTable throws when the worker has no rows. The catch then reports the error
            ' and nothing more is printed.
            MyTabellaValutazione1 = VbAvvioCarriera.DsArchivi.Tables("ServiziPreRuoloReligione").Select("CodiceLavoratore like '" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "'", "Datainizio ASC").CopyToDataTable


            Dim FineStampaTabellaCorrente As Integer = FoglioStampa.PosiYFin - 10
            VBStampaReport.StampaCorpoDatiPreRuoloReligione(AppoggioDati, MyTabellaValutazione1, Pagina, FoglioStampa.PosiYIn + 180, FineStampaTabellaCorrente, e)
            '*********


            'Colonne della tabella
            'Stampa solo il contenuto della griglia di dati
            For Riga = 1 To 35
                RigaDati = Intestazione(Riga)
                If RigaDati.Nome > "" Then StampaTestoCor(RigaDati, e)
            Next
            For Riga = 0 To 2
                StampaTestoCor(AreaStati(Riga), e)
            Next

            For Riga = 1 To RigheLette
                For Colonna = 1 To ColonneLette
                    RigaDati2 = AppoggioDati(Colonna, Riga)
                    If RigaDati2.Nome > "" Then StampaTestoCor(RigaDati2, e)
                Next

            Next
            For Colonna = 1 To 6
                RigaDati1 = AreaValutazione(Colonna)
                If RigaDati1.Nome > "" Then StampaTestoCor(RigaDati1, e)
            Next

        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Stampa Tabella")


        End Try


    End Sub

    ''' <summary>
    ''' An older duration calculation. It works only for the focused box with both dates valid and
    ''' at least 10 characters typed. It colours the box red with a bar message when the end
    ''' precedes the start, and green otherwise.
    ''' </summary>
    Private Sub BAKAggiornaData(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If sender.focused = False Then
            Exit Sub
        End If
        Dim ExStringa As String
        Dim DataIniziale As Date
        Dim DataFinale As Date
        Dim StringaData As String
        Dim Anni As Integer
        Dim Giorni As Integer
        Dim Mesi As Integer
        Dim Ore As Integer
        Dim TestoPosizione As Integer

        StringaData = sender.text
        TestoPosizione = 0
        EtiAnniCorrenti.Text = ""
        EtiMesiCorrenti.Text = ""
        EtiGiorniCorrenti.Text = ""

        If Not IsDate(MtxtDataIniziale.Text) Or Not IsDate(MtxtDataFinale.Text) Then
            Exit Sub
        End If
        If StringaData.Length < 10 Then
            Exit Sub
        End If
        DataIniziale = MtxtDataIniziale.Text
        DataFinale = MtxtDataFinale.Text
        If DataFinale < DataIniziale Then
            ExStringa = "La data finale non può essere precedente alla data iniziale"
            MsgBar(ExStringa, 0)
            sender.backcolor = Color.Red
            Exit Sub
        Else
            sender.backcolor = Color.Green

        End If

        Anni = 0
        Mesi = 0
        Giorni = 0
        Ore = 0
        ' Unlike CambiaTestoDate_TextChanged, the end date is passed without adding a day, so a
        ' same-day period goes in as a zero-day gap.
        CalcDiffDate(DataIniziale, DataFinale, Anni, Mesi, Giorni, Ore)
        EtiAnniCorrenti.Text = Anni.ToString
        EtiMesiCorrenti.Text = Mesi.ToString
        EtiGiorniCorrenti.Text = Giorni.ToString
    End Sub

End Class
