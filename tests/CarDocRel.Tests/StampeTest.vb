Imports System.IO
Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Stampe: ogni pulsante Stampa apre l'anteprima del programma sul suo documento. Mentre l'anteprima
''' e' aperta, Anteprima ne conta le pagine ristampando il documento con un PreviewPrintController,
''' poi la stampa col primo pulsante della sua barra sulla coda PDF (scelta della stampante: OK) e la
''' chiude; il testo disegnato viene dal PDF (pdftotext).
''' </summary>
Public Class StampeTest

    ''' <summary>
    ''' Docente di religione (mansione 25) con quattro servizi dal 1997/98, cinque anni utili validi
    ''' dal 1997 al 2001, richiesta di ricostruzione il 1/10/2001 e due periodi di ruolo, salvato e
    ''' riletto come all'avvio e scelto; poi il documento campione come all'avvio.
    ''' </summary>
    Private Sub DocenteConCarriera()
        AvviaSuArchivi()
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = "SP001"
        C_Anagrafe.Cognome = "Rossi"
        C_Anagrafe.Nome = "Maria"
        C_Anagrafe.Sesso = "F"
        C_Anagrafe.DataNascita = #5/2/1965#
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        Assert.True(SalvaDipende("SP001", "", 0))
        For Anno As Integer = 1997 To 2001
            AnnoUtileValido("SP001", Anno)
        Next
        DsArchivi.DateCarriera.Rows.Add("SP001", #10/1/2001#, 170, True)
        Assert.True(SalvaDipende("SP001", "", 0))
        ' servizi e periodi di ruolo come li salvano le loro maschere
        For Anno As Integer = 1997 To 2000
            DsArchivi.ServiziPreruoloReligione.Rows.Add("SP001", "IncAn", 25, New Date(Anno, 9, 15), New Date(Anno + 1, 6, 30), 18, "ScuSu", True, False, 18)
        Next
        For Each Periodo In {(#9/1/2001#, 100, 0), (#9/1/2004#, 110, 3)}
            Dim Riga As DataRow = DsArchivi.Tables("ServiziRuolo").NewRow
            Riga("CodiceLavoratore") = "SP001"
            Riga("DataInizio") = Periodo.Item1
            Riga("CodiceMotivazione") = Periodo.Item2
            Riga("CodiceMansione") = 25
            Riga("OrarioSvolto") = 18
            Riga("AnnoClasseStipendio") = Periodo.Item3
            DsArchivi.Tables("ServiziRuolo").Rows.Add(Riga)
        Next
        CnArcDip.Open()
        DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreruoloReligione")
        DaServiziRuolo.Update(DsArchivi, "ServiziRuolo")
        CnArcDip.Close()
        DsArchivi = New DtsArchivi
        InserisciDati()
        Assert.True(CaricaDsArchivi())
        Assert.True(LeggeDipende("SP001"))
        DsCalcoli.Clear()
        Assert.True(ImpostaDocumentoCampione())
    End Sub

    ''' <summary>Stampa come l'utente: il pulsante della maschera, poi l'anteprima con Anteprima</summary>
    Private Function Stampa(ByVal Pulsante As Button) As Anteprima
        Dim Risultato As New Anteprima
        Using Risposte As New Messaggi
            Using Risultato
                Pulsante.Focus()
                Pulsante.PerformClick()
            End Using
            Assert.Empty(Risposte.Testi)
        End Using
        Return Risultato
    End Function

    Private Shared Function Conta(ByVal Testo As String, ByVal Cerca As String) As Integer
        Return (Testo.Length - Testo.Replace(Cerca, "").Length) \ Cerca.Length
    End Function

    ''' <summary>Una pagina verticale con l'intestazione del docente e il titolo</summary>
    Private Shared Sub PaginaDelDocente(ByVal A As Anteprima, ByVal Titolo As String)
        Assert.Equal(1, A.Pagine)
        Assert.False(A.Orizzontale)
        Assert.Contains(Titolo, A.Testo)
        Assert.Contains("Rossi Maria", A.Testo)
        Assert.Contains("05/02/1965", A.Testo)
        Assert.Contains("Religione scuola secondaria", A.Testo)
    End Sub

    <Fact>
    Public Sub StampeDelPreruoloConLeRigheDelleMaschere()
        DocenteConCarriera()
        Using F As New FrmServiziPreuroloReligione
            F.Show()
            Application.DoEvents()
            Dim A As Anteprima = Stampa(F.CmdStampa)
            PaginaDelDocente(A, "Servizi Preruolo")
            Assert.Equal(4, Conta(A.Testo, "Incarico Annuale"))
            For Anno As Integer = 1997 To 2000
                Assert.Contains(New Date(Anno, 9, 15).ToString("MM/dd/yyyy") & " " & New Date(Anno + 1, 6, 30).ToString("MM/dd/yyyy") & " 18 Scuola Superiore 0 9 16 SI N", A.Testo)
            Next
            F.Close()
        End Using

        Using F As New FrmRiepioloServiziPreruolo
            F.Show()
            Application.DoEvents()
            F.CmdCalcola.PerformClick()
            ' riassunto per periodi, poi per anni
            Dim A As Anteprima = Stampa(F.CmdStampa)
            PaginaDelDocente(A, "Riepilogo Periodi")
            Assert.Equal(DsCalcoli.AnniPreruoloReligione.Rows.Count, Conta(A.Testo, "Religione scuola secondaria") - 1)
            For Each Riga As DataRow In DsCalcoli.AnniPreruoloReligione.Rows
                Assert.Contains(CStr(Riga("C_AnnoScolastico")), A.Testo)
            Next
            F.TabPreruolo.SelectedIndex = 1
            A = Stampa(F.CmdStampa)
            PaginaDelDocente(A, "Riepilogo Anni")
            Assert.Equal(4, DsCalcoli.AnniPreruoloReligioneTotale.Rows.Count)
            Assert.Equal(4, Conta(A.Testo, "Religione scuola secondaria") - 1)
            For Anno As Integer = 1997 To 2000
                Assert.Contains(Anno & "/" & (Anno + 1), A.Testo)
            Next
            F.Close()
        End Using

        Using F As New FrmDatiUtiliPreruoloReligione
            F.Show()
            Application.DoEvents()
            Dim A As Anteprima = Stampa(F.CmdStampaDatiUtili)
            PaginaDelDocente(A, "Dati Utili Preruolo")
            ' anno, mansione, giorni, titolo SI, ragioni strutturali N, valido SI, mesi, motivazione
            For Anno As Integer = 1997 To 2001
                Assert.Contains(Anno & "/" & (Anno + 1) & " Religione scuola secondaria 200 SI N SI 12 120", A.Testo)
            Next
            F.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Docente senza servizi: la maschera si apre sulla riga nuova vuota, la stampa ha l'intestazione
    ''' del docente e nessuna riga, e la riga nuova resta per il primo servizio
    ''' </summary>
    <Fact>
    Public Sub StampaDeiServiziDiUnDocenteSenzaServizi()
        AvviaSuArchivi()
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = "SP002"
        C_Anagrafe.Cognome = "Verdi"
        C_Anagrafe.Nome = "Anna"
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        Assert.True(SalvaDipende("SP002", "", 0))
        Assert.True(ImpostaDocumentoCampione())
        Using F As New FrmServiziPreuroloReligione
            F.Show()
            Application.DoEvents()
            Dim A As Anteprima = Stampa(F.CmdStampa)
            Assert.Equal(1, A.Pagine)
            Assert.Contains("Servizi Preruolo", A.Testo)
            Assert.Contains("Verdi Anna", A.Testo)
            ' la mansione compare solo nell'intestazione
            Assert.Equal(1, Conta(A.Testo, "Religione scuola secondaria"))
            Assert.Equal(1, DsArchivi.ServiziPreruoloReligione.DefaultView.Count)
            Assert.Empty(DsArchivi.ServiziPreruoloReligione.Rows)
            F.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StampeDellaCarrieraEDellaRicostruzioneInTrePagine()
        DocenteConCarriera()
        Using F As New FrmCarrieraCompletaSenzaRuolo
            F.Show()
            Application.DoEvents()
            Assert.NotEqual(0, DsCalcoli.CarrieraRuoloReligione.Rows.Count)
            Dim A As Anteprima = Stampa(F.CmdStampa)
            PaginaDelDocente(A, "Carriera Preruolo")
            For Each Riga As DataRow In DsCalcoli.CarrieraRuoloReligione.Rows
                Assert.Contains(CDate(Riga("DataCorrente")).ToString("MM/dd/yyyy") & " " & CStr(Riga("C_Motivazione")) & " " & CStr(Riga("NomeClasseStip")), A.Testo)
            Next
            F.Close()
        End Using

        Using F As New FrmRicostruzioneCarrieraReligione
            F.Show()
            Application.DoEvents()
            ' Stampa Tabella: le righe della griglia
            Dim Righe() As DataRow = CType(F.GrdCarrieraRicostruzionePreruolo.DataSource, DataTable).Select()
            Assert.NotEmpty(Righe)
            Dim A As Anteprima = Stampa(F.CmdStampa)
            PaginaDelDocente(A, "Ricostruzione Carriera")
            For Each Riga As DataRow In Righe
                Assert.Contains(CDate(Riga("DataCorrente")).ToString("MM/dd/yyyy") & " " & CStr(Riga("C_Motivazione")), A.Testo)
            Next
            ' Stampa: anni utili, calcolo della posizione, sviluppo della carriera
            A = Stampa(F.CmdStampaRicostruzione)
            Assert.Equal(3, A.Pagine)
            Dim Pagine() As String = A.Testo.Split(ChrW(12))
            Assert.Contains("Anni di preruolo di cui si chiede la valutazione: 5", Pagine(0))
            Assert.Equal(5, Conta(Pagine(0), "Anno valido"))
            Assert.Contains("Pagina n.1", Pagine(0))
            Assert.Contains("A decorrerre dal 10/01/2001", Pagine(1))
            ' anni utili e servizio militare su due righe distinte
            Assert.Contains("Anni di preruolo utili per la valutazione: 4", Pagine(1))
            Assert.Contains("Militare:", Pagine(1))
            Assert.Contains("Pagina n.2", Pagine(1))
            Assert.Contains("Sviluppo della carriera", Pagine(2))
            For Each Riga As DataRow In Righe
                Assert.Contains(CDate(Riga("DataCorrente")).ToString("MM/dd/yyyy"), Pagine(2))
            Next
            Assert.Contains("Pagina n.3", Pagine(2))
            F.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RiepilogoStipendiOrizzontaleVuotoEPoiCalcolato()
        DocenteConCarriera()
        Using F As New FrmRiepilogoStipendi
            F.Show()
            Application.DoEvents()
            ' prima di Calcola la tabella e' vuota: intestazione e titoli delle colonne
            Assert.Equal(0, DsCalcoli.RiepilogoImportiStipendi.Rows.Count)
            Dim A As Anteprima = Stampa(F.CmdStampa)
            Assert.Equal(1, A.Pagine)
            Assert.True(A.Orizzontale)
            Assert.Contains("Rossi Maria", A.Testo)
            Assert.Contains("Importo Scatti", A.Testo)
            Assert.DoesNotContain("Anno di preruolo", A.Testo)

            F.CmdCalcola.PerformClick()
            Dim Righe() As DataRow = DsCalcoli.RiepilogoImportiStipendi.Select("", "DataCorrente")
            Assert.NotEmpty(Righe)
            A = Stampa(F.CmdStampa)
            Assert.Equal(1, A.Pagine)
            Assert.True(A.Orizzontale)
            Assert.Contains("Riepilogo Stipendi", A.Testo)
            For Each Riga As DataRow In Righe
                Assert.Matches(CDate(Riga("DataCorrente")).ToString("MM/dd/yyyy") & ".* " & CDec(Riga("Totale")).ToString("N2") & "\r?\n", A.Testo)
            Next
            F.Close()
        End Using
        ' il foglio orizzontale resta al solo riepilogo
        Using F As New FrmDatiUtiliPreruoloReligione
            F.Show()
            Application.DoEvents()
            PaginaDelDocente(Stampa(F.CmdStampaDatiUtili), "Dati Utili Preruolo")
            F.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StampaDeiServiziDiRuolo()
        DocenteConCarriera()
        Using F As New FrmServiziRuolo
            F.Show()
            Application.DoEvents()
            Dim A As Anteprima = Stampa(F.CmdStampa)
            Assert.Equal(1, A.Pagine)
            Assert.Contains("Dati Stipendi", A.Testo)
            Assert.Contains("Rossi Maria", A.Testo)
            Assert.Contains("100 09/01/2001", A.Testo)
            Assert.Contains("110 09/01/2004", A.Testo)
            ' i titoli sopra le colonne (la prima parola): posizione, poi ore fatte, aggiuntive e della mansione
            Assert.Contains("Mot. Data Mansione Posiz Scatto Posiz Ore Ore Ore Imp. ad Pers.", A.Testo)
            F.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StampaDiUnaTabellaDegliArchivi()
        DocenteConCarriera()
        Using F As New FrmTabelle
            F.Show()
            Application.DoEvents()
            F.TabControl1.SelectedIndex = 2
            F.LstDsArchivi.SelectedItem = "ServiziPreruoloReligione"
            Application.DoEvents()
            Dim A As Anteprima = Stampa(F.CmdStampaArchivi)
            Assert.Equal(1, A.Pagine)
            Assert.True(A.Orizzontale)
            Assert.Contains("Rossi Maria", A.Testo)
            Assert.Equal(4, Conta(A.Testo, "IncAn"))
            ' anche la prima colonna della tabella, il codice del docente
            Assert.Equal(4, Conta(A.Testo, "SP001"))
            F.Close()
        End Using
    End Sub

End Class

''' <summary>
''' Durante la stampa aperta da un pulsante: trova l'anteprima del programma, conta le pagine del suo
''' documento con un PreviewPrintController, preme il pulsante Stampa della barra dell'anteprima,
''' conferma la scelta della stampante (la coda PDF predefinita), legge il testo del PDF e chiude
''' l'anteprima. Un timer di Windows Forms gira anche dentro i cicli modali.
''' </summary>
Friend Class Anteprima
    Implements IDisposable

    Private WithEvents Orologio As New Timer With {.Interval = 100}
    Private Passo As Integer
    Private Finestra As ClsPrintPreviewDialogSelectPrinter
    Private ReadOnly Cartella As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
    Private Inizio As Date
    Friend Pagine As Integer
    Friend Orizzontale As Boolean
    Friend Testo As String = ""

    Friend Sub New()
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        ' senza scelta della stampante o senza PDF entro mezzo minuto si chiude l'anteprima
        If Passo > 0 AndAlso Date.Now > Inizio.AddSeconds(30) Then
            Chiudi()
            Exit Sub
        End If
        Select Case Passo
            Case 0
                Finestra = Application.OpenForms.OfType(Of ClsPrintPreviewDialogSelectPrinter).FirstOrDefault(Function(f) f.Visible)
                If Finestra Is Nothing Then Exit Sub
                Dim Documento As PrintDocument = Finestra.Document
                Dim Controller As PrintController = Documento.PrintController
                Dim Raccolta As New PreviewPrintController
                Documento.PrintController = Raccolta
                Documento.Print()
                Documento.PrintController = Controller
                Dim Info() As PreviewPageInfo = Raccolta.GetPreviewPageInfo()
                Pagine = Info.Length
                Orizzontale = Info.Length > 0 AndAlso Info(0).Image.Width > Info(0).Image.Height
                Inizio = Date.Now.AddSeconds(-1)
                Passo = 1
                ' il pulsante si preme fuori dal timer: la scelta della stampante e' modale
                Finestra.BeginInvoke(New MethodInvoker(AddressOf PremiStampa))
            Case 1
                Dim Scelta As Form = SceltaStampante()
                If Scelta Is Nothing Then Exit Sub
                CType(Scelta.AcceptButton, Button).PerformClick()
                Passo = 2
            Case 2
                If Not Directory.Exists(Cartella) Then Exit Sub
                For Each Pdf As FileInfo In New DirectoryInfo(Cartella).GetFiles("*.pdf")
                    If Pdf.LastWriteTime < Inizio Then Continue For
                    Dim Letto As String = LeggiPdf(Pdf.FullName)
                    If Letto <> "" Then
                        Testo = Letto
                        Chiudi()
                        Exit Sub
                    End If
                Next
        End Select
    End Sub

    Private Sub PremiStampa()
        Dim Barra As ToolBar = Finestra.Controls.OfType(Of ToolBar).First
        GetType(ToolBar).GetMethod("OnButtonClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Barra, {New ToolBarButtonClickEventArgs(Barra.Buttons(0))})
    End Sub

    ''' <summary>La finestra del PrintDialog di Mono, se aperta</summary>
    Private Shared Function SceltaStampante() As Form
        Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible AndAlso f.GetType.FullName = "System.Windows.Forms.CommonDialog+DialogForm" AndAlso f.Text = "Print")
    End Function

    Private Shared Function LeggiPdf(ByVal Nome As String) As String
        Dim Info As New ProcessStartInfo("pdftotext", "-layout """ & Nome & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using Processo As Process = Process.Start(Info)
            Dim Uscita As String = Processo.StandardOutput.ReadToEnd()
            Processo.WaitForExit()
            ' le colonne dell'impaginazione restano separate da un solo spazio
            Return If(Processo.ExitCode = 0, Text.RegularExpressions.Regex.Replace(Uscita, " +", " "), "")
        End Using
    End Function

    Private Sub Chiudi()
        Passo = 3
        Orologio.Stop()
        Dim Scelta As Form = SceltaStampante()
        If Scelta IsNot Nothing Then Scelta.DialogResult = DialogResult.Cancel
        Finestra.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub

End Class
