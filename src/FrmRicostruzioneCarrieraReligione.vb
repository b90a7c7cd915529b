''' <summary>
''' Shows a career reconstruction for the record held in C_Anagrafe. On load the fields are filled
''' from C_Anagrafe.Carriera, and each user edit of a date, of the job combo or of the pre-role and
''' military years, months and days is written back to that object. After every change,
''' CalcolaCarriera_e_AggiornaEtichette empties TabellaDati and asks Carriera to refill it, then
''' shows the resulting figures in labels or the error text in the status bar. TabellaDati is shared
''' by the grid, the calculation and the print helpers.
''' </summary>
Public Class FrmRicostruzioneCarrieraReligione
    ''' <summary>
    ''' Holds only the schema of DsCalcoli.CarrieraRuoloReligione after the Clone in the
    ''' constructor. Its rows come from each recalculation, and the grid is bound to this same
    ''' object, so the grid always shows the latest result.
    ''' </summary>
    Dim TabellaDati As New DataTable
    Dim CodiceMotivo As Integer

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' TabellaDati is cloned before InizializzaBinding runs because the grid is bound to it there.
    ''' Binding errors are shown in a message box and do not stop the form from being built.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        ' Il Designer di Windows Form richiede questa chiamata.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Aggiungere le eventuali istruzioni di inizializzazione dopo InitializeComponent().
        TabellaDati = DsCalcoli.CarrieraRuoloReligione.Clone()
        'La Classe Stipendio usata per il calcolo è quella assegnata dal Giur Ricostruzione se è >0
        Try
            InizializzaBinding()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
    End Sub
    Public Sub InizializzaBinding()
        'CmbMansione

        MsgBar("Binding Immissioni in ruolo", 0)
        Dim VistaMansione As DataView
        VistaMansione = New DataView(DsArchivi.Tables("TabMansione"))
        ' Only rows with TipoContratto = 1 are offered, sorted by name, and SelectedValue then
        ' holds CodiceMansione.
        VistaMansione.RowFilter = "TipoContratto = 1"
        VistaMansione.Sort = "C_NomeMansione"
        With CmbMansione
            .DisplayMember = "C_NomeMansione"
            .ValueMember = "CodiceMansione"
            ' DataSource is set after DisplayMember and ValueMember, so the list binds once with
            ' the right members.
            .DataSource = VistaMansione
        End With


        ' With AutoGenerateColumns off, the grid shows only the columns defined in the designer,
        ' bound through their DataPropertyName.
        GrdCarrieraRicostruzionePreruolo.AutoGenerateColumns = False
        GrdCarrieraRicostruzionePreruolo.DataSource = TabellaDati
        MsgBar("", 0)
    End Sub

    ''' <summary>
    ''' Fills the controls from C_Anagrafe.Carriera, then runs one calculation so that labels and
    ''' grid match the stored data when the form opens.
    ''' </summary>
    Private Sub FrmImmissioneRuolo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MsgBar("Carico Dati", 0)
        TabellaDati.Clear()
        ' A calculation date of 1/1/1900 is replaced by the request date. For example, a request
        ' of 15/03/2010 with a calculation date of 1/1/1900 leaves both dates at 15/03/2010.
        If C_Anagrafe.Carriera.DataCalcoloRicostruzioneCarriera = #1/1/1900# Then
            C_Anagrafe.Carriera.DataCalcoloRicostruzioneCarriera = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
        End If
        Try
            ' Dates equal to Date.MinValue leave the masked boxes empty.
            If C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera > Date.MinValue Then MtxtDataRichiestaRicostruzione.Text = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
            If C_Anagrafe.Carriera.DataCalcoloRicostruzioneCarriera > Date.MinValue Then MtxtDataCalcoloRicostruzione.Text = C_Anagrafe.Carriera.DataCalcoloRicostruzioneCarriera
            TxtAnniPreruolo.Text = C_Anagrafe.Carriera.AnniPreruolo.ToString
            TxtMesiPreruolo.Text = C_Anagrafe.Carriera.MesiPreruolo.ToString
            TxtGiorniPreruolo.Text = C_Anagrafe.Carriera.GiorniPreruolo.ToString
            TxtAnniMilitare.Text = C_Anagrafe.Carriera.AnniMilitare.ToString
            TxtMesiMilitare.Text = C_Anagrafe.Carriera.MesiMilitare.ToString
            TxtGiorniMIlitare.Text = C_Anagrafe.Carriera.GiorniMilitare.ToString
            ' CodiceMansione e' Short: Mono confronta il valore col tipo
            CmbMansione.SelectedValue = CShort(C_Anagrafe.Carriera.CodiceMansioneImmissione)

            ' Setting these texts in code does not write back to Carriera, because the change
            ' handlers exit when the sender lacks focus.
            CalcolaCarriera_e_AggiornaEtichette()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
        End Try
        MsgBar("", 0)


    End Sub

    ''' <summary>
    ''' Writes the changed date or job code back to Carriera and then recalculates.
    ''' </summary>
    Private Sub CambioValore(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MtxtDataCalcoloRicostruzione.TextChanged, _
    MtxtDataRichiestaRicostruzione.TextChanged, CmbMansione.SelectedValueChanged


        ' Changes made by code, such as those during Load or binding, come from unfocused controls
        ' and are ignored. Only a focused control, meaning a user edit, passes this check.
        If sender.focused = False Then Exit Sub

        Dim Diz As String
        Dim Diz2 As String
        Dim x As Integer
        Try
            ' The case is chosen by the control's Name through late binding, so renaming a control
            ' in the designer makes its case stop matching without any error.
            Select Case sender.name
                Case "MtxtDataRichiestaRicostruzione"

                    Diz = MtxtDataRichiestaRicostruzione.Text
                    C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = MtxtDataRichiestaRicostruzione.Text
                Case "MtxtDataCalcoloRicostruzione"

                    Diz2 = MtxtDataCalcoloRicostruzione.Text
                    C_Anagrafe.Carriera.DataCalcoloRicostruzioneCarriera = MtxtDataCalcoloRicostruzione.Text
                Case "CmbMansione"
                    C_Anagrafe.Carriera.CodiceMansioneImmissione = CmbMansione.SelectedValue

            End Select

        Catch ex As Exception
            ' On a failed conversion, the same control name picks which Carriera property is
            ' reset, and the job code becomes -1.
            Select Case sender.name
                Case "MtxtDataRichiestaRicostruzione"

                    C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = ""
                Case "MtxtDataCalcoloRicostruzione"
                    Diz2 = MtxtDataCalcoloRicostruzione.Text
                    C_Anagrafe.Carriera.DataCalcoloRicostruzioneCarriera = ""
                Case "CmbMansione"
                    C_Anagrafe.Carriera.CodiceMansioneImmissione = -1

            End Select
        End Try

        ' Recalculation runs on both the normal path and the reset path.
        CalcolaCarriera_e_AggiornaEtichette()


    End Sub


    ''' <summary>
    ''' Follows the same pattern as CambioValore for the six pre-role and military duration boxes.
    ''' Val reads the leading number and gives 0 when there is none; for example, "3a" gives 3 and
    ''' "" gives 0.
    ''' </summary>
    Private Sub CambiaPreruolo(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtAnniPreruolo.TextChanged, TxtGiorniPreruolo.TextChanged, TxtMesiPreruolo.TextChanged, _
            TxtAnniMilitare.TextChanged, TxtGiorniMIlitare.TextChanged, TxtMesiMilitare.TextChanged

        If sender.focused = False Then Exit Sub

        Try
            Select Case sender.name


                Case "TxtAnniPreruolo"

                    C_Anagrafe.Carriera.AnniPreruolo = Val(sender.text)

                Case "TxtMesiPreruolo"

                    C_Anagrafe.Carriera.MesiPreruolo = Val(sender.text)

                Case "TxtGiorniPreruolo"

                    C_Anagrafe.Carriera.GiorniPreruolo = Val(sender.text)

                Case "TxtAnniMilitare"

                    C_Anagrafe.Carriera.AnniMilitare = Val(sender.text)

                Case "TxtMesiMilitare"

                    C_Anagrafe.Carriera.MesiMilitare = Val(sender.text)

                Case "TxtGiorniMIlitare"

                    C_Anagrafe.Carriera.GiorniMilitare = Val(sender.text)
            End Select
        Catch ex As Exception
            ' If the assignment throws, the matching field becomes 0.
            Select Case sender.name


                Case "TxtAnniPreruolo"

                    C_Anagrafe.Carriera.AnniPreruolo = 0

                Case "TxtMesiPreruolo"

                    C_Anagrafe.Carriera.MesiPreruolo = 0

                Case "TxtGiorniPreruolo"

                    C_Anagrafe.Carriera.GiorniPreruolo = 0

                Case "TxtAnniMilitare"

                    C_Anagrafe.Carriera.AnniMilitare = 0

                Case "TxtMesiMilitare"

                    C_Anagrafe.Carriera.MesiMilitare = 0

                Case "TxtGiorniMIlitare"

                    C_Anagrafe.Carriera.GiorniMilitare = 0
            End Select
        End Try
        ' Every accepted edit refreshes the labels and the grid straight away.
        CalcolaCarriera_e_AggiornaEtichette()


    End Sub
    Private Sub CmdCalcola_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCalcola.Click
        CalcolaCarriera_e_AggiornaEtichette()
    End Sub

    Private Sub CmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampa.Click
        ' Empties DsCalcoli.CarrieraRuoloReligione, then passes TabellaDati and a report name to
        ' ClsStampaTabella.
        DsCalcoli.CarrieraRuoloReligione.Clear()
        Dim Stampare As New ClsStampaTabella
        With Stampare
            .TabellaDati = TabellaDati
            .Nometabella = "RicostruzioneCarrieraReligione"
        End With
    End Sub

    Private Sub CmdStampaRicostruzione_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdStampaRicostruzione.Click
        ' Hands C_Anagrafe itself, the current result table and the report name to
        ' ClsStampaRicostruzione.
        Dim Stampare As New ClsStampaRicostruzione
        With Stampare
            .Carriera = C_Anagrafe
            .TabellaDati = TabellaDati
            .Nometabella = "StampaRicostruzioneCarriera"
        End With
    End Sub

    ''' <summary>
    ''' Prints the grid across pages. Pagina and QuaRiga are Static, so they keep their values
    ''' between PrintPage calls of one job, and QuaRiga carries the next starting row.
    ''' </summary>
    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles StampaTabella.PrintPage
        Static Pagina As Integer
        Static QuaRiga As Integer
        Dim Stampa As New ClsStampaDataGridView(GrdCarrieraRicostruzionePreruolo)
        Dim Y1, Y2, Q As Integer
        Dim Fnt As Font
        Q = GrdCarrieraRicostruzionePreruolo.Rows.Count
        Fnt = GrdCarrieraRicostruzionePreruolo.DefaultCellStyle.Font
        Y1 = 0

        StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings
        Pagina += 1
        Y1 = QuaRiga

        Stampa.RigaIniziale = Y1
        Stampa.Draw(e)
        QuaRiga = Stampa.RigaFinale
        ' While RigaFinale is below the last row index (Q - 1), another page is requested. For
        ' example, with 50 rows and a RigaFinale of 30 on page 1, page 2 starts at row 30.
        If QuaRiga < Q - 1 Then
            ' The page number is drawn only on pages that are followed by another.
            e.Graphics.DrawString("Pagina n." & Pagina, Fnt, Brushes.Black, 100, 20)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Both counters go back to 0 at the end, so the next print job starts from row 0 and
            ' page 1.
            QuaRiga = 0
            Pagina = 0

        End If

    End Sub
    ''' <summary>
    ''' Rebuilds TabellaDati from scratch on each call. The Boolean result picks between blanking
    ''' every label with DatoErrore in the status bar and showing the C_Inquadramento figures.
    ''' </summary>
    Private Sub CalcolaCarriera_e_AggiornaEtichette()
        TabellaDati.Clear()
        Dim DatiOk As Boolean = C_Anagrafe.Carriera.CalcolaRicostruzioneCarrieraSenzaRuolo(TabellaDati)

        If DatiOk = False Then

            BarraStato.Panels("DatoErrore").Text = C_Anagrafe.Carriera.DatoErrore
            Me.EtiAnniPreRuoloGiur.Text = ""
            Me.EtiMesiPreRuoloGiur.Text = ""
            Me.EtiGiorniPreRuoloGiur.Text = ""

            Me.EtiAnniPreRuoloEcon.Text = ""
            Me.EtiMesiPreRuoloEcon.Text = ""
            Me.EtiGiorniPreRuoloEcon.Text = ""

            Me.EtiAnniRuolo.Text = ""
            Me.EtiMesiRuolo.Text = ""
            Me.EtiGiorniRuolo.Text = ""

            Me.EtiAnniTotale.Text = ""
            Me.EtiMesiTotale.Text = ""
            Me.EtiGiorniTotale.Text = ""
            Me.EtiDataConfermaRicostruzione.Text = ""
            Me.EtiClasseAssegnataRicostruzione.Text = ""
            Me.EtiAnniAssegnatiRicostruzione.Text = ""


        Else
            EtiAnniPreRuoloGiur.Text = C_Anagrafe.Carriera.C_Inquadramento.AnniPreRuoloGiur
            EtiMesiPreRuoloGiur.Text = C_Anagrafe.Carriera.C_Inquadramento.MesiPreRuoloGiur
            EtiGiorniPreRuoloGiur.Text = C_Anagrafe.Carriera.C_Inquadramento.GiorniPreRuoloGiur.ToString

            EtiAnniPreRuoloEcon.Text = C_Anagrafe.Carriera.C_Inquadramento.AnniPreRuoloEcon.ToString
            EtiMesiPreRuoloEcon.Text = C_Anagrafe.Carriera.C_Inquadramento.MesiPreRuoloEcon.ToString
            EtiGiorniPreRuoloEcon.Text = C_Anagrafe.Carriera.C_Inquadramento.GiorniPreRuoloEcon.ToString

            EtiAnniRuolo.Text = C_Anagrafe.Carriera.C_Inquadramento.AnniRuolo.ToString
            EtiMesiRuolo.Text = C_Anagrafe.Carriera.C_Inquadramento.MesiRuolo.ToString
            EtiGiorniRuolo.Text = C_Anagrafe.Carriera.C_Inquadramento.GiorniRuolo.ToString

            EtiAnniTotale.Text = C_Anagrafe.Carriera.C_Inquadramento.AnniTotale.ToString
            EtiMesiTotale.Text = C_Anagrafe.Carriera.C_Inquadramento.MesiTotale.ToString
            EtiGiorniTotale.Text = C_Anagrafe.Carriera.C_Inquadramento.GiorniTotale.ToString
            EtiDataConfermaRicostruzione.Text = C_Anagrafe.Carriera.DataConfermaRicostruzione.ToShortDateString
            EtiClasseAssegnataRicostruzione.Text = C_Anagrafe.Carriera.C_Inquadramento.NomeClasseAssegnataRicostruzione
            EtiAnniAssegnatiRicostruzione.Text = C_Anagrafe.Carriera.C_Inquadramento.ClasseAssegnataRicostruzione.ToString
            ' Messaggio is shown once and then cleared, so a later successful run shows it only if
            ' Carriera sets it again.
            BarraStato.Panels("DatoErrore").Text = C_Anagrafe.Carriera.Messaggio
            C_Anagrafe.Carriera.Messaggio = ""
        End If
    End Sub

    Private Sub CmdValutaPreruolo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdValutaPreruolo.Click
        Dim Anni As Integer
        Dim Mesi As Integer
        Dim Dataefficaciafinale As Date = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera

        ' Computes valid pre-role years and months from the archive for CodiceDipende, from
        ' 1/1/1900 up to the request date, and stores them in Carriera; days are left unchanged.
        VBCaricaArchivi.ValutaMesiValidiPreruolo(C_Anagrafe.CodiceDipende, Anni, Mesi, #1/1/1900#, Dataefficaciafinale)
        C_Anagrafe.Carriera.AnniPreruolo = Anni
        C_Anagrafe.Carriera.MesiPreruolo = Mesi

        ' The button holds focus, so setting these boxes does not enter CambiaPreruolo, and the
        ' explicit recalculation below is needed.
        Me.TxtAnniPreruolo.Text = C_Anagrafe.Carriera.AnniPreruolo.ToString
        Me.TxtMesiPreruolo.Text = C_Anagrafe.Carriera.MesiPreruolo.ToString
        CalcolaCarriera_e_AggiornaEtichette()
    End Sub

End Class
