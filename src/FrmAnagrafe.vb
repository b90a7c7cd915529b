''' <summary>
''' Edits one employee's personal and career record held in the shared C_Anagrafe object, using text
''' boxes, masked date fields, option buttons and combo boxes bound to DataViews over DsArchivi
''' tables. The constructor positions the form, sets tooltips and binds the lists. Each activation
''' copies C_Anagrafe into the controls through AggiornaControlli. User edits flow back through
''' Valore_Cambiato, CmbComune_SelectedValueChanged and OpPzRuolo_CheckedChanged. Most write-back
''' handlers first check that the sender has focus, so values that AggiornaControlli sets from code
''' are not written straight back into the record.
''' </summary>
Public Class FrmAnagrafe
    ''' <summary>
    ''' Views over the Comuni, Province and TabMansione tables, given their table, sort order and
    ''' filter in InizializzaBinding; the town and job lists use two of them as DataSource.
    ''' </summary>
    Dim DVComuni As New DataView
    Dim DVprovince As New DataView
    Dim DvMansione As New DataView
 
    Public Sub New()
        Dim schermo, iWidth As Integer, Primario As Integer
        Dim iX As Integer, Larghezza As Integer

        ' Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()

        ' Aggiungere le eventuali istruzioni di inizializzazione dopo la chiamata a InitializeComponent().
        Try

            ' ***********  Calibro i controlli della maschera ******************       
            Larghezza = Me.Width : iX = 0
            Primario = Screen.PrimaryScreen.WorkingArea.Width
            iWidth = Larghezza
            ' Centres the form horizontally in the primary screen's working area, with a 16-pixel
            ' allowance. For example, a 1920-wide area and a 1000-wide form give
            ' (1920-1000-0-16)/2 = 452. The "/" yields a Double that is rounded to Integer on
            ' assignment.
            Me.Left = (Primario - Larghezza - iX - 16) / 2 : Me.Top = 5
            ' **********  Ripristino la linea guida a zero            
            schermo = Me.Left


            ' Tooltip setup shares a Try with the positioning code, so an error in either skips
            ' the remaining tooltips but not the binding below.
            TTAnagrafe.SetToolTip(TxtCognome, "Indicare il cognome del dipendente")
            TTAnagrafe.SetToolTip(TxtNome, "Indicare il nome del dipendente")
            TTAnagrafe.SetToolTip(TxtSesso, "Indicare il sesso con M o F")
            TTAnagrafe.SetToolTip(MtxtDataNascita, "Indicare la data di nascita del dipendente")
            TTAnagrafe.SetToolTip(MtxtDataImmissioneGiuridica, "Indicare la data di immissione giuridica (cambia anche quella economica)")
            TTAnagrafe.SetToolTip(MtxtDataImmissioneEconomica, "Indicare la data di immissione economica, deve essere non precedente alla giuridica")
            TTAnagrafe.SetToolTip(CmbTipoMansione, "Scegliere la qualifica posseduta la momento della prima immissione in ruolo")
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Anagrafe")
        End Try
        ' ****************************************************************
        Try
            ' Binding runs in its own Try, so a tooltip failure cannot leave the combo boxes
            ' unbound.
            InizializzaBinding()
        Catch ex As Exception
            MostraErrore(ex, "Inizializza Anagrafe")
        End Try

        ' **************************************************************+
    End Sub
    Private Sub FrmAnagrafe_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Panel index 2 of the main window's status bar shows the current employee code.
        MdiInizio.BarraStato.Panels(2).Text = C_Anagrafe.CodiceDipende
       
        Dim I As Short, Inizio As Integer, Termine As Short
        Inizio = 2000
        ' A zero AltriAnni is treated as 10, so the year list runs from 2000 through ten years
        ' past the current year.
        If AltriAnni = 0 Then AltriAnni = 10
        Termine = DateTime.Today.Year

        ' Years are added as trimmed strings; AggiornaControlli later selects the salary year by
        ' setting the combo's Text to match one of them.
        For I = Inizio To Termine + AltriAnni
            CmbAnnoStipendio.Items.Add(I.ToString.Trim)
        Next
     
        Try
            ' An empty employee code is replaced by the marker "NESSUNO".
            If C_Anagrafe.CodiceDipende = "" Then
                C_Anagrafe.CodiceDipende = "NESSUNO"

            End If

        Catch ex As Exception
            MostraErrore(ex, "Attenzione")
        End Try
    End Sub

    Private Sub FrmAnagrafe_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so returning to this MDI child reloads the controls from
        ' C_Anagrafe and overwrites any on-screen text not yet stored there.
        AggiornaControlli()     ' *********  Importo i dati visibili
    End Sub

    ''' <summary>
    ''' The DataSource is assigned after DisplayMember and ValueMember on each combo, so the list
    ''' binds with the right columns from the start.
    ''' </summary>
    Private Sub InizializzaBinding()
        DVComuni.Table = DsArchivi.Tables("Comuni")         ' ********  Lista Comuni
        DVComuni.Sort = "Comune ASC"                        ' **********  Ordino per nome               
        DVprovince.Table = DsArchivi.Tables("Province")     ' ******** Lista Province
        DVprovince.Sort = "Provincia ASC"                   ' **********  Ordino per nome
        DvMansione.Table = DsArchivi.Tables("TabMansione")
        DvMansione.RowFilter = "TipoMansione = 'DCR' "
        DvMansione.Sort = "C_NomeMansione ASC"                   ' **********  Ordino per nome 

        CmbTipoMansione.DisplayMember = "C_NomeMansione"
        CmbTipoMansione.ValueMember = "CodiceMansione"
        CmbTipoMansione.DataSource = DvMansione

        CmbComune.DisplayMember = "Comune"
        CmbComune.ValueMember = "CodiceComune"
        CmbComune.DataSource = DVComuni

        CmbMeseStipendio.DisplayMember = "NomeMese"
        CmbMeseStipendio.ValueMember = "NumeroMese"
        ' The month filter is set on the table's DefaultView rather than on a private DataView, so
        ' it also applies to any other control bound to that same default view.
        DsArchivi.Tables("DatiMesi").DefaultView.RowFilter() = "TipoCalcolo = 'M'"
        CmbMeseStipendio.DataSource = DsArchivi.Tables("DatiMesi").DefaultView

    End Sub


    ''' <summary>
    ''' Enter (key code 13) moves focus forward in tab order, and from the economic hiring date it
    ''' wraps back to the surname. Ctrl+Enter moves backward, and from the surname it wraps to the
    ''' economic hiring date. SuppressKeyPress stops the Enter from reaching the control itself.
    ''' Other keys pass through unchanged.
    ''' </summary>
    Private Sub Tasto_Down(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles OpzNonRuolo.KeyDown, OpzRuolo.KeyDown, CmbTipoMansione.KeyDown, CmbComune.KeyDown, MtxtDataNascita.KeyDown, MtxtDataImmissioneGiuridica.KeyDown, MtxtDataImmissioneEconomica.KeyDown, TxtSesso.KeyDown, TxtNome.KeyDown, TxtCognome.KeyDown
        Dim nomecontrollo As String, TastoPremuto As Integer
        ' sender is Object, so .name is resolved by late binding at run time.
        nomecontrollo = sender.name
        TastoPremuto = e.KeyValue
        Select Case TastoPremuto
            Case 13
                If e.Control = False Then
                    e.SuppressKeyPress = True

                    If nomecontrollo = "MtxtDataImmissioneEconomica" Then
                        TxtCognome.Focus()
                    Else
                        SelectNextControl(ActiveControl, True, True, True, True)
                    End If

                Else
                    e.SuppressKeyPress = True
                    If nomecontrollo = "TxtCognome" Then
                        MtxtDataImmissioneEconomica.Focus()
                    Else

                        SelectNextControl(ActiveControl, False, True, True, True)
                    End If
                End If
        End Select
    End Sub
    Private Sub Controllo_Lascia(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataImmissioneGiuridica.Leave, MtxtDataImmissioneEconomica.Leave, MtxtDataNascita.Leave, TxtSesso.Leave, TxtNome.Leave, TxtCognome.Leave, CmbComune.Leave
        ' Blue marks a field that is not being edited and green the one with focus. The birth date
        ' also has LasciaData on its Leave, which can recolour it red or blue.
        sender.backcolor = Color.Blue
    End Sub
    Private Sub Controllo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataImmissioneGiuridica.Enter, MtxtDataImmissioneEconomica.Enter, CmbComune.Enter, MtxtDataNascita.Enter, TxtSesso.Enter, TxtNome.Enter, TxtCognome.Enter
        sender.backcolor = Color.Green
    End Sub


    Private Sub LasciaData(sender As Object, e As EventArgs) Handles MtxtDataNascita.Leave

        Dim Minimo, Massimo As DateTime, Errore As Integer
        Dim NomeObj, Supporto As String

        ' The check runs only while the control still reports focus. If it does not, the field is
        ' left without validation.
        If sender.focused = False Then Exit Sub
        NomeObj = sender.name

        Supporto = sender.text

        ' A birth date is accepted only between 1 January 1930 and today. ControllaData decides,
        ' and both a False result and a thrown exception count as an error.
        Errore = 0 : Minimo = DateSerial(1930, 1, 1) : Massimo = Today()


        ' ********* Controllo la validità della data
        Try
            If ControllaData(Supporto, Minimo, Massimo) = False Then Errore = 1
        Catch ex As Exception
            Errore = 1
            MostraErrore(ex, "Immissione data nascita")

        End Try
        ' The result is shown only by the background colour (red for invalid). The text in
        ' C_Anagrafe is set separately by Valore_Cambiato.
        If Errore = 0 Then
            sender.backcolor = Color.Blue
        Else
            sender.backcolor = Color.Red
        End If

    End Sub
   
    ''' <summary>
    ''' Only M or F are meant to be kept. Typing either letter, in any case, sets the text to its
    ''' uppercase form. Any other key toggles the current value (for example "M" becomes "F", and
    ''' anything not "M" becomes "M") and is discarded through Chr(0).
    ''' </summary>
    Private Sub TxtSesso_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtSesso.KeyPress
        Dim Supporto, Carattere, Seleziona As String
        Supporto = TxtSesso.Text.ToUpper
        Carattere = e.KeyChar
        Seleziona = UCase(Carattere)

        If Seleziona = "M" Or Seleziona = "F" Then
            TxtSesso.Text = Carattere.ToUpper
        Else
            If Supporto = "M" Then
                TxtSesso.Text = "F"
            Else
                TxtSesso.Text = "M"
            End If
            e.KeyChar = Chr(0) ' ******  Lo scarta
        End If

    End Sub

    Private Sub TxtNumerici_KeyPress(sender As Object, e As KeyPressEventArgs)

        ' Keeps digits and two listed control codes, including 8 (backspace), and turns every
        ' other character into Chr(0), which the text box discards.
        Dim Numero As Int16 = Asc(e.KeyChar)
        If Numero < 48 And Numero <> 24 And Numero <> 8 Then Numero = 0
        If Numero > 57 Then Numero = 0

        '  **********  Scarto un primo zero 
        If e.KeyChar = "0" And sender.text.Length = 0 Then Numero = 0

        e.KeyChar = Chr(Numero)

    End Sub
    '
    Friend Sub AggiornaControlli()
        ' ***************  Importo tutti i dati in maschera (ore, minuti, parametri, etc

        TxtCognome.Text = C_Anagrafe.Cognome
        TxtNome.Text = C_Anagrafe.Nome
        TxtSesso.Text = C_Anagrafe.Sesso

        ' Dates are compared as short-date strings. A value equal to the DataErrata sentinel is
        ' shown as an empty field instead of the sentinel date.
        If C_Anagrafe.DataNascita <> C_Anagrafe.DataErrata.ToShortDateString Then MtxtDataNascita.Text = C_Anagrafe.DataNascita Else MtxtDataNascita.Text = ""

        Try
            ' Setting SelectedValue to a code the list lacks may raise an exception. It is
            ' swallowed so the rest of the form still loads.
            CmbComune.SelectedValue = C_Anagrafe.CodiceComuneNasc

        Catch ex As Exception

        End Try

        ' The 1900-01-01 short-date string marks "no date" for career dates, so such dates are
        ' displayed as blanks.
        If C_Anagrafe.Carriera.DataImmissioneGiuridica <> New DateTime(1900, 1, 1).ToShortDateString Then MtxtDataImmissioneGiuridica.Text = C_Anagrafe.Carriera.DataImmissioneGiuridica Else MtxtDataImmissioneGiuridica.Text = ""
        If C_Anagrafe.Carriera.DataImmissioneGiuridica <> New DateTime(1900, 1, 1).ToShortDateString Then MtxtDataImmissioneGiuridica.Text = C_Anagrafe.Carriera.DataImmissioneGiuridica Else MtxtDataImmissioneGiuridica.Text = ""

        If C_Anagrafe.Carriera.DataImmissioneEconomica <> New DateTime(1900, 1, 1).ToShortDateString Then MtxtDataImmissioneEconomica.Text = C_Anagrafe.Carriera.DataImmissioneEconomica Else MtxtDataImmissioneEconomica.Text = ""

        ' The request date uses ">" on the string forms, so any value that sorts at or below the
        ' 1900-01-01 string is shown empty.
        If C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera > New DateTime(1900, 1, 1).ToShortDateString Then MtxtDataRichiestaRicostruzioneCarriera.Text = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera Else MtxtDataRichiestaRicostruzioneCarriera.Text = ""

        TxtSesso.Text = C_Anagrafe.Sesso

        ' I valori delle colonne NumeroMese e CodiceMansione sono Short: Mono confronta il valore col tipo
        CmbMeseStipendio.SelectedValue = CShort(C_Anagrafe.MeseCalcoloStipendio)
        CmbTipoMansione.SelectedValue = CShort(C_Anagrafe.Carriera.CodiceMansioneImmissione)
        Try
            ' The year is set through Text, so it only matches an item if the stored year falls
            ' within the list built on Load.
            CmbAnnoStipendio.Text = C_Anagrafe.AnnoCalcoloStipendio
        Catch ex As Exception
            ShowError()
        End Try


        ' Setting Checked raises OpPzRuolo_CheckedChanged, which has no focus check and so also
        ' enables or disables the related group box.
        If C_Anagrafe.Carriera.CKRuolo = True Then
            OpzRuolo.Checked = True
        Else
            OpzRuolo.Checked = False
        End If

        If C_Anagrafe.Carriera.CKRichiestaCalcoloRicostruzioneCarriera = True Then
            CKSIRichiestaCarrieraPreruolo.Checked = True
        Else
            CKSIRichiestaCarrieraPreruolo.Checked = False
        End If

    End Sub
    '
    '
    ' Mono non solleva TextChanged quando la scelta col mouse dalla lista parte da una casella senza
    ' scelta: SelectionChangeCommitted, sollevato solo dalle scelte dell'utente, la registra
    Private Sub Valore_Cambiato(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MTxtOrarioSvolto.TextChanged, CmbTipoMansione.TextChanged, CmbComune.TextChanged, MtxtDataRichiestaRicostruzioneCarriera.TextChanged, MtxtDataImmissioneEconomica.TextChanged, MtxtDataImmissioneGiuridica.TextChanged, MtxtDataNascita.TextChanged, TxtSesso.TextChanged, TxtNome.TextChanged, TxtCognome.TextChanged, CmbAnnoStipendio.TextChanged, CmbMeseStipendio.TextChanged,
        CmbTipoMansione.SelectionChangeCommitted, CmbComune.SelectionChangeCommitted, CmbAnnoStipendio.SelectionChangeCommitted, CmbMeseStipendio.SelectionChangeCommitted
        Dim Supporto As String

        ' The focus check skips changes made by code, such as the loads in AggiornaControlli, so
        ' only user edits reach C_Anagrafe.
        If sender.focused = False Then Exit Sub
        Try
            ' An empty field is not stored as typed. Each field gets its own reset value (empty
            ' text, the DataErrata sentinel, "M", or job code 25), and Exit Try skips the store
            ' step below.
            If sender.TEXT = "" Then
                MsgBar("Il dato non può essere nullo, Valori non aggiornati", 0)
                Select Case sender.name
                    Case "TxtNome"
                        C_Anagrafe.Nome = ""
                    Case "TxtCognome"
                        C_Anagrafe.Cognome = ""
                    Case "MtxtDataNascita"
                        C_Anagrafe.DataNascita = C_Anagrafe.DataErrata
                    Case "TxtSesso"
                        C_Anagrafe.Sesso = "M"
                    Case "MtxtDataImmissioneGiuridica"
                        C_Anagrafe.Carriera.DataImmissioneGiuridica = ""
                    Case "MtxtDataImmissioneEconomica"
                        C_Anagrafe.Carriera.DataImmissioneEconomica = C_Anagrafe.DataErrata
                    Case "MtxtDataRichiestaRicostruzioneCarriera"
                        C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = C_Anagrafe.DataErrata
                    Case "CmbTipoMansione"
                        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
                    Case "CmbComune"
                        C_Anagrafe.CodiceComuneNasc = ""

                    Case "MTxtOrarioSvolto"
                        MTxtOrarioSvolto.Text = ""

                End Select
                Exit Try
            Else

                Supporto = sender.text
            End If
            ' Text fields store the typed text. The two data-bound combos store SelectedValue, the
            ' key column, and the job combo also stores its display text as the job name.
            Select Case sender.name
                Case "TxtNome"
                    C_Anagrafe.Nome = Supporto
                Case "TxtCognome"
                    C_Anagrafe.Cognome = Supporto
                Case "MtxtDataNascita"
                    C_Anagrafe.DataNascita = Supporto
                Case "TxtSesso"
                    C_Anagrafe.Sesso = Supporto
                Case "MtxtDataImmissioneGiuridica"
                    C_Anagrafe.Carriera.DataImmissioneGiuridica = Supporto
                Case "MtxtDataImmissioneEconomica"
                    C_Anagrafe.Carriera.DataImmissioneEconomica = Supporto
                Case "MtxtDataRichiestaRicostruzioneCarriera"
                    C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = Supporto

                Case "CmbTipoMansione"
                    C_Anagrafe.Carriera.CodiceMansioneImmissione = CmbTipoMansione.SelectedValue
                    Try
                        C_Anagrafe.Carriera.NomeMansione = CmbTipoMansione.Text

                    Catch ex As Exception
                        MostraErrore(ex, "Errore nella mansione")
                    End Try
                Case "CmbComune"
                    Try
                        C_Anagrafe.CodiceComuneNasc = CmbComune.SelectedValue

                    Catch ex As Exception
                        MsgBar("Errore nel comune", 0)
                    End Try
                Case "MTxtOrarioSvolto"
                    Try
                        C_Anagrafe.OrarioSvolto = Supporto
                    Catch ex As Exception
                        ' If the working hours text cannot be assigned, the hours fall back to
                        ' zero rather than keeping the old value.
                        C_Anagrafe.OrarioSvolto = 0
                    End Try
                Case "CmbAnnoStipendio"
                    C_Anagrafe.AnnoCalcoloStipendio = Supporto
                Case "CmbMeseStipendio"
                    C_Anagrafe.MeseCalcoloStipendio = CmbMeseStipendio.selectedvalue

            End Select


        Catch ex As FormatException
            ' *********  gestisco l'errore.
        Catch ex As Exception
            ' A FormatException from the assignments above is swallowed with no message. Any other
            ' error is reported together with the control name.
            MostraErrore(ex, "Inserimento dati " & sender.name)

        End Try
    End Sub
    Private Sub CmbComune_SelectedValueChanged(sender As Object, e As EventArgs) Handles CmbComune.SelectedValueChanged
        If sender.focused = False Then Exit Sub
        Try
            ' SelectedItem is a DataRowView of the Comuni view, so its columns are read by name.
            ' The code, abbreviation, name and postal code of the birthplace are copied together
            ' to keep them consistent, and the abbreviation is echoed in Etisigla.
            C_Anagrafe.CodiceComuneNasc = CmbComune.SelectedItem("CodiceComune").ToString
            C_Anagrafe.SiglaComuneNasc = CmbComune.SelectedItem("Sigla").ToString
            C_Anagrafe.NomeComuneNasc = CmbComune.SelectedItem("Comune").ToString
            C_Anagrafe.CAPComuneNasc = CmbComune.SelectedItem("CAP").ToString
            Etisigla.Text = C_Anagrafe.SiglaComuneNasc
        Catch ex As Exception
            MsgBar("Errore nel comune", 0)
        End Try
    End Sub

    ''' <summary>
    ''' Each option keeps its flag in C_Anagrafe.Carriera and the enabled state of its group box in
    ''' step. The hiring-date fields can be edited only while the employee is marked as tenured. The
    ''' request-date field can be edited only while a career reconstruction is requested.
    ''' </summary>
    Private Sub OpPzRuolo_CheckedChanged(sender As Object, e As EventArgs) Handles OpzRuolo.CheckedChanged, CKSIRichiestaCarrieraPreruolo.CheckedChanged
        Dim Supporto As String
        Supporto = sender.name
        If Supporto = "OpzRuolo" Then
            If OpzRuolo.Checked = True Then
                C_Anagrafe.Carriera.CKRuolo = True
                GpbImmissioneRuolo.Enabled = True
            Else
                C_Anagrafe.Carriera.CKRuolo = False
                GpbImmissioneRuolo.Enabled = False
            End If
        Else
            If Supporto = "CKSIRichiestaCarrieraPreruolo" Then
                If CKSIRichiestaCarrieraPreruolo.Checked = True Then
                    C_Anagrafe.Carriera.CKRichiestaCalcoloRicostruzioneCarriera = True
                    GpbDataRichiesta.Enabled = True
                Else
                    C_Anagrafe.Carriera.CKRichiestaCalcoloRicostruzioneCarriera = False
                    GpbDataRichiesta.Enabled = False
                End If

            End If
        End If
    End Sub


End Class
