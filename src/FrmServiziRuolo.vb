' Edits the role-service periods of one worker. A grid and a set of detail controls are bound to
' the same filtered DataView, so they all move with the one currency manager held in
' BmbServiziRuolo. Load filters the view to the worker from C_Anagrafe and selects the latest
' period, or opens a new row when there is none. Changes of date, job or row call
' AggiornaTabellaPosizioni to re-filter the pay-position list behind the class combo, and row
' changes also show computed amounts. Save, delete and clear-all commit the bound edit, open
' CnArcDip, push the ServiziRuolo table through DaServiziRuolo and then accept the changes; a
' print button draws the periods on a single page through shared helpers.
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Public Class FrmServiziRuolo
    ''' <summary>
    ''' Friend, so other code in the assembly can reach it; Load filters it to the current worker,
    ''' and both the grid and the detail controls bind to it.
    ''' </summary>
    Friend DvServiziRuolo As New DataView
    Dim DvPosizioniRetributive As New DataView
    ''' <summary>
    ''' Currency manager for DvServiziRuolo, taken from the form's BindingContext; because the grid
    ''' and the detail controls bind to this same view object, they all follow its Position.
    ''' </summary>
    Dim BmbServiziRuolo As BindingManagerBase

    ''' <summary>
    ''' Reused for every print; CmdStampa rewires its PrintPage handler each time.
    ''' </summary>
    Private StampaDatiRuolo As New System.Drawing.Printing.PrintDocument
    Dim FiltroPosizioni As String = ""
    ''' <summary>
    ''' Set once in Load from C_Anagrafe and used to build the view's row filter.
    ''' </summary>
    Dim CodiceDipende As String


    Public Sub New()
        InitializeComponent()
        ' Bindings must exist before Load runs, because Load reads BmbServiziRuolo.Count and sets
        ' its Position.
        InizializzaBinding()
    End Sub
    Private Sub InizializzaBinding()
        DvServiziRuolo.Table = DsArchivi.Tables("ServiziRuolo")
        DvPosizioniRetributive.Table = DsStipendi.Tables("PosizioniRetributive")

        ' The grid shows only the columns defined in the designer, not one per table field.
        GrdServizi.AutoGenerateColumns = False

        ' Taken with the same view object the grid and text boxes use, so a single manager drives
        ' all of them.
        BmbServiziRuolo = BindingContext.Item(DvServiziRuolo)
        GrdServizi.DataSource = DvServiziRuolo
        ' Popola ComboBox
        CmbTipoMansione.DisplayMember = "NomeMansione"
        CmbTipoMansione.ValueMember = "CodiceMansione"
        CmbTipoMansione.DataSource = DsArchivi.Tables("Tabmansione")
        CmbAnnoClasseStipendio.DisplayMember = "Posizione"
        CmbAnnoClasseStipendio.ValueMember = "Posizione"
        CmbAnnoClasseStipendio.DataSource = DvPosizioniRetributive

        ' These labels only display row values; CmdSalva skips them when it writes control values
        ' back.
        EtiNomeClasse.DataBindings.Add("Text", DvServiziRuolo, "NomeClasseStipendio")
        EtiCodiceMotivazione.DataBindings.Add("Text", DvServiziRuolo, "CodiceMotivazione")
        EtiCodiceDipende.DataBindings.Add("Text", DvServiziRuolo, "CodiceLavoratore")
        EtiOreMansione.DataBindings.Add("Text", DvServiziRuolo, "Oremansione")
        ' Formato "d" della cultura corrente, come la legge CDate: senza formato Mono scrive la data
        ' con il TypeConverter (aaaa-mm-gg nella cultura invariante) e la maschera la scompone
        MtxtDataIniziale.DataBindings.Add("Text", DvServiziRuolo, "DataInizio", True, DataSourceUpdateMode.OnValidation, Nothing, "d")
        TxtOre.DataBindings.Add("Text", DvServiziRuolo, "OrarioSvolto")
        TxtScattoStipendio.DataBindings.Add("Text", DvServiziRuolo, "PosizioneStipendio")
        TxtAdPersonam.DataBindings.Add("Text", DvServiziRuolo, "ImportoAdPersonam")
        TxtOreAggiuntive.DataBindings.Add("Text", DvServiziRuolo, "oreaggiuntive")
        ' The SelectedValue binding writes the chosen job code into the row, and a row change
        ' moves the combo to that row's code.
        CmbTipoMansione.DataBindings.Add("SelectedValue", DvServiziRuolo, "CodiceMansione")
        CmbAnnoClasseStipendio.DataBindings.Add("SelectedValue", DvServiziRuolo, "AnnoClasseStipendio")

        ' Mono porta nella riga anche i campi non toccati quando perdono il fuoco: un campo vuoto
        ' non si converte e il fuoco resta bloccato; vuoto vale DBNull
        For Each Campo As Control In New Control() {MtxtDataIniziale, TxtOre, TxtScattoStipendio, TxtAdPersonam, TxtOreAggiuntive}
            ' Each of these controls got exactly one binding above, so index 0 is the one just
            ' added.
            AddHandler Campo.DataBindings(0).Parse, AddressOf CampoVuoto_Parse
        Next

        ' Refreshes the position list and the amounts on every row change.
        AddHandler BmbServiziRuolo.PositionChanged, AddressOf BindingManagerBase_PositionChanged
    End Sub
    ''' <summary>
    ''' Example: an empty date mask shows "__/__/____", which trims to "" and becomes DBNull instead
    ''' of failing conversion, while "12" stays "12"; e.Value is still text here, so CStr does not
    ''' fail.
    ''' </summary>
    Private Sub CampoVuoto_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If CStr(e.Value).Trim("_"c, "/"c, " "c) = "" Then e.Value = DBNull.Value
    End Sub
    Private Sub CmdChiudi_Click(sender As Object, e As System.EventArgs) Handles CmdChiudi.Click
        ' Pending edits are dropped, so closing never commits a half-filled row to the DataSet.
        BmbServiziRuolo.CancelCurrentEdit()
        Call Me.Close()
    End Sub

    Private Sub FrmServiziRuolo_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MsgBar("", 1)
    End Sub

    Private Sub FrmServiziRuolo_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        ' Focus goes to the date field when the form comes forward, unless the user is working in
        ' the grid.
        If GrdServizi.Focused = False Then MtxtDataIniziale.Focus()
    End Sub

    Private Sub FrmServiziRuolo_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        CodiceDipende = C_Anagrafe.CodiceDipende
        ' se non esiste memorizza il dipendente
        If Not ControllaMemorizzazioneCodice(CodiceDipende) Then
            ' Registers the worker first when ControllaMemorizzazioneCodice returns False, passing
            ' an empty string and 0 for the other arguments.
            SalvaDipende(CodiceDipende, "", 0)
        End If
        Try
            DvServiziRuolo.RowFilter = Nothing
            DvServiziRuolo.RowFilter = "codicelavoratore like '" & CodiceDipende & "'"
            ' Sorting by worker, then by start date, puts the latest period last, which is the row
            ' selected below.
            DvServiziRuolo.Sort = "Codicelavoratore, DataInizio ASC"
        Catch ex As System.Exception
            MostraErrore(ex, "Attenzione")
        End Try


        Try
            ' if records present move to the last one
            If BmbServiziRuolo.Count > 0 Then
                ' Example: three periods give Count 3 and Position 2, the most recent start date.
                BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1
            Else
                ' Preset before CmdNuovo_Click, which reads SelectedValue to choose the job code
                ' of the new row.
                CmbTipoMansione.SelectedValue = C_Anagrafe.Carriera.CodiceMansioneImmissione
                CmdNuovo_Click(sender, e)
                ' Both stay off until the first row is saved or cancelled.
                CmdElimina.Enabled = False
                CmdNuovo.Enabled = False
            End If
        Catch exDb As DBConcurrencyException
            ShowError()
        Catch ex As System.Exception
            MostraErrore(ex, "Attenzione")
        End Try
    End Sub
    ' aggiorna la tabella delle posizioni retributive
    Private Function AggiornaTabellaPosizioni(ByVal Datacorrente As Date, ByRef CodiceMansione As Integer) As Boolean
        Dim FiltroMansioni As String
        ' IndicatoreStipendio is a local copy; the ByRef argument is never changed.
        Dim IndicatoreStipendio As Integer = CodiceMansione
        Dim livello As Integer = 0
        Dim posfiltro As String


        livello = LivelloStipendio(IndicatoreStipendio)
        Select Case livello
            Case -1
                IndicatoreStipendio = C_Anagrafe.Carriera.CodiceMansioneImmissione
                Return False
            ' Level 31 is treated as 30, so for a date on or before the cutoff the filter ends in
            ' "Livello = 30".
            Case 31
                'FInoal 20/09/2013
                livello = 30
        End Select

        ' After the cutoff only the year is filtered, so every level of that year is listed; on or
        ' before it the level narrows the list.
        posfiltro = "Anno = 1995"

        If Datacorrente <= #12/31/1995# Then
            posfiltro = String.Concat("Anno = 1988 and Livello = ", CStr(livello), "")
        End If
        FiltroMansioni = DvPosizioniRetributive.RowFilter
        ' The filter is applied only when it differs from the current one, and the enabled state
        ' of TxtScattoStipendio changes only on that switch: editable for dates on or before the
        ' cutoff, locked after it.
        If FiltroMansioni <> posfiltro Then
            DvPosizioniRetributive.RowFilter = Nothing
            DvPosizioniRetributive.RowFilter = posfiltro
            If Datacorrente <= #12/31/1995# Then
                TxtScattoStipendio.Enabled = True

            Else
                TxtScattoStipendio.Enabled = False
            End If
            FiltroPosizioni = posfiltro
        End If
        ' The sort is set on every call, so the combo lists positions in ascending order whichever
        ' branch ran.
        DvPosizioniRetributive.Sort = "Posizione"
        ' Cambiati filtro od ordine, Mono lascia l'elenco senza scelta: .NET sceglie la posizione corrente
        If CmbAnnoClasseStipendio.SelectedIndex = -1 Then CmbAnnoClasseStipendio.SelectedIndex = BindingContext(DvPosizioniRetributive).Position
        Return True
    End Function
    ''' <summary>
    ''' se visualizzazione corrente ricalcola la classe stipendio in base alla data della modifica
    ''' e alla mansione scelta 
    ''' </summary>
    Private Sub MtxtDataIniziale_TextChanged(sender As Object, e As System.EventArgs) Handles MtxtDataIniziale.TextChanged
        Dim datacorrente As Date


        ' Text changes made while the box is not focused, such as a row change through the grid,
        ' are ignored; PositionChanged refreshes the list in that case.
        If sender.focused = False Then Exit Sub
        ' A partly typed mask fails IsDate, so the list is refreshed only once a full date is
        ' present.
        If IsDate(MtxtDataIniziale.Text) Then
            datacorrente = DateValue(MtxtDataIniziale.Text)
            If CmbTipoMansione.SelectedValue.ToString > "" Then
                ' Val, then CInt: a numeric code string such as "12" gives 12.
                AggiornaTabellaPosizioni(datacorrente, CInt(Val(CmbTipoMansione.SelectedValue.ToString)))
            End If
        End If
    End Sub
    Private Sub GrdServizi_GotFocus(sender As Object, e As System.EventArgs) Handles GrdServizi.GotFocus
        ' Delete needs at least one row; New is enabled whatever the count.
        If BmbServiziRuolo.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False
        End If
        CmdNuovo.Enabled = True
    End Sub
    ''' <summary>
    ''' controlla errori nella tabella
    ''' </summary>
    Private Sub GrdServizi_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles GrdServizi.DataError

        ' A failed commit discards the edit, so the grid returns to the row's stored values.
        If e.Context = DataGridViewDataErrorContexts.Commit Then
            MsgBar("Errore: " & e.Context.ToString(), 0)
            BmbServiziRuolo.CancelCurrentEdit()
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

        ' Constraint failures, such as a duplicate key, are marked on the row and the cell and are
        ' not rethrown; the other contexts keep the grid's default throw behaviour.
        If (TypeOf (e.Exception) Is ConstraintException) Then
            Dim view As DataGridView = CType(sender, DataGridView)
            view.Rows(e.RowIndex).ErrorText = "an error"
            view.Rows(e.RowIndex).Cells(e.ColumnIndex).ErrorText = "an error"

            e.ThrowException = False
        End If
    End Sub
    ''' <summary>
    ''' aggiunge un nuovo record alla table contenente i dati del tipo servizio
    ''' </summary>
    Private Sub CmdNuovo_Click(sender As Object, e As System.EventArgs) Handles CmdNuovo.Click

        Dim Codicemansione As String

        ' Any pending edit is committed first; if that fails it is discarded, so AddNew starts
        ' from a clean state.
        Try
            BmbServiziRuolo.EndCurrentEdit()
        Catch ex As Exception
            BmbServiziRuolo.CancelCurrentEdit()
        End Try

        ' The job code is read before AddNew, because afterwards the combo follows the new empty
        ' row.
        Codicemansione = ""
        If IsNothing(CmbTipoMansione.SelectedValue) = False Then
            Codicemansione = CmbTipoMansione.SelectedValue.ToString()
        Else
            ' Falls back to the worker's entry job code when nothing is selected.
            Codicemansione = C_Anagrafe.Carriera.CodiceMansioneImmissione
        End If

        Try
            BmbServiziRuolo.AddNew()
        Catch ex As System.Exception

            MostraErrore(ex, "Nuovo dato ruolo")
        End Try
        Try
            ' I valori di CodiceMansione e Posizione sono Short: Mono confronta il valore col tipo
            If Codicemansione = "" Then
                ' CShort throws on a non-numeric code, which is reported through the catch below.
                CmbTipoMansione.SelectedValue = CShort(C_Anagrafe.Carriera.CodiceMansioneImmissione)
            Else
                CmbTipoMansione.SelectedValue = CShort(Codicemansione)

            End If
            TxtAdPersonam.Text = ""
            ' The class combo and its text box start at position 0.
            TxtAnnoClasseStipendio.Text = "0"
            CmbAnnoClasseStipendio.SelectedValue = CShort(0)
            ' The buttons stay off until the new row is saved or cancelled.
            CmdElimina.Enabled = False
            CmdNuovo.Enabled = False
        Catch ex As Exception
            MostraErrore(ex, "Nuova data")

        End Try
        MtxtDataIniziale.Focus()

    End Sub

    ''' <summary>
    ''' Validates the three required fields, fills the row fields the controls leave empty, then
    ''' commits the edit and writes ServiziRuolo to the database.
    ''' </summary>
    Private Sub CmdSalva_Click(sender As Object, e As System.EventArgs) Handles CmdSalva.Click

        ' Reason code: 100 by default, 110 when the period starts the day after the cutoff, and 1
        ' when the typed text equals the worker's legal entry date; it is stored only on new rows.
        Dim livello As Integer = 100
        Dim OreCalcolate As Integer
        Dim Annoclasse As String
        Dim Datacorrente As Date
        Dim DataDecorrenza As Date = #12/31/1995#

        If IsDate(MtxtDataIniziale.Text) = False Then
            MsgBox("E' necessario fornire la data iniziale del periodo", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub

        End If
        If CmbTipoMansione.Text = "" Then
            MsgBox("E' necessaria la mansione", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        If CmbAnnoClasseStipendio.Text = "" Then
            MsgBox("E' necessaria la classe dello stipendio", MsgBoxStyle.Critical, "Attenzione")

            Exit Sub
        End If
        Datacorrente = CDate(MtxtDataIniziale.Text)
        If Datacorrente = DataDecorrenza.AddDays(1) Then
            livello = 110
        Else
            If MtxtDataIniziale.Text = C_Anagrafe.Carriera.DataImmissioneGiuridica Then
                livello = 1
            End If
        End If
        ' A null worker code marks a row created by CmdNuovo; only then is the reason code set, so
        ' editing an existing row keeps its reason.
        If IsDBNull(BmbServiziRuolo.Current.Item("CodiceLavoratore")) Then
            BmbServiziRuolo.Current.Item("CodiceLavoratore") = C_Anagrafe.CodiceDipende
            BmbServiziRuolo.Current.Item("CodiceMotivazione") = livello
        End If
        If BmbServiziRuolo.Current.Item("CodiceLavoratore") <> C_Anagrafe.CodiceDipende Then
            BmbServiziRuolo.Current.Item("CodiceLavoratore") = C_Anagrafe.CodiceDipende
        End If

        ' Empty numeric boxes become "0" before the write-back loop, so the row gets 0 rather than
        ' DBNull from CampoVuoto_Parse.
        If TxtScattoStipendio.Text = "" Then
            TxtScattoStipendio.Text = "0"
        End If
        If TxtAdPersonam.Text = "" Then
            TxtAdPersonam.Text = "0"
        End If
        ' An empty hours box gets the job's standard hours from Oremansione, written straight into
        ' the row; the loop below skips the empty box, so this value is kept.
        If TxtOre.Text = "" Then
            Dim Strf As Integer = CmbTipoMansione.SelectedValue
            OreCalcolate = Oremansione(Strf)
            BmbServiziRuolo.Current.Item("OrarioSvolto") = OreCalcolate
        End If
        ' The class name is derived from the date and the selected class through Nomeclasse95, but
        ' only when the row already has a class.
        If Not IsDBNull(BmbServiziRuolo.Current.Item("AnnoClasseStipendio")) Then

            Annoclasse = CmbAnnoClasseStipendio.SelectedValue
            Datacorrente = CDate(MtxtDataIniziale.Text)
            BmbServiziRuolo.Current.Item("NomeClasseStipendio") = Nomeclasse95(Datacorrente, Annoclasse)

        End If
        Try
            ' In .NET EndCurrentEdit porta nella riga i valori cambiati dei controlli, in Mono no: li
            ' scrive qui (i campi vuoti restano come li ha completati Salva)
            For Each Legame As Binding In BmbServiziRuolo.Bindings
                ' Labels are skipped because their bindings only display row values; writing them
                ' would push the label text back into the row.
                If Not TypeOf Legame.Control Is Label AndAlso Legame.Control.Text <> "" Then Legame.WriteValue()
            Next
            ' EndCurrentEdit commits the row into the DataTable; without it, Update would not see
            ' the edited values.
            BmbServiziRuolo.EndCurrentEdit()
            CnArcDip.Open()
            ' Aggiorna il database
            DaServiziRuolo.Update(DsArchivi, "ServiziRuolo")
            ' If Open or Update throws, the catch shows the message and AcceptChanges is skipped,
            ' so the changes stay pending in the DataSet; Finally closes the connection either
            ' way.
            DvServiziRuolo.Table.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnArcDip.Close()
        End Try

        MtxtDataIniziale.Focus()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True
    End Sub
    Private Sub CmdAnnulla_Click(sender As Object, e As System.EventArgs) Handles CmdAnnulla.Click
        ' Cancelling restores the row's stored values, or drops a row added by CmdNuovo that was
        ' never ended.
        BmbServiziRuolo.CancelCurrentEdit()
        CmdNuovo.Enabled = True
        CmdElimina.Enabled = True
    End Sub

    Private Sub CmbTipoMansione_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles CmbTipoMansione.SelectedIndexChanged
        Dim Strf As Integer

        Dim CodiceMansione As Object
        Dim rsTabmansione As DataRow

        ' Selections made by binding or by code happen without focus and are ignored here.
        If sender.focused = False Then Exit Sub
        Try
            Strf = sender.selectedvalue
            ' Conversion fails when, for example, SelectedValue is Nothing; the handler then does
            ' nothing.
            CodiceMansione = CInt(CmbTipoMansione.SelectedValue)
        Catch

            Exit Sub
        End Try
        ' Rows.Find searches by the table's primary key, so Tabmansione must be keyed on the job
        ' code.
        rsTabmansione = DsArchivi.Tables("Tabmansione").Rows.Find(CodiceMansione)
        If Not rsTabmansione Is Nothing Then
            ' Standard hours are filled in only when the box is empty or "0", so hours typed by
            ' the user are kept.
            If TxtOre.Text = "0" Or TxtOre.Text = "" Then
                TxtOre.Text = rsTabmansione.Item("oreMansione")
            End If
        End If
        Try


            ' Positions are refreshed only when a full date is present.
            If IsDate(MtxtDataIniziale.Text) Then
                Dim datacorrente As Date = DateValue(MtxtDataIniziale.Text)
                If CmbTipoMansione.ValueMember.ToString > "" Then
                    AggiornaTabellaPosizioni(datacorrente, CInt(Val(CmbTipoMansione.SelectedValue.ToString)))
                End If
            End If
        Catch ex As System.Exception
            MostraErrore(ex, " Cambio mansione")

        End Try

    End Sub


    ''' <summary>
    ''' Key filter for the numeric boxes: codes below 47 are blocked except 24, backspace (8), '-'
    ''' (45), '+' (43), '*' (42) and Sep; codes above 57 ('9') are blocked; a blocked key is
    ''' replaced by character 0.
    ''' </summary>
    Private Sub TxtTesto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtOre.KeyPress, TxtAdPersonam.KeyPress, TxtScattoStipendio.KeyPress, TxtOreAggiuntive.KeyPress
        Dim Tstr As Short
        If sender.focused = False Then Exit Sub
        Tstr = Asc(e.KeyChar)

        ' A key equal to SepC is turned into Sep before the test, so it reaches the box as Sep.
        If Tstr = SepC Then Tstr = Sep
        ' Example: 'a' (97) is above 57 and becomes 0; '5' (53) passes unchanged; a space (32) is
        ' below 47 and not listed, so it becomes 0.
        If Tstr < 47 And (Tstr <> 24) And (Tstr <> 8) And (Tstr <> 45) And (Tstr <> Sep) And (Tstr <> 43) And (Tstr <> 42) Then
            Tstr = 0

        Else
            If Tstr > 57 Then
                Tstr = 0
            End If
        End If
        e.KeyChar = Chr(Tstr)

    End Sub

    ''' <summary>
    ''' Enter moves focus forward and Ctrl+Enter moves it backward; the two ends wrap, from
    ''' TxtAdPersonam to the date field and back.
    ''' </summary>
    Private Sub Tasto_Down(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MtxtDataIniziale.KeyDown, _
                                                                                  CmbTipoMansione.KeyDown, _
                                                                                  TxtOre.KeyDown, _
                                                                                  TxtScattoStipendio.KeyDown, _
                                                                                  TxtAdPersonam.KeyDown, _
                                                                                  TxtOreAggiuntive.KeyDown, _
        CmbAnnoClasseStipendio.KeyDown

        Dim NomeOggetto As String
        Dim testovalore As String

        NomeOggetto = sender.name
        testovalore = sender.text
        Select Case e.KeyValue
            Case Keys.Enter
                If e.Control = False Then
                    ' SuppressKeyPress stops the Enter key from reaching the control itself.
                    e.SuppressKeyPress = True
                    If NomeOggetto = "TxtAdPersonam" Then
                        MtxtDataIniziale.Focus()
                    Else
                        ' Arguments: forward, tab stops only, nested controls, wrap round.
                        Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                    End If
                Else
                    e.SuppressKeyPress = True

                    If NomeOggetto = "MtxtDataIniziale" Then
                        TxtAdPersonam.Focus()
                    Else
                        Me.SelectNextControl(Me.ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub

    Private Sub CmdCalcola_Click(sender As Object, e As System.EventArgs) Handles CmdGradoni.Click
    End Sub

    ''' <summary>
    ''' Highlights the entered control and shows a hint in MdiInizio for the date and job controls;
    ''' any other name leaves the hint empty.
    ''' </summary>
    Private Sub Controllo_Enter(sender As Object, e As System.EventArgs)
        Dim NomeOggetto As String

        sender.backcolor = Color.Green
        NomeOggetto = sender.name
        MdiInizio.Text = ""
        Select Case NomeOggetto
            Case "MtxtDataIniziale"
                MdiInizio.Text = "Indicare la data corrente"
            Case "CmbPosizioneStipendio"
                MdiInizio.Text = "Indicare la classe di stipendio (gradoni)"
            Case "CmbTipoMansione"
                MdiInizio.Text = "Scegliere la qualifica posseduta alla data indicata"
        End Select
    End Sub
    ''' <summary>
    ''' Paints the field blue when it loses focus, the counterpart of the green set in
    ''' Controllo_Entra.
    ''' </summary>
    Private Sub Controllo_Lascia(sender As Object, e As System.EventArgs) Handles CmbTipoMansione.Leave, TxtAdPersonam.Leave, TxtAdPersonam.Leave, TxtOreAggiuntive.Leave, TxtOre.Leave, TxtScattoStipendio.Leave, MtxtDataIniziale.Leave, CmbAnnoClasseStipendio.Leave
        sender.backcolor = Color.Blue
    End Sub

    ''' <summary>
    ''' Same hint texts as Controllo_Enter, but shown in the form caption; the caption keeps the
    ''' last hint when a control without a case gets focus.
    ''' </summary>
    Private Sub Controllo_Entra(sender As Object, e As System.EventArgs) Handles CmbTipoMansione.GotFocus, TxtAdPersonam.GotFocus, TxtAdPersonam.GotFocus, TxtOreAggiuntive.GotFocus, TxtOre.GotFocus, TxtScattoStipendio.GotFocus, MtxtDataIniziale.GotFocus, CmbAnnoClasseStipendio.GotFocus
        Dim NomeOggetto As String

        sender.backcolor = Color.Green
        NomeOggetto = sender.name
        Select Case NomeOggetto
            Case "MtxtDataIniziale"
                Me.Text = "Indicare la data corrente"
            Case "CmbPosizioneStipendio"
                Me.Text = "Indicare la classe di stipendio (gradoni)"
            Case "CmbTipoMansione"
                Me.Text = "Scegliere la qualifica posseduta alla data indicata"
        End Select
    End Sub

    Private Sub CmdCarriera_Click(sender As Object, e As System.EventArgs) Handles CmdCarriera.Click
        ' Discards pending edits of the current row.
        BmbServiziRuolo.CancelCurrentEdit()
    End Sub
    Private Sub CmdElimina_Click(sender As Object, e As System.EventArgs) Handles CmdElimina.Click
        ' Ignored unless the button holds focus.
        If sender.focused = False Then Exit Sub
        Dim Testo As String
        Dim ChiaveAnno As String
        Dim ChiaveData As Date
        Dim Riposta As Integer
        Dim HeaderStyle As Integer

        Testo = "Elimino il record corrente. Impossibile annullare.   Continuo?"
        HeaderStyle = vbYesNo
        Riposta = MsgBox(Testo, HeaderStyle, "Attenzione")
        If Riposta = vbNo Then Exit Sub

        Dim KeyS(1) As Object

        ' Key values are read from the first two grid cells of the current row.
        ChiaveAnno = GrdServizi.CurrentRow.Cells(0).Value.ToString
        ChiaveData = CDate(GrdServizi.CurrentRow.Cells(1).Value.ToString)
        KeyS(0) = ChiaveAnno
        KeyS(1) = ChiaveData
        Try

            ' Rimuove il record corrente tramite il binding Manager
            Dim Index As Integer = Me.BindingContext.Item(DvServiziRuolo).Position
            Me.BindingContext.Item(DvServiziRuolo).RemoveAt(Index)

            CnArcDip.Open()
            ' Aggiorna il database
            DaServiziRuolo.Update(DsArchivi, "ServiziRuolo")

            ' The delete is sent to the database before AcceptChanges; if Update fails, the catch
            ' skips AcceptChanges and the deletion stays pending.
            DvServiziRuolo.Table.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally

            CnArcDip.Close()
        End Try

        ' Deleting the last row opens a new empty one, as Load does for a worker with no periods.
        If BmbServiziRuolo.Count = 0 Then
            CmdNuovo_Click(sender, e)

        End If
        CmdSalva.Enabled = True
        CmdElimina.Enabled = False
        GrdServizi.Focus()
    End Sub
    ''' <summary>
    ''' Deletes every period visible in the filtered view, that is, all periods of the current
    ''' worker, after a yes/no confirmation, then sends the deletions in one Update.
    ''' </summary>
    Private Sub CmdAzzera_Click(sender As Object, e As System.EventArgs) Handles CmdAzzera.Click
        Dim testo As String
        testo = "Cancello tutti i dati " & vbCrLf
        testo += "Proseguo?"
        Dim rispo As Integer = MsgBox(testo, vbYesNo, "Attenzione")
        If rispo <> vbYes Then Exit Sub


        Try

            ' azzera 
            Do While DvServiziRuolo.Count <> 0
                ' Each RemoveAt(0) marks the row deleted, and deleted rows leave the view, so
                ' Count falls by one each pass until the loop ends.
                Me.BindingContext.Item(DvServiziRuolo).RemoveAt(0)
                Dim rec As Integer = DsArchivi.Tables("ServiziRuolo").Rows.Count
            Loop

            ' One Update sends all the deletions; if it fails, AcceptChanges is skipped and the
            ' deletions stay pending.
            CnArcDip.Open()
            ' Aggiorna il database
            DaServiziRuolo.Update(DsArchivi, "ServiziRuolo")

            DvServiziRuolo.Table.AcceptChanges()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        Finally
            CnArcDip.Close()
        End Try


        If BmbServiziRuolo.Count = 0 Then
            CmdNuovo_Click(sender, e)

        End If


    End Sub
    ''' <summary>
    ''' Band label for a salary class: only dates after the cutoff get a band, for example class 10
    ''' gives "9-14" and 40 gives "da 35"; an earlier date or a class below 0 returns "NN".
    ''' </summary>
    Private Function Nomeclasse(ByVal datacorrente, ByVal AnnoClasse) As String

        If datacorrente > #12/31/1995# Then
            Select Case AnnoClasse

                Case 0 To 2
                    Return "0-2"
                Case 3 To 8
                    Return "3-8"
                Case 9 To 14
                    Return "9-14"
                Case 15 To 20
                    Return "15-20"
                Case 21 To 27
                    Return "21-27"
                Case 28 To 34

                    Return "28-34"
                Case Is > 34

                    Return "da 35"
            End Select
        End If
        Return "NN"
    End Function
    Private Sub CmdStampa_Click(sender As Object, e As System.EventArgs) Handles CmdStampa.Click
        ' Stampa Pagina corrente

        If sender.focused = False Then Exit Sub

        Dim Stprinter As New ClsPrintPreviewDialogSelectPrinter
        With StampaDatiRuolo
            ' Printer and page settings are copied from the shared sample document in
            ' VbStampaFunzioni.
            .PrinterSettings = VbStampaFunzioni.DocumentoCampione.PrinterSettings
            .DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            .DocumentName = C_Anagrafe.Cognome & " " & C_Anagrafe.Nome & " Dati Utili Stipendi "
            ' Removing before adding keeps exactly one PrintPage handler, so repeated print
            ' commands do not draw the page several times.
            RemoveHandler StampaDatiRuolo.PrintPage, AddressOf StampaDatiRuolo_StampaPagina
            AddHandler StampaDatiRuolo.PrintPage, AddressOf StampaDatiRuolo_StampaPagina
        End With


        Stprinter.Document = StampaDatiRuolo
        Call Stprinter.ShowDialog()
        ' Disposed right after the modal dialog closes.
        Stprinter.Dispose()

    End Sub
    ''' <summary>
    ''' Fills three layout arrays through helpers and prints their non-empty entries; e.HasMorePages
    ''' is never set, so the output is one page.
    ''' </summary>
    Private Sub StampaDatiRuolo_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim X, Y As Integer
        X = FoglioStampa.MargineSinistro
        Dim MargineDestro As Integer = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa

        Dim MargineSup As Integer = FoglioStampa.MargineSuperiore
        Dim MargineInf As Integer = FoglioStampa.MargineInferiore

        Dim RigheServizio, ColonneServizio, Col, Riga As Integer
        StampaDatiRuolo.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        Dim DatiStampa(35) As TipoDatiStampa
        ColonneServizio = 1 + GrdServizi.Columns.Count
        ' One row per period, plus one, plus 20 spare; for example, 4 grid columns and 3 periods
        ' give matrice(5, 24).
        RigheServizio = DvServiziRuolo.Count + 1 + 20
        Dim matrice(ColonneServizio, RigheServizio) As TipoDatiStampa
        ' stampa dei dati del ruolo 
        Dim Datanota(6) As TipoDatiStampa
        Y = 0
        RptInizioReport(DatiStampa, "Dati Stipendi", "Forniti")
        ' The body is drawn from a table copy of the filtered, sorted view, so only the current
        ' worker's periods print, in date order.
        StampaCorpoDatiRuolo(matrice, DvServiziRuolo.ToTable, Y, e)
        StampaNotaBene(Datanota)

        Dim DatoStampa As TipoDatiStampa
        ' The loops start at 1, so index 0 of each array is never printed; entries with an empty
        ' Nome are skipped.
        For iCor = 1 To 35
            DatoStampa = DatiStampa(iCor)
            If DatoStampa.Nome > "" Then
                StampaTestoCor(DatoStampa, e)
            End If
        Next
        For Riga = 1 To RigheServizio
            Dim Dato As TipoDatiStampa
            For Col = 1 To ColonneServizio
                Dato = matrice(Col, Riga)
                If Dato.Nome > "" Then
                    StampaTestoCor(Dato, e)
                End If
            Next
        Next

        Dim DatoNota As TipoDatiStampa
        For iNota = 1 To 6
            DatoNota = Datanota(iNota)
            If DatoNota.Nome > "" Then

                StampaTestoCor(DatoNota, e)

            End If
        Next


    End Sub
    ''' <summary>
    ''' Clears the amount labels, then, for a saved row, refreshes the position list and shows the
    ''' stipendio, funzione and contingenza amounts computed from the row's class, job and start
    ''' date.
    ''' </summary>
    Private Sub BindingManagerBase_PositionChanged(sender As Object, e As System.EventArgs)
        Dim Index As Integer = BmbServiziRuolo.Position
        Dim CodiceMansione As Integer
        Dim AnnoClasse As Integer
        Dim datacorrente As Date


        EtiStipendi.Text = ""
        EtiFunzione.Text = ""
        EtiContingenza.Text = ""

        If Index < 0 Then Exit Sub
        Try
            ' realizza la modifica nella tabelle delle posizioni
            If BmbServiziRuolo.Current.isnew = False Then
                If Index >= 0 And Index < DvServiziRuolo.Count Then
                    CodiceMansione = BmbServiziRuolo.Current.Item("Codicemansione")
                    datacorrente = BmbServiziRuolo.Current.Item("DataInizio")
                    ' The class is read from the view by index, which is the current row here,
                    ' because the manager's position indexes this same view.
                    AnnoClasse = DvServiziRuolo.Item(Index).Item("AnnoClasseStipendio")

                    ' Separate Try blocks let the amounts appear even when the position refresh
                    ' fails.
                    Try

                        AggiornaTabellaPosizioni(datacorrente, CodiceMansione)
                        CmbAnnoClasseStipendio.Text = AnnoClasse
                    Catch ex As Exception
                        MostraErrore(ex, "Errore in tabella servizi ruolo")
                    End Try
                    Try

                        ' "N0" formats with group separators and no decimals; for example, 12345.6
                        ' shows as 12,346 in an English culture.
                        EtiStipendi.Text = ImpStipendi(AnnoClasse, CodiceMansione, datacorrente).ToString("N0")
                        EtiFunzione.Text = ImpFunzione(AnnoClasse, CodiceMansione, datacorrente).ToString("N0")
                        EtiContingenza.Text = ImpContingenza(CodiceMansione, datacorrente, 1).ToString("N0")
                    Catch ex As Exception
                        MostraErrore(ex, " Cambio Riga Ruolo ")
                    End Try
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Errore in tabella servizi ruolo")
        End Try
    End Sub
    Private Sub BindingManagerBase_CurrentChanged(sender As Object, e As System.EventArgs)

    End Sub
    Private Sub BindingManagerBase_AggiuntoNuovo(sender As Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Position helpers for the shared manager; setting Position moves the grid and the detail
    ''' controls together and raises PositionChanged.
    ''' </summary>
    Private Sub MoveNext()
        BmbServiziRuolo.Position += 1
    End Sub
    Private Sub MovePrevious()
        BmbServiziRuolo.Position -= 1
    End Sub
    Private Sub MoveFirst()
        BmbServiziRuolo.Position = 0
    End Sub
    Private Sub MoveLast()
        BmbServiziRuolo.Position = BmbServiziRuolo.Count - 1
    End Sub

    ''' <summary>
    ''' Refreshes the position list from the date and job shown, copies TxtAnnoClasseStipendio into
    ''' the class combo and enables delete only while a grid row is selected.
    ''' </summary>
    Private Sub GrdServizi_SelectionChanged(sender As Object, e As System.EventArgs)

        Dim datacorrente As Date
        ' Ignored unless the grid holds focus.
        If sender.focused = False Then Exit Sub

        Try

            If IsDate(MtxtDataIniziale.Text) Then
                datacorrente = DateValue(MtxtDataIniziale.Text)
                If CmbTipoMansione.ValueMember.ToString > "" Then
                    AggiornaTabellaPosizioni(datacorrente, CInt(Val(CmbTipoMansione.SelectedValue.ToString)))
                End If
            End If
            CmbAnnoClasseStipendio.Text = TxtAnnoClasseStipendio.Text
        Catch ex As Exception
            MostraErrore(ex, "Errore in tabella servizi")
        End Try
        If GrdServizi.SelectedRows.Count > 0 Then
            CmdElimina.Enabled = True
        Else
            CmdElimina.Enabled = False

        End If
    End Sub
End Class
