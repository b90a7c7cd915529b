' Prints one of seven tabular reports titled for religion teachers (pre-role services, period and
' year summaries, role career, useful pre-role data, career reconstruction, salary summary)
' through a print preview dialog. Callers fill TabellaDati, or rely on the DsCalcoli tables that
' some reports read directly, and then assign Nometabella. That setter runs StampaTab and stores
' its outcome in StampaEffettuata. StampaTab copies printer and page settings from
' DocumentoCampione onto the shared StampaTabella document, attaches the PrintPage handler that
' matches the name and opens the preview, which raises that handler to draw. Every handler follows
' the same steps: build the report heading, place three separator lines, have a StampaCorpo
' routine fill a column-by-row grid of text items inside the band between the second and third
' lines, and then draw heading, lines and grid.
Imports System.Data.SqlClient
Imports CarDocRel.ClsCarrieraPerElementi
Imports CarDocRel.ClsCarriera
Imports CarDocRel.ClsAnagrafe
Imports System.Drawing.Printing

Partial Public Class ClsStampaTabella
    Inherits CarDocRel.ClsStampaReport


    Private _DatoErrore As String = "Stampa: "
    ''' <summary>
    ''' True when the last assignment to Nometabella reached the preview and returned from it; False
    ''' for an unknown report name or when StampaTab caught an exception.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False
    Friend ValoreErrato As Integer = -2300
    ''' <summary>
    ''' Receives a message only when Nometabella names no known report; an exception inside
    ''' StampaTab leaves it as it was.
    ''' </summary>
    Friend DatoErrore As String = ""
    ''' <summary>
    ''' Single PrintDocument shared by every report of this instance: StampaTab attaches the page
    ''' handler to it, and the page handlers reassign its page settings while drawing.
    ''' </summary>
    Private StampaTabella As New System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' Source rows for the services, period summary, useful data, career reconstruction and salary
    ''' reports. It must be filled before Nometabella is assigned, because the assignment prints at
    ''' once.
    ''' </summary>
    Friend TabellaDati As New DataTable
    ''' <summary>
    ''' Preview window that StampaTab binds to StampaTabella and shows modally; rendering its pages
    ''' is what raises the attached PrintPage handler.
    ''' </summary>
    Private frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Private frmAnteprimaRic As New PrintPreviewDialog
    Private _Nometabella As String
    ''' <summary>
    ''' Captured from C_Anagrafe when the instance is created; StampaTab reads C_Anagrafe directly
    ''' when it builds the document names.
    ''' </summary>
    Friend DatiAnagrafe As ClsAnagrafe = C_Anagrafe

    ''' <summary>
    ''' Assigning a report name triggers the print: the setter stores the name and immediately runs
    ''' StampaTab. For that reason the property has no getter, and the outcome is read from
    ''' StampaEffettuata.
    ''' </summary>
    Friend WriteOnly Property Nometabella() As String
        Set(ByVal value As String)
            _Nometabella = value
            StampaEffettuata = StampaTab()
        End Set

    End Property

    ''' <summary>
    ''' Prepares StampaTabella for the report named in _Nometabella and shows it in the preview.
    ''' Returns True after the dialog closes, False for an unknown name before anything is shown,
    ''' and False for any exception.
    ''' </summary>
    Private Function StampaTab() As Boolean

        Try

            'Crea la pagina 
            Dim GestDoc As PrintDocument = StampaTabella

            'Assegna gli stessi settaggi del documento campione
            GestDoc.PrinterSettings = DocumentoCampione.PrinterSettings
            GestDoc.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            ' Default document name is surname, first name and the pre-role title; the useful-data
            ' and salary cases below overwrite it.
            GestDoc.DocumentName = C_Anagrafe.Cognome & " " & C_Anagrafe.Nome & " Stampa Anni Preruolo Religione"
            ' One handler is attached per call, chosen by exact match on the name. It is attached
            ' to StampaTabella, the same object GestDoc refers to, so the settings made through
            ' GestDoc and the handler end up on one document.
            Select Case _Nometabella
                Case "AnniPreruoloReligione"
                    AddHandler StampaTabella.PrintPage, AddressOf StampaRiepilogoServiziPreRuoloReligione_StampaPagina
                Case "AnniPreruoloReligioneTotale"
                    AddHandler StampaTabella.PrintPage, AddressOf StampaPeriodoAnniReligioneTotale_StampaPagina
                Case "ServiziPreruoloReligione"
                    AddHandler StampaTabella.PrintPage, AddressOf StampaServiziPreRuoloReligione_StampaPagina
                Case "CarrieraRuoloReligione"
                    AddHandler StampaTabella.PrintPage, AddressOf StampaCarrieraRuoloReligione_StampaPagina
                Case "DatiUtiliPreruoloReligione"
                    ' Of all the cases, only this report and the salary summary replace the
                    ' default document name.
                    GestDoc.DocumentName = C_Anagrafe.Cognome & " " & C_Anagrafe.Nome & " Stampa Anni Utili Preruolo Religione"
                    AddHandler StampaTabella.PrintPage, AddressOf StampaDatiUtiliPreruolo_StampaPagina
                Case "RicostruzioneCarrieraReligione"
                    AddHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarrieraReligione_StampaPagina
                Case "RiepilogoImportiStipendi"
                    GestDoc.DocumentName = C_Anagrafe.Cognome & " " & C_Anagrafe.Nome & " Stampa Riepilogo Stipendi"
                    ' Only the salary summary turns the document's page defaults to landscape, and
                    ' it does so before the preview opens.
                    GestDoc.DefaultPageSettings.Landscape = True
                    AddHandler StampaTabella.PrintPage, AddressOf StampaRiepilogoImportiStipendi_StampaPagina
                Case Else
                    ' An unrecognised name returns before the preview is bound or shown, so
                    ' StampaEffettuata becomes False and the reason is left in DatoErrore.
                    DatoErrore = "NomeTabella errata"
                    Return False
            End Select
            ' Clearing the local reference leaves StampaTabella untouched; the settings and
            ' handler applied through GestDoc remain on it.
            GestDoc = Nothing
            frmAnteprima.Document = StampaTabella
            ' ShowDialog blocks until the user closes the preview; the attached handler runs while
            ' the preview renders the page.
            frmAnteprima.ShowDialog()
            ' Il riepilogo stipendi gira il foglio del documento campione, comune a tutte le stampe
            DocumentoCampione.DefaultPageSettings.Landscape = False
            Return True

        Catch ex As System.Exception
            ' Any exception ends the call with False and no message, so the caller sees only
            ' StampaEffettuata.
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Draws the pre-role services report from TabellaDati on one page, since e.HasMorePages is
    ''' never set. It first builds every text item into local arrays and then paints them all
    ''' through StampaTestoCor.
    ''' </summary>
    Private Sub StampaServiziPreRuoloReligione_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try

            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer

            ' Margins come from FoglioStampa; the right edge is the left margin plus the printable
            ' width.
            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()

            ' Page settings are taken again from DocumentoCampione on every page event, so the
            ' document follows the sample's current setup.
            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ReDim IntestazioneGenerale(35)
            ' Grid width is the table's column count plus one because slots are used from index 1;
            ' the drawing loops below never visit index 0.
            MaxLivelli = TabellaDati.Columns.Count + 1
            ' Height is the row count plus 21 spare slots. For example, 4 columns and 10 rows give
            ' DatiPerStampa(5, 31), which is drawn over columns 1 to 5 and rows 1 to 31.
            RigheStampabili = TabellaDati.Rows.Count + 1 + 20
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            ' Fills IntestazioneGenerale with the common heading and this report's title; the
            ' third argument is left empty here.
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  -  Servizi Preruolo", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            ' The second and third lines, 180 units below the top of the sheet area and 10 above
            ' its bottom, bound the band passed to the body routine. The first line, at 55, sits
            ' under the heading.
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            ' A 9-point Arial font is built only to obtain a line height for the row estimate
            ' below.
            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            ' Estimates the text rows between the second and third separators. With PosiY values
            ' of 230 and 1040 and a line height of 15, (1040 - 230) / 15 = 54; CInt rounds the
            ' quotient to the nearest integer.
            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)
            TabellaStampa = TabellaDati

            ' Passes the grid, the data and the band limits (second line y, third line y) to the
            ' routine that lays out the services rows as positioned text items in DatiPerStampa.
            StampaCorpoDatiPreRuoloReligione(DatiPerStampa, TabellaStampa, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)

            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                ' Heading slots are read from 1 to 35, and slots without text are skipped.
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                ' All three separators are drawn without a text check, because each was set by
                ' StampaLinea above.
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    ' Walks the grid row by row, each row left to right, and draws only the cells
                    ' that received text.
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                ' PleStampa slots 1 to 6 follow the grid and, like it, are drawn only when they
                ' carry text.
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' An error during the page is reported through MostraErrore and not rethrown, so the
            ' preview keeps whatever was drawn before the failure.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub

    ''' <summary>
    ''' Draws the summary of pre-role periods on a single page. It follows the same steps as the
    ''' services report, with StampaCorpoAnniPreRuoloReligione laying out TabellaDati.
    ''' </summary>
    Private Sub StampaRiepilogoServiziPreRuoloReligione_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try

            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer

            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()

            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ReDim IntestazioneGenerale(35)
            ' Column count is read from the schema of DsCalcoli.AnniPreruoloReligione, but the row
            ' count comes from TabellaDati, which is the table passed to the body below.
            MaxLivelli = DsCalcoli.AnniPreruoloReligione.Columns.Count + 1
            ' Only 20 spare rows here, one fewer than the services report, so 10 data rows give 30
            ' grid rows.
            RigheStampabili = TabellaDati.Rows.Count + 20
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            ' Title for this page; the heading layout itself comes from StampaInizioReport, as in
            ' the other reports.
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  - Servivi Preruolo - Riepilogo Periodi", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            ' Same band as the other reports: the body is confined between PosiYIn + 180 and
            ' PosiYFin - 10.
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)

            ' The body routine receives TabellaDati directly, without the TabellaStampa alias used
            ' by the services report.
            StampaCorpoAnniPreRuoloReligione(DatiPerStampa, TabellaDati, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)



            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                ' The three separators are drawn after the heading and before the grid, so the
                ' grid text paints over them where they overlap.
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' Page errors go to MostraErrore with the same caption used by every handler in this
            ' class.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub

    ''' <summary>
    ''' Draws the pre-role year totals entirely from DsCalcoli.AnniPreruoloReligioneTotale, so
    ''' TabellaDati plays no part in this report.
    ''' </summary>
    Private Sub StampaPeriodoAnniReligioneTotale_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try

            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer

            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()
            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ReDim IntestazioneGenerale(35)
            ' Both the grid width and, on the next line, its height come from the same DsCalcoli
            ' table, so they stay consistent with what the body receives.
            MaxLivelli = DsCalcoli.AnniPreruoloReligioneTotale.Columns.Count + 1
            ' Count on the typed table is its row count; 3 rows give 3 + 1 + 20 = 24 grid rows.
            RigheStampabili = DsCalcoli.AnniPreruoloReligioneTotale.Count + 1 + 20
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  -  Servizi Preruolo - Riepilogo Anni ", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)
            ' Lays out the totals table between the same two y limits used by every report.
            StampaCorpoAnniPreRuoloReligioneTotale(DatiPerStampa, DsCalcoli.AnniPreruoloReligioneTotale, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)

            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    ' Cells are read as DatiPerStampa(column, row), matching the (MaxLivelli,
                    ' RigheStampabili) shape given by ReDim.
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' Errors are reported and the page ends, leaving the preview with a partial page.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub


    ''' <summary>
    ''' Draws the role career table from DsCalcoli.CarrieraRuoloReligione on a fixed 12-column grid.
    ''' Its body routine is also used by the career reconstruction report.
    ''' </summary>
    Private Sub StampaCarrieraRuoloReligione_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try

            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer

            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()

            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ReDim IntestazioneGenerale(35)
            ' Width is fixed at 12 instead of being taken from the table schema, so the grid has
            ' slots 0 to 12 and only 1 to 12 are drawn.
            MaxLivelli = 12
            ' Adds 17 spare rows, so 8 career rows give 25 grid rows.
            RigheStampabili = DsCalcoli.CarrieraRuoloReligione.Rows.Count + 12 + 5
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            ' Title of the career page; the body below fills only the band under the second
            ' separator.
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  -  Carriera Preruolo ", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)
            ' The career table is taken from DsCalcoli here; the reconstruction report calls the
            ' same routine with TabellaDati instead.
            StampaCorpoCarrieraRuoloReligione_StampaPagina(DatiPerStampa, DsCalcoli.CarrieraRuoloReligione, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)

            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' As in the other handlers, a failure is shown and not rethrown.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub

    ''' <summary>
    ''' Draws the useful pre-role data from TabellaDati on a 12-column grid, with the body laid out
    ''' by StampaCorpoDatiUtiliPreruolo_StampaPagina.
    ''' </summary>
    Private Sub StampaDatiUtiliPreruolo_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try

            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer

            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()

            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ReDim IntestazioneGenerale(35)
            MaxLivelli = 12
            ' Adds 15 spare rows, so 6 data rows give 21 grid rows.
            RigheStampabili = TabellaDati.Rows.Count + 10 + 5
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            ' This title matches the document name that StampaTab sets for the
            ' DatiUtiliPreruoloReligione case.
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  -  Dati Utili Preruolo ", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)
            TabellaStampa = TabellaDati
            ' TabellaStampa is only another reference to TabellaDati, so the body reads the
            ' caller's rows.
            StampaCorpoDatiUtiliPreruolo_StampaPagina(DatiPerStampa, TabellaStampa, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)

            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' Errors end this page and are reported through MostraErrore.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub

    ''' <summary>
    ''' Draws the career reconstruction from TabellaDati, reusing the role career body routine with
    ''' a different source table and title.
    ''' </summary>
    Private Sub StampaRicostruzioneCarrieraReligione_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try
            Dim DatiCarriera As New DataTable
            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer

            ' After this assignment, DatiCarriera refers to the same DataTable as TabellaDati; the
            ' empty table created in its declaration is no longer referenced.
            DatiCarriera = TabellaDati
            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()
            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

            ReDim IntestazioneGenerale(35)
            MaxLivelli = 12
            ' Height is the caller's row count plus 15 spare rows; the width is fixed at 12, as in
            ' the role career report.
            RigheStampabili = DatiCarriera.Rows.Count + 10 + 5
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  -  Ricostruzione Carriera ", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)
            ' Using the same body routine as the role career report gives both reports the same
            ' column layout.
            StampaCorpoCarrieraRuoloReligione_StampaPagina(DatiPerStampa, DatiCarriera, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)


            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' A failure is reported, and the page keeps the items drawn before it.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub


    ''' <summary>
    ''' Draws the salary summary from TabellaDati on a 15-column grid. StampaTab has already set the
    ''' document's page defaults to landscape before the preview opens.
    ''' </summary>
    Private Sub StampaRiepilogoImportiStipendi_StampaPagina(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Try
            Dim DatiCarriera As New DataTable
            Dim MargineDestro As Integer
            Dim MargineSinistro As Integer
            Dim AltezzaRiga As Integer
            Dim MargineSuperiore As Integer
            Dim MargineInferiore As Integer
            Dim IndiceRiga As Integer
            Dim Indice As Integer
            Dim RigheTestoIntestazione As Integer
            Dim DatiPerStampa(,) As TipoDatiStampa
            Dim IntestazioneGenerale(35) As TipoDatiStampa
            Dim IntestazioneSpeciale(2) As TipoDatiStampa
            Dim PleStampa(6) As TipoDatiStampa
            Dim RigheStampabili As Integer
            Dim Rigastampata As Integer
            Dim RigaFont As System.Drawing.Font
            Dim Liv1 As Integer
            Dim MaxLivelli As Integer
            Dim TabellaStampa As DataTable
            Dim PosiYFin As Integer
            Dim PosiYIni As Integer
            Dim TestoStampato As TipoDatiStampa
            Dim j As Integer
            Dim i As Integer


            DatiCarriera = TabellaDati
            MargineSinistro = FoglioStampa.MargineSinistro()
            MargineDestro = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa()
            MargineSuperiore = FoglioStampa.MargineSuperiore()
            MargineInferiore = FoglioStampa.MargineInferiore()
            ' Unlike the other handlers, this one does not reassign DefaultPageSettings from
            ' DocumentoCampione, so the orientation chosen in StampaTab stays on the document.
            ' This line changes the printer settings' page defaults, not
            ' StampaTabella.DefaultPageSettings.
            StampaTabella.PrinterSettings.DefaultPageSettings.Landscape = False

            ReDim IntestazioneGenerale(35)
            ' 15 slots wide, three more than the other fixed-width reports, so the grid has slots
            ' 0 to 15 and draws 1 to 15.
            MaxLivelli = 15
            ' Adds 15 spare rows, so 12 salary rows give 27 grid rows.
            RigheStampabili = DatiCarriera.Rows.Count + 10 + 5
            ReDim DatiPerStampa(MaxLivelli, RigheStampabili)
            ReDim PleStampa(6)
            ReDim IntestazioneSpeciale(2)
            Rigastampata = 0
            StampaInizioReport(IntestazioneGenerale, "DOCENTI RELIGIONE  -  Riepilogo Stipendi ", "", e)
            'Carica la linea sotto l'intestazione
            StampaLinea(IntestazioneSpeciale(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(IntestazioneSpeciale(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(IntestazioneSpeciale(2), FoglioStampa.PosiYFin - 10)


            RigaFont = New Font("Arial", 9, FontStyle.Regular)
            AltezzaRiga = RigaFont.Height()

            RigheTestoIntestazione = CInt((IntestazioneSpeciale(2).PosiY - IntestazioneSpeciale(1).PosiY) / AltezzaRiga)
            ' The salary body routine receives the caller's rows through DatiCarriera and fills
            ' the 15-column grid between the usual band limits.
            StampaCorpoRiepilogoImportiStipendi_StampaPagina(DatiPerStampa, DatiCarriera, Rigastampata, (FoglioStampa.PosiYIn + 180), (FoglioStampa.PosiYFin - 10), e)


            'Stampa le intestazioni di colonna
            For Indice = 1 To 35
                TestoStampato = IntestazioneGenerale(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
            For j = 0 To 2
                StampaTestoCor(IntestazioneSpeciale(j), e)
            Next


            'Stampa la Tabella a griglia
            For i = 1 To RigheStampabili
                For Indice = 1 To MaxLivelli
                    ' Every grid row is visited up to RigheStampabili, including spare rows the
                    ' body left without text, which are skipped.
                    TestoStampato = DatiPerStampa(Indice, i)
                    If TestoStampato.Nome > "" Then
                        StampaTestoCor(TestoStampato, e)
                    End If
                Next
            Next
            For Indice = 1 To 6
                TestoStampato = PleStampa(Indice)
                If TestoStampato.Nome > "" Then
                    StampaTestoCor(TestoStampato, e)
                End If
            Next
        Catch ex As System.Exception
            ' Errors are reported through MostraErrore; the landscape flag set in StampaTab is
            ' reset by StampaTab itself after the preview closes, not here.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Sub

End Class
