' Prints a three-page career reconstruction report for a religion teacher through a print preview
' dialog. Setting Nometabella copies printer and page settings from DocumentoCampione into one
' shared PrintDocument, attaches the page handler and shows the preview, which then raises
' PrintPage once per page. The handler keeps the page number in a Static counter and fills arrays
' of TipoDatiStampa items (text, position, size, fonts, box flags) through one builder per page.
' It then draws every item with StampaTestoCor. Page 1 lists pre-career service rows from
' DsArchivi, page 2 the seniority totals read from Carriera, and page 3 one row per entry of
' TabellaDati, so Carriera and TabellaDati need values before Nometabella is set.
Imports System.Drawing.Printing

Public Class ClsStampaRicostruzione
    ''' <summary>
    ''' A single PrintDocument is reused for every print; StampaTab replaces its settings and its
    ''' PrintPage handler before each preview.
    ''' </summary>
    Dim StampaTabella As New PrintDocument

    ''' <summary>
    ''' Rows for the third page, also handed to the second page's builder; the caller fills this
    ''' table before printing starts.
    ''' </summary>
    Friend TabellaDati As New DataTable
    ''' <summary>
    ''' Preview dialog shown modally by StampaTab; it raises PrintPage for each page it renders.
    ''' </summary>
    Dim frmAnteprima As New ClsPrintPreviewDialogSelectPrinter
    Dim frmAnteprimaRic As New PrintPreviewDialog


    Dim _Nometabella As String
    ''' <summary>
    ''' Source of the request date, the pre-career years and the C_Inquadramento seniority figures
    ''' printed on all three pages; it is read during page drawing, so it must be assigned before
    ''' the print is triggered.
    ''' </summary>
    Friend Carriera As ClsAnagrafe

    ''' <summary>
    ''' Fonts are created once per instance and shared by every item the builders fill.
    ''' </summary>
    Dim Font8 As New System.Drawing.Font("Arial", 8, FontStyle.Regular)
    Dim Font9 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
    Dim Font9B As New System.Drawing.Font("Arial", 9, FontStyle.Bold)
    Dim Font9I As New System.Drawing.Font("Arial", 9, FontStyle.Italic)

    Dim Font14 As New System.Drawing.Font("Arial", 14, FontStyle.Regular)
    Dim Font14I As New System.Drawing.Font("Arial", 14, FontStyle.Italic)
    Dim Font14BI As New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)
    ''' <summary>
    ''' Thin black pen used for every cell border and as the text pen of every item.
    ''' </summary>
    Dim PennaCor As New Pen(Color.Black, 0.05)
    ''' <summary>
    ''' Line heights cached from the fonts; every vertical step in the builders is a multiple of
    ''' these, with Altezza8 as the unit for table rows.
    ''' </summary>
    Dim Altezza8 As Integer = Font8.Height
    Dim Altezza9 As Integer = Font9.Height
    ''' <summary>
    ''' Prefix put in front of exception messages that StampaTab stores in DatoErrore.
    ''' </summary>
    Dim _DatoErrore As String = "Stampa Ricostruzione: "
    ''' <summary>
    ''' True only when StampaTab reached the end of the preview with a known table name and no
    ''' exception.
    ''' </summary>
    Friend StampaEffettuata As Boolean = False

    ''' <summary>
    ''' Setting the name triggers printing: the value is stored, StampaTab runs at once and its
    ''' result lands in StampaEffettuata. Nothing is printed until this setter runs.
    ''' </summary>
    Friend WriteOnly Property Nometabella() As String
        Set(value As String)
            _Nometabella = value
            StampaEffettuata = StampaTab()
        End Set
    End Property

    ''' <summary>
    ''' Prepares StampaTabella for the report named in _Nometabella and shows the preview; returns
    ''' False with DatoErrore set for an unknown name or for any exception.
    ''' </summary>
    Private Function StampaTab() As Boolean
        Try

            With StampaTabella
                ' Printer and page setup are copied from DocumentoCampione, so the report follows
                ' whatever printer and paper that sample document carries.
                .PrinterSettings = DocumentoCampione.PrinterSettings
                .DefaultPageSettings = DocumentoCampione.DefaultPageSettings()

                Select Case _Nometabella
                    Case "StampaRicostruzioneCarriera"

                        ' Document name shown in the preview and the print queue: surname, name
                        ' and the report title.
                        .DocumentName = C_Anagrafe.Cognome & " " & C_Anagrafe.Nome & " " & "Stampa Ricostruzione Carriera"
                        ' Removing before adding keeps a single subscription when the same
                        ' instance prints again; RemoveHandler on a handler that is not attached
                        ' does nothing.
                        RemoveHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                        AddHandler StampaTabella.PrintPage, AddressOf StampaRicostruzioneCarriera_StampaPagina
                    Case Else
                        ' Any other name leaves the document unprepared and skips the preview.
                        DatoErrore = "NomeTabella errata"
                        Return False
                End Select

            End With
            frmAnteprima.Document = StampaTabella
            ' ShowDialog blocks until the preview closes; every page is rendered during this call,
            ' and errors handled inside the page handler do not reach here, so True means only
            ' that the preview ran.
            frmAnteprima.ShowDialog()
            Return True

        Catch ex As Exception
            ' The exception text is stored, not rethrown; callers read DatoErrore after a False
            ' result.
            DatoErrore = _DatoErrore & ex.Message
            Return False
        End Try



    End Function


    Friend ValoreErrato As Integer = -2300
    ''' <summary>
    ''' Last error message; a successful run does not clear a message left by an earlier run.
    ''' </summary>
    Friend DatoErrore As String = ""

    ''' <summary>
    ''' PrintPage handler for the three-page report. Each call builds one page: it creates fresh
    ''' local arrays, lets the builder for the current page fill them, draws the items in a fixed
    ''' order (page header, three rules, body cells, extra lines), prints the page number and sets
    ''' HasMorePages. Page 3 ends the document and resets the counter.
    ''' </summary>
    Private Sub StampaRicostruzioneCarriera_StampaPagina(sender As Object, e As PrintPageEventArgs)

        Try
            ' Static locals survive between PrintPage calls and between previews on this instance;
            ' Riga is the page number 1 to 3 and decides which builder runs.
            Static Riga As Integer = 1
            Static Pagina As Integer = 1
            Dim Colonna As Integer
            Dim RigePerPagina As Integer
            Dim IndiceCor As Integer
            Dim YMaxPar1 As Integer, YMaxPar2 As Integer
            Dim XMinColonne As Integer, XMaxColonne As Integer, XMinTesto As Integer, XBaseAreaStampa As Integer
            Dim XMinRettangolo As Integer, XMaxRettangolo As Integer
            Dim YPosIni As Integer
            Dim YMaxRettangolo As Integer
            Dim DatiStampa() As TipoDatiStampa
            Dim DatiStampaRic(,) As TipoDatiStampa
            Dim ConsiderareAnniPrecedenti As Integer
            Dim NomeCorrente As String
            Dim Ricerca As String

            Dim RigaTabella As Integer

            Dim LineaVert() As TipoDatiStampa
            Dim Linea() As TipoDatiStampa

            Dim YBase As Integer
            Dim LimiteStampa As Integer

            ' Restarts a counter left above 3 at the first page; after this reset the Else branch
            ' below is reached only for values below 1.
            If Riga > 3 Then Riga = 1
            If Riga = 3 Then
                RigePerPagina = 0

            End If


            XMinColonne = FoglioStampa.MargineSinistro
            XMaxColonne = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa

            YMaxPar1 = FoglioStampa.MargineSuperiore
            YMaxPar2 = FoglioStampa.MargineInferiore


            ' Reapplies the sample document's page settings on every page call.
            StampaTabella.DefaultPageSettings = DocumentoCampione.DefaultPageSettings()

            ' Fresh arrays on every call: three rules in LineaVert, a small placeholder body grid
            ' that the page 2 and page 3 builders replace through their ByRef ReDim, and Linea,
            ' which nothing in this method fills, so its items keep an empty Nome and are skipped
            ' when drawing.
            ReDim Linea(6)
            ReDim LineaVert(2)
            ReDim DatiStampaRic(2, 2)


            ' The body runs from 180 units below the page top to 10 units above the page bottom,
            ' matching the second and third rules drawn below; YPosIni is the start and
            ' YMaxRettangolo the vertical limit handed to the builders.
            YPosIni = FoglioStampa.PosiYIn + 180
            YMaxRettangolo = FoglioStampa.PosiYFin - 10

            Colonna = 2
            RigaTabella = 1
            IndiceCor = 0

            ''''''''''''''''''''''''''''''''''''''
            '
            ' Prima Pagina ricostruzione
            '
            ''''''''''''''''''''''''''''''''''''''

            If Riga = 1 Then
                ' Impostazione delle colonne 

                ReDim DatiStampa(20)

                Dim TabellaPreruoloReligione As New DataTable
                Dim FormatoTesto As String
                Dim Data As Date
                Dim Riferimento As String
                ' The request date drives both the year lookup and the row filter below: only
                ' service periods that began before that date are listed.
                Data = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
                ConsiderareAnniPrecedenti = TrovaAnnoPerData(Data)


                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                '' preparazione del dataset : 
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                DsArchivi.DatiUtiliPreruoloReligione.DefaultView.RowFilter = "CodiceLavoratore = '" & C_Anagrafe.CodiceDipende & "' and " &
                    "  C_DataInizio < #" & Data.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                ' The filter above keeps this worker's rows whose C_DataInizio is before the
                ' request date; the date is written M/dd/yyyy with the invariant culture inside #
                ' marks, the literal form a DataView filter parses on any machine culture. ToTable
                ' copies the matching rows into a new table, so the builder's C_Mesi writes and
                ' its own filter act on the copy.
                TabellaPreruoloReligione = DsArchivi.DatiUtiliPreruoloReligione.DefaultView.ToTable

                Colonna = 5
                ' Grid size is 5 columns by the data rows plus 8. The builder uses rows 1 to 7 for
                ' the count line and the captions, one row per data row from 8, and one more row
                ' for the closing lines; with 3 data rows that last row is 11, exactly the upper
                ' bound 3 + 8.
                RigaTabella = TabellaPreruoloReligione.Rows.Count + 8

                ReDim DatiStampaRic(Colonna, RigaTabella)

                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ''
                '' Parte di stampa 
                ''
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

                StampaInizioReport(DatiStampa, "DOCENTI RELIGIONE  -  Ricostruzione Carriera ", "", e)    ' Stampa Carriera 

                ' StampaLinea places the three horizontal rules at 55 and 180 units below the page
                ' top and 10 units above the page bottom; they frame the page header and the body.
                StampaLinea(LineaVert(0), FoglioStampa.PosiYIn + 55)

                StampaLinea(LineaVert(1), FoglioStampa.PosiYIn + 180)
                StampaLinea(LineaVert(2), FoglioStampa.PosiYFin - 10)

                ' Number of 9-point lines that fit between the second and third rules; a 600-unit
                ' gap with a line height of 15 gives 40.
                LimiteStampa = (LineaVert(2).PosiY - LineaVert(1).PosiY) / Altezza9

                Try
                    ' A False result means the body rows could not be laid out; Exit Sub then
                    ' skips the drawing, the page number and the advance of Riga, so the counter
                    ' stays at 1. Exceptions raised by the builder outside its own Try are shown
                    ' by ShowError and the page is still drawn.
                    If Not StampaCorpoRicostruzione_DatiUtiliCompleti(DatiStampaRic, TabellaPreruoloReligione, IndiceCor, YPosIni, YMaxRettangolo, e) Then
                        Exit Sub
                    End If
                Catch ex As Exception
                    ShowError()
                End Try


            ElseIf Riga = 2 Then
                Try

                    ReDim DatiStampa(15)

                    Dim TabConta2 As New DataTable
                    Dim CodiceLavoratore As String

                    ' The filter narrows the shared DsArchivi view to this worker; the body
                    ' builder below works from TabellaDati and replaces DatiStampaRic with its own
                    ' grid.
                    DsArchivi.DatiUtiliPreruoloReligione.DefaultView.RowFilter = "CodiceLavoratore = '" & C_Anagrafe.CodiceDipende & "'"
                    ' DataTable is a reference type, so TabConta2 and TabellaDati name the same
                    ' table.
                    TabConta2 = TabellaDati

                    ' Pages 2 and 3 share the shorter header with the report title and the
                    ' teacher's name.
                    StampaInizioReportPagina2(DatiStampa, "DOCENTI RELIGIONE  -  Ricostruzione Carriera", "", e)

                    StampaLinea(LineaVert(0), FoglioStampa.PosiYIn + 55)

                    StampaLinea(LineaVert(1), FoglioStampa.PosiYIn + 180)
                    StampaLinea(LineaVert(2), FoglioStampa.PosiYFin - 10)
                    LimiteStampa = (LineaVert(2).PosiY - LineaVert(1).PosiY) / Altezza9

                    ' The builder's result is not checked; whatever it filled before a failure is
                    ' still drawn.
                    StampaCorpoRicostruzione_CalcoloRicostruzione(DatiStampaRic, TabConta2, IndiceCor, YPosIni, YMaxRettangolo)
                Catch ex As Exception
                    MostraErrore(ex, "Pagina2")
                    ShowError()
                End Try

            ElseIf Riga = 3 Then
                Try

                    ReDim DatiStampa(15)
                    Dim TabConta3 As New DataTable

                    DsArchivi.DatiUtiliPreruoloReligione.DefaultView.RowFilter = "CodiceLavoratore = '" & C_Anagrafe.CodiceDipende & "'"
                    ' TabConta3 receives a filtered copy of this worker's rows.
                    TabConta3 = DsArchivi.DatiUtiliPreruoloReligione.DefaultView.ToTable

                    StampaInizioReportPagina2(DatiStampa, "DOCENTI RELIGIONE  -  Ricostruzione Carriera", "", e)

                    StampaLinea(LineaVert(0), FoglioStampa.PosiYIn + 55)

                    StampaLinea(LineaVert(1), FoglioStampa.PosiYIn + 180)
                    StampaLinea(LineaVert(2), FoglioStampa.PosiYFin - 10)
                    LimiteStampa = (LineaVert(2).PosiY - LineaVert(1).PosiY) / Altezza9
                    ' The page 3 body is built from the class field TabellaDati, one grid row per
                    ' DataRow.
                    StampaCorpoRicostruzione_SviluppoCarriera(DatiStampaRic, TabellaDati, IndiceCor, YPosIni, YMaxRettangolo, e)
                Catch ex As Exception
                    MostraErrore(ex, "Pagina3")
                    ShowError()
                End Try

            Else ' per sicurtà 

                ' Reached only for a counter below 1: ends the document and restarts at page 1.
                e.HasMorePages = False
                Riga = 1
                Exit Sub

            End If

            ' Drawing order is header items, rules, body cells, extra lines, so later items paint
            ' over earlier ones where they overlap. An item is drawn only if its Nome is
            ' non-empty; Visual Basic compares a Nothing string as equal to an empty one, so slots
            ' never filled are skipped.
            For Each DatiStampa1 As TipoDatiStampa In DatiStampa
                If DatiStampa1.Nome > "" Then
                    StampaTestoCor(DatiStampa1, e)
                End If
            Next
            ' The three rules are drawn without a Nome test.
            For Each DatiStampa2 As TipoDatiStampa In LineaVert
                StampaTestoCor(DatiStampa2, e)
            Next

            Dim NumNN = 0
            ' For Each over a two-dimensional array varies the last index fastest, so cells go out
            ' column by column; where they land comes only from PosiX and PosiY. NumNN counts the
            ' cells so an error message gives the ordinal of the failing one.
            For Each DatiStampa4 As TipoDatiStampa In DatiStampaRic
                Dim Testo As String
                Try
                    NumNN += 1
                    If DatiStampa4.Nome > "" Then
                        If DatiStampa4.Testo > "" Then
                            Testo = DatiStampa4.Testo
                        End If

                        StampaTestoCor(DatiStampa4, e)

                    End If

                Catch ex As Exception
                    MostraErrore(ex, NumNN.ToString)
                End Try
            Next

            For Each TipoDato In Linea
                If TipoDato.Nome > "" Then
                    StampaTestoCor(TipoDato, e)
                End If
            Next

            '' Stampa Su elmento A Destra il numero pagina
            If Riga <= 3 Then
                Dim PosizioneX3 As Integer
                Dim PosizioneY As Single

                ' The page number sits 278 units below and 160 units right of the printable
                ' origin, both converted with TrasformainCentPollici.
                PosizioneY = FoglioStampa.PosiYIn + TrasformainCentPollici(278)
                PosizioneX3 = FoglioStampa.PosiXIn + TrasformainCentPollici(160)
                ' In Mono la grafica della stampante pone il testo in punti (1/72"), come in StampaTestoCor
                If e.Graphics.VisibleClipBounds.IsEmpty Then e.Graphics.ScaleTransform(0.72, 0.72)
                ' The number printed is Riga, so the pages read Pagina n.1 to Pagina n.3.
                e.Graphics.DrawString("Pagina n." & Riga, Font9B, Brushes.Black, PosizioneX3, PosizioneY)
                ' Resetting undoes the scale so later drawing on the same Graphics starts from the
                ' identity transform.
                e.Graphics.ResetTransform()
            End If


            ' Pages 1 and 2 ask for another page; page 3 ends the document and resets Riga, so a
            ' print started from the preview begins again at page 1.
            If Riga < 3 Then
                Riga = Riga + 1

                e.HasMorePages = True
            Else
                e.HasMorePages = False
                Riga = 1

            End If
        Catch ex As Exception
            ' Errors outside the per-page Try blocks are reported; Riga is then not advanced.
            MostraErrore(ex, "Stampa Tabella")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the header for pages 2 and 3: draws the frame rectangle straight onto the page and
    ''' fills items 1, 2, 4 and 5 of the passed array with the title, the explanation text and the
    ''' teacher's name. Item 0 is never touched and item 3 stays without a Nome, so the draw loop
    ''' skips both. Returns True in every case.
    ''' </summary>
    Private Function StampaInizioReportPagina2(ByRef DatiStampaInizioReport() As TipoDatiStampa, ByRef Testo01 As String, ByVal Testo02 As String, ByRef e As PrintPageEventArgs) As Boolean

        Dim PennaRet As Pen = PennaCor
        Dim AllineamentoTesto As StringAlignment
        Dim AllineamentoVert As StringAlignment

        AllineamentoTesto = StringAlignment.Center
        AllineamentoVert = StringAlignment.Near

        '''''''''''''''''''''''''''''''''''
        ''
        '' Valore Standard
        ''
        ''''''''''''''''''''''''''''''''
        Dim XMinTesto As Integer
        Dim YMin As Integer
        Dim YMax As Integer
        Dim XBaseAreaStampa As Integer
        Dim XMinColonne As Integer
        Dim XMaxColonne As Integer

        Dim YMinColonne As Integer
        Dim YMaxColonne As Integer

        XBaseAreaStampa = FoglioStampa.BaseAreaStampa

        YMax = FoglioStampa.AltezzaAreaStampa

        '''''''''''''''''''''''''''''''''''''''''''''''
        ''
        ''  Definizione delle posizoni colonne 
        ''''''''''''''''''''''''''''''''''''''''''''''''


        Dim PosiIndiceX0 As Integer = FoglioStampa.PosiXIn
        Dim PosiIndiceXF As Integer = FoglioStampa.PosiXFIn
        Dim PosiXScritta1 As Integer
        Dim PosiXScritta2 As Integer
        Dim PosiXScritta3 As Integer
        Dim PosiXScritta4 As Integer
        Dim PosiXScritta5 As Integer
        Dim PosiXScritta6 As Integer
        Dim PosiXScritta7 As Integer
        Dim PosiXScritta8 As Integer
        Dim PosiXScritta9 As Integer

        Dim PosiYSopra As Integer = FoglioStampa.MargineSuperiore
        Dim PosiYSottoAnnoSistema As Integer = FoglioStampa.LimiteStampaInferiore
        Dim PuntoOriginePaginaStampa As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim PuntoOrigineRettangolo As Point
        '''''''''''''''''''''''''''' rettangolo ''''''''''''''''''''''''''''''
        Dim PuntoOrigineIntestRettangolo As Point
        Dim LarghezzaRettangolo As Integer
        Dim AltezzaRettangolo As Integer
        Dim DimensioneRettangolo As Size

        '  Definire i Punti delle serie con le relative posizioni 


        Dim L0Iniziale As Integer = 6
        Dim L0Fine As Integer = 18

        ''****************** Rettangolo Intestazione **********************
        Dim PosizioneYRigaTesto As Integer
        Dim NumeroRighe As Integer
        Dim Salto As Single
        '
        ' Questa parte seve per elencare la posizione delle righe 
        '
        NumeroRighe = L0Fine - L0Iniziale
        Dim PosiYRiga(NumeroRighe) As Integer

        For RigaL0 = 1 To NumeroRighe
            PosiYRiga(RigaL0) = CInt(((L0Iniziale + (RigaL0 - 1)) * Altezza9) + (Altezza9 * 0.5))
        Next

        Dim ColInizio As Integer = 0
        ' Tab stops every 10 units across the printable width: ColFine is the integer count of
        ' 10-unit slots, so a width of 785 gives 78 slots with mill values 0, 10, ..., 770.
        Dim ColFine As Integer = XBaseAreaStampa \ 10
        Dim AltezzaColonna As Single = XBaseAreaStampa / ColFine
        Dim AltezzaRiga As Single = YMax / ColFine
        Dim RigaColonne(ColFine) As TipoTabulatore
        Dim DistanzaPuntiSentro As Integer = 10
        '
        '   questa parte serve per memorizzare le posizioni delle colonne
        '
        For Colonna = ColInizio To ColFine - 1
            RigaColonne(Colonna).mill = Colonna * DistanzaPuntiSentro
        Next

        Dim datoStampa As Integer
        Dim Riga As Integer
        Dim RigaPosiY As Integer

        Dim ColoneCorpo As Integer
        Dim DatistampaU As Integer
        Dim ColonnaPreced As Integer
        Dim Bordini As Boolean = False

        RigaPosiY = 1

        ' X positions of the header fields as offsets from the left of the printable area,
        ' converted with TrasformainCentPollici.
        PosiXScritta1 = PosiIndiceX0
        PosiXScritta2 = CInt(PosiIndiceX0 + TrasformainCentPollici(2)) : PosiXScritta3 = CInt(PosiIndiceX0 + TrasformainCentPollici(20))
        PosiXScritta4 = CInt(PosiIndiceX0 + TrasformainCentPollici(70))
        PosiXScritta5 = CInt(PosiIndiceX0 + TrasformainCentPollici(100))
        PosiXScritta6 = CInt(PosiIndiceX0 + TrasformainCentPollici(110))
        PosiXScritta7 = CInt(PosiIndiceX0 + TrasformainCentPollici(120))
        PosiXScritta8 = CInt(PosiIndiceX0 + TrasformainCentPollici(150))
        PosiXScritta9 = CInt(PosiIndiceX0 + TrasformainCentPollici(170))

        ' The frame rectangle starts four 9-point lines below the page top and is four lines high;
        ' it is drawn at once instead of going through the item array.
        PuntoOrigineIntestRettangolo = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (Altezza9 * 4))

        '****************** Rettangolo Intestazione **********************
        Dim DifRiga As Integer = Altezza9 * 4
        DimensioneRettangolo = New Size(XBaseAreaStampa, DifRiga)    ' modificato il Y 
        Dim RettInizioPaginaIntestazione As New Rectangle(PuntoOrigineIntestRettangolo, DimensioneRettangolo)
        e.Graphics.DrawRectangle(PennaRet, RettInizioPaginaIntestazione)

        ' Common defaults for every item except index 0: 9-point black text, boxed, near-aligned,
        ' width TrasformainCentPollici(20). The blocks below override what differs.
        For IndiceDato As Integer = 1 To DatiStampaInizioReport.Count - 1
            With DatiStampaInizioReport(IndiceDato)
                .Font = Font9
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaRet
                .PennaTesto = PennaRet
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(20)
                .LarghezzaF = TrasformainCentPollici(20)
                .AllineamentoF = StringAlignment.Near
                .AllineamentoCor = StringAlignment.Near
            End With
        Next


        '' Posizione di partenza per la stampa dei dati 
        PosizioneYRigaTesto = PuntoOriginePaginaStampa.Y + (Altezza9 * 2)
        ' Title and explanation both start two 9-point lines below the page top; the title box is
        ' 1.1 times the 14-point font height, spans the full width, is filled with bisque and
        ' far-aligned.
        Riga = 1
        With DatiStampaInizioReport(Riga)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = Font14BI
            .PosiX = PosiXScritta1
            .PosiY = PosizioneYRigaTesto

            .Altezza = CInt(Font14BI.Height * 1.1)
            .AltezzaF = CInt(Font14BI.Height * 1.1)
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With

        ' The explanation shares the title's Y and width but is italic, centred and unboxed, so a
        ' non-empty Testo02 would print over the title line.
        Riga = Riga + 1
        With DatiStampaInizioReport(Riga)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = PosiXScritta1
            .PosiY = PosizioneYRigaTesto
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .Font = Font9I
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
        ' Two increments move Riga from 2 to 4, leaving item 3 empty, and RigaPosiY to 2, so the
        ' name label uses PosiYRiga(2).
        Riga = Riga + 1
        RigaPosiY = 1

        Riga = Riga + 1
        RigaPosiY = RigaPosiY + 1
        With DatiStampaInizioReport(Riga)
            .Nome = "EtiCognomeNome"
            .Testo = "Nome"
            .PosiX = PosiXScritta2
            .PosiY = PosiYRiga(RigaPosiY)
            .DisegnaRettangolo = False
            .AllineamentoF = StringAlignment.Near
        End With

        Riga = Riga + 1
        With DatiStampaInizioReport(Riga)
            .Nome = "CognomeNome"
            ' The name box is 86 units wide and starts at PosiXScritta3, right after the label at
            ' PosiXScritta2 on the same row.
            .Testo = C_Anagrafe.Cognome & "  " & C_Anagrafe.Nome
            .PosiX = PosiXScritta3
            .PosiY = PosiYRiga(RigaPosiY)
            .DisegnaRettangolo = True
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With

        Return True
    End Function

    ''' <summary>
    ''' Lays out page 1's body in the passed grid: a count line, five column captions, one row per
    ''' pre-career service row, then three summary lines (valid years, request date, years
    ''' attributed at the request). Positions are absolute, stepping down from YIN in Altezza8
    ''' units; YFIN stops the row list. Returns False only when an exception escapes the row
    ''' section. It also sets the view filter of the passed table, which the caller built with
    ''' ToTable.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_DatiUtiliCompleti(ByRef DatiStampa(,) As TipoDatiStampa, ByRef TabellaDati As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, e As PrintPageEventArgs) As Boolean

        For Each Dr As DataRow In TabellaDati.Rows
            ' Splits the day count into 30-day months and leftover days on the copied rows: 200
            ' days give C_Mesi 6 and C_giorni 20.
            Dr("C_Mesi") = Dr("Giorni") \ 30
            Dr("C_giorni") = Dr("Giorni") Mod 30
        Next

        ''''''''''''''''''''''''''''''''''
        ''
        '' Valore Standard
        ''
        ''''''''''''''''''''''''''''''''
        Dim YMinTesto As Integer

        Dim YMax As Integer
        Dim XBaseAreaStampa As Integer
        Dim XAreaStampa As Integer
        Dim XMinDivisioneRighe As Integer
        Dim XMaxDivisioneRighe As Integer
        Dim YMaxStampa As Integer
        Dim YPosizioni As Integer
        ' YMinTesto, the height of one 8-point line, is the unit for every vertical step below.
        YMinTesto = Altezza8


        XBaseAreaStampa = FoglioStampa.BaseAreaStampa
        ''''''''''''''''''''''''''''''''''''''
        ''
        ''   Inizio Definizione XY di Inizio della stampa
        ''
        '''''''''''''''''''''''''''''''''''''
        Dim PuntoOriginePaginaStampa As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim XFinoAreaStampa As Integer = FoglioStampa.PosiXFIn
        Dim YFinoAreaStampa As Integer = FoglioStampa.PosiYFin

        XAreaStampa = PuntoOriginePaginaStampa.X


        ''''''''''''''''''''''''''''''''''''''
        ''
        '' Definizione delle colonne 
        ''
        ''''''''''''''''''''''''''''''''''''''
        Dim Colonne As Integer = 5
        Dim Conta As Integer


        Dim NomeColonne(Colonne) As String
        Dim NomeTestoColonne(Colonne) As String
        Dim DatoDisponibile(Colonne) As TipoDatiStampa
        Dim LarghezzaColonne(Colonne) As Integer
        Dim Larghezza As Integer
        Dim limite As Integer
        Dim ContaTotaleNumerazione As Integer
        Dim ColonneMin(Colonne) As Integer

        Dim RigaCorrente As Integer

        ' Captions and source column names are kept in parallel arrays indexed 1 to 5; index 0 is
        ' not filled.
        NomeTestoColonne(1) = "Anno SColastico"
        NomeTestoColonne(2) = "Mesi"
        NomeTestoColonne(3) = "Giorni"
        NomeTestoColonne(4) = "Mesi Utili"
        NomeTestoColonne(5) = "Nota"

        NomeColonne(1) = "C_AnnoSColastico"
        NomeColonne(2) = "C_Mesi"
        NomeColonne(3) = "C_Giorni"
        NomeColonne(4) = "MesiUtili"
        NomeColonne(5) = "C_Motivazione"

        '''''''''''''''''''''''''''''''''''''
        '
        '  Definisce le Larghezze delle colonne per il formato A4
        '
        '''''''''''''''''''''''''''''''''''''

        LarghezzaColonne(1) = TrasformainCentPollici(18)
        LarghezzaColonne(2) = TrasformainCentPollici(12)
        LarghezzaColonne(3) = TrasformainCentPollici(12)
        LarghezzaColonne(4) = TrasformainCentPollici(12)
        LarghezzaColonne(5) = TrasformainCentPollici(75)

        ContaTotaleNumerazione = 0
        For Conta = 1 To Colonne
            ContaTotaleNumerazione = ContaTotaleNumerazione + LarghezzaColonne(Conta)
        Next

        ' Centres the table: the first column starts half the leftover width right of the
        ' printable origin, and each next column starts where the previous one ends. Example:
        ' origin 50, printable width 700 and columns totalling 500 give a first start of 150, then
        ' 150 plus the first width. The half is rounded on assignment to Integer; a negative start
        ' becomes 10.
        ColonneMin(1) = XAreaStampa + ((XBaseAreaStampa - ContaTotaleNumerazione) / 2)
        If ColonneMin(1) < 0 Then ColonneMin(1) = 10


        For Conta = 2 To Colonne
            ColonneMin(Conta) = ColonneMin(Conta - 1) + LarghezzaColonne(Conta - 1)
        Next

        Dim numstampa As Integer
        Dim RigaStampa As Integer
        Dim NumPrimaRiga As Integer

        Dim YPosizione As Integer
        Dim saltaAnno As Integer

        RigaStampa = 1
        ' The count line sits two 8-point lines below YIN.
        YPosizione = YIN + (YMinTesto * 2)
        NumPrimaRiga = 1

        ' The copy's own view has no filter yet, so this Count is every row of the copy.
        Dim NumeroRighe As Integer = TabellaDati.DefaultView.Count
        Dim Testo11 As String = "Anni di preruolo di cui si chiede la valutazione: " & NumeroRighe.ToString


        With DatiStampa(1, RigaStampa)
            .Nome = "Testo"
            .Testo = Testo11
            .Font = Font9B
            .Coloretesto = Brushes.Black

            .PennaRettangolo = PennaCor
            .PennaTesto = PennaCor
            .ColoreRettangolo = Brushes.Black
            .ColoraRettangolo = False
            .DisegnaRettangolo = False
            .RapportoAltezzaRiga = NumPrimaRiga
            .Larghezza = TrasformainCentPollici(200)
            .LarghezzaF = TrasformainCentPollici(200)
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = XAreaStampa + 10
            .PosiY = YPosizione
        End With
        YPosizione = YPosizione + (YMinTesto * 2)
        RigaStampa = RigaStampa + 1

        ' RigaStampa advances once per caption, so the captions land in cells (1,2), (2,3), ...,
        ' (5,6); each still gets the same PosiY and its column's PosiX, so they print on one line.
        ' After the loop and the extra increment the data rows start at grid row 8.
        For Conta = 1 To Colonne
            With DatiStampa(Conta, RigaStampa)
                .Nome = "Nome"
                .Testo = NomeTestoColonne(Conta)
                .Font = Font8
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = NumPrimaRiga
                .Larghezza = LarghezzaColonne(Conta)
                .LarghezzaF = LarghezzaColonne(Conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = ColonneMin(Conta)
                .PosiY = YPosizione
            End With
            RigaStampa = RigaStampa + 1
        Next
        ' The first data row begins one 8-point line below the captions' Y.
        YPosizione = YPosizione + (YMinTesto * NumPrimaRiga)
        RigaStampa = RigaStampa + 1


        Dim Allineamento As StringAlignment
        IndiceCor = 0

        ' Anni validi 
        Dim NumeroAnniValidi As Integer
        Dim TestoAnniValidi As String
        Dim Data As Date
        Dim Riferimento As String


        Try
            ' Sezione Stampa Prima riga 
            numstampa = 0

            For Each Riga As DataRow In TabellaDati.Rows
                Allineamento = StringAlignment.Center
                IndiceCor = IndiceCor + 1
                saltaAnno = 1

                ' Both branches give 2, so every data row is two 8-point lines high.
                If Riga("Giorni") <= 180 Then
                    saltaAnno = 2
                Else
                    saltaAnno = 2
                End If


                For Colonna = 1 To Colonne
                    Try
                        Select Case Colonna
                            Case 1, 2, 3, 4
                                ' CStr on a DBNull value throws; the empty Catch then skips the
                                ' rest of that cell, so it gets no Nome and is not drawn while the
                                ' other columns of the row still print.
                                DatiStampa(Colonna, RigaStampa).Testo = CStr(Riga(NomeColonne(Colonna)))
                                Allineamento = StringAlignment.Center
                                DatiStampa(Colonna, RigaStampa).AllineamentoF = StringAlignment.Center

                            ' The note column is left-aligned through Allineamento; columns 1 to 4
                            ' are centred both here and in the With block.
                            Case 5
                                DatiStampa(Colonna, RigaStampa).Testo = CStr(Riga(NomeColonne(Colonna)))
                                Allineamento = StringAlignment.Near
                        End Select


                        With DatiStampa(Colonna, RigaStampa)
                            .Nome = NomeTestoColonne(Colonna)
                            .Font = Font8
                            .Coloretesto = Brushes.Black

                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = saltaAnno
                            .Larghezza = LarghezzaColonne(Colonna)
                            .LarghezzaF = LarghezzaColonne(Colonna)
                            .Altezza = YMinTesto * saltaAnno
                            .AltezzaF = YMinTesto * saltaAnno
                            .AllineamentoF = Allineamento
                            .PosiX = ColonneMin(Colonna)
                            .PosiY = YPosizione
                        End With
                    Catch ex As Exception
                    End Try
                Next
                If numstampa = 2 Then
                    Exit For
                End If

                ' The next row goes two lines lower. The test comes after the step, so a row is
                ' placed whenever the previous step left Y at or above YFIN and may reach below
                ' it; once Y passes YFIN the remaining rows are printed neither here nor on
                ' another page.
                RigaStampa = RigaStampa + 1
                YPosizione = YPosizione + (YMinTesto * saltaAnno)

                If YPosizione > YFIN Then
                    Exit For
                End If

            Next
            ' Filtering the copy's view to rows with C_validoCarriera True; its Count is the
            ' number of valid years printed next. The filter stays on the copy after this method
            ' returns.
            TabellaDati.DefaultView.RowFilter = "C_validoCarriera = True"

            NumeroAnniValidi = TabellaDati.DefaultView.Count
            TestoAnniValidi = "Considerata la documentazione allegata sono considerati validi: " & NumeroAnniValidi.ToString & " anni ai fini della carriera"
            YPosizione = YPosizione + (YMinTesto * 2)
            With DatiStampa(1, RigaStampa)
                .Nome = "Testo"
                .Testo = TestoAnniValidi
                .Font = Font9B
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = False
                .RapportoAltezzaRiga = NumPrimaRiga
                .Larghezza = TrasformainCentPollici(200)
                .LarghezzaF = TrasformainCentPollici(200)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = XAreaStampa + 10
                .PosiY = YPosizione

            End With

        Catch ex As Exception
            ' Returning False makes the page handler skip drawing page 1.
            MostraErrore(ex, "")
            Return False

        End Try

        ' The two lines below share grid row RigaStampa with the valid-years line, in columns 2
        ' and 3, and differ only by PosiY, each two 8-point lines lower. This part runs outside
        ' the Try, so an exception here goes to the caller.
        YPosizione = YPosizione + (YMinTesto * 2)
        NumPrimaRiga = 1


        ' These figures come from the Carriera field, not from C_Anagrafe.
        Data = Carriera.Carriera.DataRichiestaRicostruzioneCarriera
        Riferimento = "DataRichiesta ricostruzione carriera: " & Data.ToShortDateString
        With DatiStampa(2, RigaStampa)
            .Nome = "Testo"
            .Testo = Riferimento
            .Font = Font9B
            .Coloretesto = Brushes.Black

            .PennaRettangolo = PennaCor
            .PennaTesto = PennaCor
            .RapportoAltezzaRiga = NumPrimaRiga
            .Larghezza = TrasformainCentPollici(100)
            .LarghezzaF = TrasformainCentPollici(100)
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = XAreaStampa + 10
            .PosiY = YPosizione
        End With
        YPosizione = YPosizione + (YMinTesto * 2)
        NumPrimaRiga = 1

        '
        ' Scrive gli anni di preruolo alla data della richiesta 
        '
        Dim AnniSviluppoCarriera As Integer
        Dim MesiSviluppoCarriera As Integer

        AnniSviluppoCarriera = Carriera.Carriera.AnniPreruolo
        MesiSviluppoCarriera = Carriera.Carriera.MesiPreruolo
        ' Years and months attributed at the request date are taken straight from AnniPreruolo and
        ' MesiPreruolo.
        Testo11 = "Alla data della richiesta sono attribuiti: Anni" & AnniSviluppoCarriera.ToString & "; e Mesi " & MesiSviluppoCarriera.ToString
        With DatiStampa(3, RigaStampa)
            .Nome = "Testo"
            .Testo = Testo11
            .Font = Font9B
            .Coloretesto = Brushes.Black

            .PennaRettangolo = PennaCor
            .PennaTesto = PennaCor
            .RapportoAltezzaRiga = NumPrimaRiga
            .Larghezza = TrasformainCentPollici(100)
            .LarghezzaF = TrasformainCentPollici(100)
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = XAreaStampa + 10
            .PosiY = YPosizione
        End With

        Return True
    End Function

    ''' <summary>
    ''' Lays out page 2: three text lines at the top, a seniority table of 7 columns by 5 rows split
    ''' into a legal-and-economic group and an economic-only group, and a closing sentence with the
    ''' assigned pay class. It replaces the caller's grid through ByRef, first 7 by 6 and then 7 by
    ''' 7. Returns False when any step throws, leaving the grid as far as it was filled.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_CalcoloRicostruzione(ByRef DatiStampa(,) As TipoDatiStampa, ByRef TabellaDati As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer) As Boolean
        Try
            ''''''''''''''''''''''''''''''''''
            ''
            '' Valore Standard
            ''
            ''''''''''''''''''''''''''''''''
            Dim YMinTesto As Integer

            Dim dimensione, coeff As Single
            Dim YMax As Integer
            Dim XBaseAreaStampa As Integer
            Dim XAreaStampa As Integer
            Dim XMinDivisioneRighe As Integer
            Dim XMaxDivisioneRighe As Integer
            Dim YMaxStampa As Integer
            Dim YPosizioni As Integer
            YMinTesto = Altezza8


            XBaseAreaStampa = FoglioStampa.BaseAreaStampa
            ''''''''''''''''''''''''''''''''''''''
            ''
            ''   Inizio Definizione XY di Inizio della stampa
            ''
            '''''''''''''''''''''''''''''''''''''
            Dim PuntoOriginePaginaStampa As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
            Dim XFinoAreaStampa As Integer = FoglioStampa.PosiXFIn
            Dim YFinoAreaStampa As Integer = FoglioStampa.PosiYFin

            XAreaStampa = PuntoOriginePaginaStampa.X


            ''''''''''''''''''''''''''''''''''''''
            ''
            '' Definizione delle colonne della tabella 
            ''
            ''''''''''''''''''''''''''''''''''''''
            Dim RigheTotali As Integer = 6
            Dim Colonne As Integer = 7
            ' Row 1 holds the three text lines, rows 2 to 6 the table.
            ReDim DatiStampa(Colonne, RigheTotali)

            Dim Conta As Integer
            Dim ContaTotaleNumerazione As Integer

            Dim LimiteSuperioreColonne As Integer

            Dim YMaxPrimaRiga As Integer

            Dim Salto As Integer
            Dim LarghezzaRettangolo As Integer

            Dim ColonneMinTotali() As Integer
            Dim LarghezzaColonneTotali() As Integer

            ReDim LarghezzaColonneTotali(Colonne)

            ' The first column holds the row labels; the six numeric columns are all 15 units
            ' wide.
            LarghezzaColonneTotali(1) = TrasformainCentPollici(50)
            LarghezzaColonneTotali(2) = TrasformainCentPollici(15)
            LarghezzaColonneTotali(3) = TrasformainCentPollici(15)
            LarghezzaColonneTotali(4) = TrasformainCentPollici(15)
            LarghezzaColonneTotali(5) = TrasformainCentPollici(15)
            LarghezzaColonneTotali(6) = TrasformainCentPollici(15)
            LarghezzaColonneTotali(7) = TrasformainCentPollici(15)

            Dim Testo As String

            ContaTotaleNumerazione = 0
            ReDim ColonneMinTotali(Colonne)
            For Conta = 1 To Colonne
                ContaTotaleNumerazione = ContaTotaleNumerazione + LarghezzaColonneTotali(Conta)
            Next

            ' Same centring rule as page 1: half the leftover width right of the origin, 10 when
            ' negative, then cumulative starts.
            ColonneMinTotali(1) = XAreaStampa + ((XBaseAreaStampa - ContaTotaleNumerazione) / 2)
            If ColonneMinTotali(1) < 0 Then ColonneMinTotali(1) = 10

            For Conta = 2 To Colonne
                ColonneMinTotali(Conta) = ColonneMinTotali(Conta - 1) + LarghezzaColonneTotali(Conta - 1)

            Next

            Dim NumPrimaRiga As Integer
            Dim RapportoRiga As Integer

            Dim YPosizione As Integer
            Dim YPosizioneTabella As Integer
            Dim AnniSviluppoCarriera As String
            Dim AnniMilitare As String
            Dim PrimaData As Date

            ''''''''''''''''''''''''''''''''''''''
            '''' nuova colonnizzazione 
            '''''''''''''''''''''''''''''''''''''''

            NumPrimaRiga = 1
            ' Three text lines two 8-point lines apart, all stored in grid row 1 at columns 1 to
            ' 3.
            YPosizione = YIN + (YMinTesto * 2)
            RapportoRiga = 1

            Dim DataRiferimento As Date
            Dim Testo11 As String
            DataRiferimento = Carriera.Carriera.DataRichiestaRicostruzioneCarriera
            Testo11 = "DataRichiesta ricostruzione carriera: " & DataRiferimento.ToShortDateString
            With DatiStampa(1, NumPrimaRiga)
                .Nome = "Testo"
                .Testo = Testo11
                .Font = Font9B
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoRiga
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = XAreaStampa + 10
                .PosiY = YPosizione
            End With
            YPosizione = YPosizione + (YMinTesto * 2)

            Dim AnniPreruoloUtili As String = Carriera.Carriera.AnniPreruolo
            Testo11 = "Anni di preruolo utili per la valutazione: " & AnniPreruoloUtili.ToString
            With DatiStampa(2, NumPrimaRiga)
                .Nome = "Testo"
                .Testo = Testo11
                .Font = Font9B
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoRiga
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = XAreaStampa + 10
                .PosiY = YPosizione
            End With

            AnniMilitare = Carriera.Carriera.AnniMilitare
            ' Military service line in years, months and days.
            Dim TestoPartita As String = "Militare:   Anni" & AnniMilitare.ToString & " -  Mesi " & Carriera.Carriera.MesiMilitare.ToString & "  -  Giorni " & Carriera.Carriera.GiorniMilitare.ToString


            YPosizione = YPosizione + (YMinTesto * 2)
            With DatiStampa(3, NumPrimaRiga)
                .Nome = "Testo"
                .Testo = TestoPartita
                .Font = Font9B
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoRiga
                .Larghezza = TrasformainCentPollici(100)
                .LarghezzaF = TrasformainCentPollici(100)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = XAreaStampa + 10
                .PosiY = YPosizione
            End With

            RapportoRiga = 1

            ' First pass gives every table cell empty text, far alignment, its column's width and
            ' a height of 1.5 8-point lines; boxes are switched on in the second pass.
            For Riga = 2 To RigheTotali
                For Colonna = 1 To Colonne
                    LarghezzaRettangolo = LarghezzaColonneTotali(Colonna)

                    With DatiStampa(Colonna, Riga)
                        .Nome = "Testo"
                        .Testo = ""
                        .Font = Font9
                        .Coloretesto = Brushes.Black

                        .PennaRettangolo = PennaCor
                        .PennaTesto = PennaCor
                        .Larghezza = LarghezzaRettangolo
                        .LarghezzaF = LarghezzaRettangolo
                        .RapportoAltezzaRiga = RapportoRiga
                        .Altezza = YMinTesto * 1.5
                        .AltezzaF = YMinTesto * 1.5
                        .ColoreRettangolo = Brushes.Black
                        .ColoraRettangolo = False
                        .DisegnaRettangolo = False
                        .RapportoAltezzaRiga = 1

                        .AllineamentoF = StringAlignment.Far
                        .PosiX = ColonneMinTotali(Colonna)
                    End With

                Next
            Next


            ' Second pass sets each row's Y: the step is added before placing, so row 2 starts 4.5
            ' lines below the military line and each next row 1.5 lines lower. With YMinTesto 12
            ' the rows start at 54, 72, 90, 108 and 126 units below it, and row 6 ends at 144.
            YPosizioneTabella = YPosizione + (YMinTesto * 3)

            For Riga = 2 To RigheTotali
                YPosizioneTabella = CInt(YPosizioneTabella + (YMinTesto * 1.5))
                For Colonna = 1 To Colonne
                    With DatiStampa(Colonna, Riga)
                        .DisegnaRettangolo = True
                        .PosiY = YPosizioneTabella
                    End With
                Next
            Next

            ' Row 2 is the group header: column 2 widens to cover columns 2 to 4 and column 5 to
            ' cover 5 to 7, and the covered cells lose their Nome so only the two wide boxes
            ' print. All six numeric widths are equal, so both sums give the same width. Column 1
            ' keeps Nome and prints as an empty box.
            NumPrimaRiga = 2
            DatiStampa(1, NumPrimaRiga).Testo = ""


            DatiStampa(2, NumPrimaRiga).Testo = "Ai fini giuridici ed economci"
            DatiStampa(2, NumPrimaRiga).LarghezzaF = LarghezzaColonneTotali(2) + LarghezzaColonneTotali(3) + LarghezzaColonneTotali(4)
            DatiStampa(2, NumPrimaRiga).Larghezza = LarghezzaColonneTotali(2) + LarghezzaColonneTotali(3) + LarghezzaColonneTotali(4)
            DatiStampa(2, NumPrimaRiga).AllineamentoF = StringAlignment.Center

            DatiStampa(3, NumPrimaRiga).Nome = ""
            DatiStampa(4, NumPrimaRiga).Nome = ""
            DatiStampa(5, NumPrimaRiga).Testo = "Ai SoliFini economici"
            DatiStampa(5, NumPrimaRiga).LarghezzaF = LarghezzaColonneTotali(5) + LarghezzaColonneTotali(6) + LarghezzaColonneTotali(7)
            DatiStampa(5, NumPrimaRiga).Larghezza = LarghezzaColonneTotali(2) + LarghezzaColonneTotali(3) + LarghezzaColonneTotali(4)
            DatiStampa(5, NumPrimaRiga).AllineamentoF = StringAlignment.Center

            DatiStampa(6, NumPrimaRiga).Nome = ""
            DatiStampa(7, NumPrimaRiga).Nome = ""

            ' Row 3 carries the years, months and days captions under each group; column 1 stays
            ' an empty box.
            NumPrimaRiga = NumPrimaRiga + 1

            DatiStampa(2, NumPrimaRiga).Testo = "Anni"
            DatiStampa(3, NumPrimaRiga).Testo = "Mesi"
            DatiStampa(4, NumPrimaRiga).Testo = "Giorni"

            DatiStampa(5, NumPrimaRiga).Testo = "Anni"
            DatiStampa(6, NumPrimaRiga).Testo = "Mesi"
            DatiStampa(7, NumPrimaRiga).Testo = "Giorni"


            ' Row 4: pre-career seniority for legal and economic purposes in columns 2 to 4, for
            ' economic purposes only in 5 to 7.
            NumPrimaRiga = NumPrimaRiga + 1

            DatiStampa(1, NumPrimaRiga).Testo = "Anzianità complessiva preruolo"
            DatiStampa(2, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.AnniPreRuoloGiur.ToString
            DatiStampa(3, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.MesiPreRuoloGiur.ToString
            DatiStampa(4, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.GiorniPreRuoloGiur.ToString

            DatiStampa(5, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.AnniPreRuoloEcon.ToString
            DatiStampa(6, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.MesiPreRuoloEcon.ToString
            DatiStampa(7, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.GiorniPreRuoloEcon.ToString

            ' Row 5 fills only the first group; columns 5 to 7 keep empty text and print as empty
            ' boxes.
            NumPrimaRiga = NumPrimaRiga + 1

            DatiStampa(1, NumPrimaRiga).Testo = "Anzianità di ruolo"
            DatiStampa(2, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.AnniRuolo.ToString
            DatiStampa(3, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.MesiRuolo.ToString
            DatiStampa(4, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.GiorniRuolo.ToString

            NumPrimaRiga = NumPrimaRiga + 1

            ' Total row: totals in the first group, the economic pre-career figures repeated in
            ' the second.
            DatiStampa(1, NumPrimaRiga).Testo = "Totale"
            DatiStampa(2, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.AnniTotale.ToString
            DatiStampa(3, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.MesiTotale.ToString
            DatiStampa(4, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.GiorniTotale.ToString
            DatiStampa(5, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.AnniPreRuoloEcon.ToString
            DatiStampa(6, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.MesiPreRuoloEcon.ToString
            DatiStampa(7, NumPrimaRiga).Testo = Carriera.Carriera.C_Inquadramento.GiorniPreRuoloEcon.ToString

            ' Preserve can change only the last dimension of a multi-dimensional array; here it
            ' adds row 7 and keeps every filled cell.
            ReDim Preserve DatiStampa(Colonne, RigheTotali + 1)

            NumPrimaRiga = NumPrimaRiga + 1

            AnniSviluppoCarriera = Carriera.Carriera.C_Inquadramento.AnniTotale
            PrimaData = Carriera.Carriera.DataRichiestaRicostruzioneCarriera
            Dim nomeclasse As String
            nomeclasse = Carriera.Carriera.C_Inquadramento.NomeClasseAssegnataRicostruzione
            Testo11 = "A decorrerre dal " & PrimaData.ToShortDateString & "è assegnata la posizione economica - " &
                nomeclasse & " - con anzianita totale di anni  " &
                AnniSviluppoCarriera
            ' The closing sentence is 15 lines below the military line, three lines under the
            ' bottom of row 6, and 210 units wide.
            YPosizione = YPosizione + (YMinTesto * 15)
            With DatiStampa(1, NumPrimaRiga)
                .Nome = "Testo"
                .Testo = Testo11
                .Font = Font9B
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .RapportoAltezzaRiga = RapportoRiga
                .Larghezza = TrasformainCentPollici(210)
                .LarghezzaF = TrasformainCentPollici(210)
                .Altezza = Altezza9
                .AltezzaF = Altezza9
                .AllineamentoF = StringAlignment.Near
                .PosiX = XAreaStampa + 10
                .PosiY = YPosizione
            End With


        Catch ex As Exception
            ' The error is reported and the partly filled grid is still drawn by the page handler.
            MostraErrore(ex, "Ricostruzione")

            Return False


        End Try

        Return True
    End Function


    ''' <summary>
    ''' Lays out page 3: a title, eight column captions and one row per DataRow of DatiCarriera with
    ''' date, reason, pay class, step and legal and economic years and months. The grid is replaced
    ''' through ByRef with 8 columns and the row count plus 10 rows, room for the title, captions
    ''' and every data row. Failures in one cell or row are reported and the rest continue; False is
    ''' returned only when the row loop itself fails.
    ''' </summary>
    Private Function StampaCorpoRicostruzione_SviluppoCarriera(ByRef DatiStampa(,) As TipoDatiStampa, ByRef DatiCarriera As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, e As PrintPageEventArgs) As Boolean
        ''''''''''''''''''''''''''''''''''
        ''
        '' Valore Standard
        ''
        ''''''''''''''''''''''''''''''''
        Dim YMinTesto As Integer = Altezza8
        Dim XBaseAreaStampa As Integer = FoglioStampa.BaseAreaStampa

        ''''''''''''''''''''''''''''''''''''''
        ''
        '' Inizio Definizione XY di Inizio della stampa
        ''
        '''''''''''''''''''''''''''''''''''''

        Dim PuntoOriginePaginaStampa As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim XFinoAreaStampa As Integer = FoglioStampa.PosiXFIn
        Dim YFinoAreaStampa As Integer = FoglioStampa.PosiYFin
        Dim XMinColonne As Integer = PuntoOriginePaginaStampa.X

        ''''''''''''''''''''''''''''''''''''''
        ''
        '' Definizione delle colonne 
        ''
        ''''''''''''''''''''''''''''''''''''''

        Dim Conta As Integer
        Dim Colonne As Integer

        Dim NomeColonne() As String
        Dim TestoColonne() As String
        Dim DatoDisponibile() As TipoDatiStampa
        Dim LarghezzaColonne() As Integer
        Dim ColonneMin() As Integer


        Dim numstampa As Integer

        Dim YPosizione As Integer
        Dim AnniPreruoloAlladata As String
        Dim MesiPreruoloAlladata As String

        Dim PrimaData As Date
        Dim NumeroRighe As Integer

        '
        ' Colonne x Righe
        '
        NumeroRighe = DatiCarriera.Rows.Count + 10
        Colonne = 8

        ReDim NomeColonne(Colonne)
        ReDim TestoColonne(Colonne)
        ReDim DatoDisponibile(Colonne)
        ReDim LarghezzaColonne(Colonne)
        ReDim ColonneMin(Colonne)

        ReDim DatiStampa(Colonne, NumeroRighe)

        Dim RigaTabella As Integer = 1

        ' The title is two 8-point lines below YIN; the captions, by contrast, are placed from the
        ' page top.
        YPosizione = YIN + (2 * YMinTesto)
        numstampa = 1

        AnniPreruoloAlladata = Carriera.Carriera.AnniPreruolo

        Dim Testo11 As String = "Sviluppo della carriera"
        With DatiStampa(1, RigaTabella)
            .Nome = "Testo"
            .Testo = Testo11
            .Font = Font9B
            .Coloretesto = Brushes.Black

            .PennaRettangolo = PennaCor
            .PennaTesto = PennaCor
            .RapportoAltezzaRiga = numstampa
            .Larghezza = TrasformainCentPollici(100)
            .LarghezzaF = TrasformainCentPollici(100)
            .Altezza = Altezza9
            .AltezzaF = Altezza9
            .AllineamentoF = StringAlignment.Near
            .PosiX = XMinColonne + 10
            .PosiY = YPosizione
        End With

        TestoColonne(1) = "Data"
        TestoColonne(2) = "Motivazione"
        TestoColonne(3) = "Classe Retrib."
        TestoColonne(4) = "Scatto Stip."
        TestoColonne(5) = "Anni Giur."
        TestoColonne(6) = "Mesi Giur."
        TestoColonne(7) = "Anni Econ."
        TestoColonne(8) = "Mesi Econ."

        LarghezzaColonne(1) = TrasformainCentPollici(20)
        LarghezzaColonne(2) = TrasformainCentPollici(48)
        LarghezzaColonne(3) = TrasformainCentPollici(12)
        LarghezzaColonne(4) = TrasformainCentPollici(12)
        LarghezzaColonne(5) = TrasformainCentPollici(10)
        LarghezzaColonne(6) = TrasformainCentPollici(10)
        LarghezzaColonne(7) = TrasformainCentPollici(10)
        LarghezzaColonne(8) = TrasformainCentPollici(10)

        Dim ContaTotaleNumerazione As Integer


        ContaTotaleNumerazione = 0
        For Conta = 1 To Colonne
            ContaTotaleNumerazione = ContaTotaleNumerazione + LarghezzaColonne(Conta)
        Next

        ' Unlike pages 1 and 2 the origin is not added: the start is half the free width from
        ' zero, raised to PosiXIn when smaller. Example: width 700 and columns totalling 500 give
        ' 100; a total of 680 gives 10, which is raised to PosiXIn.
        ColonneMin(1) = (XBaseAreaStampa - ContaTotaleNumerazione) / 2
        If ColonneMin(1) < XMinColonne Then ColonneMin(1) = XMinColonne

        For Conta = 2 To Colonne
            ColonneMin(Conta) = ColonneMin(Conta - 1) + LarghezzaColonne(Conta - 1)
        Next

        Dim Allineamento As StringAlignment

        '''''''''''''''''''''''''''''''''''''
        ''
        ''  Sviluppo della Carriera: elenca le variazioni della anzianita
        ''  del docente.
        ''
        '''''''''''''''''''''''''''''''''''''

        RigaTabella = RigaTabella + 1
        ' The caption row sits a fixed 70 converted units below PosiYIn, whatever YIN is.
        YPosizione = PuntoOriginePaginaStampa.Y + TrasformainCentPollici(70)

        ' Intestazione delle colonne 
        For Conta = 1 To Colonne
            With DatiStampa(Conta, RigaTabella)
                .Nome = "NOme"
                .Testo = TestoColonne(Conta)
                .Font = Font9
                .Coloretesto = Brushes.Black

                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2.1
                .Larghezza = LarghezzaColonne(Conta)
                .LarghezzaF = LarghezzaColonne(Conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = ColonneMin(Conta)
                .PosiY = YPosizione
            End With
        Next
        ' Data rows start 2.5 8-point lines below the captions and are two lines high each, since
        ' numstampa is 2.
        YPosizione = YPosizione + (YMinTesto * 2.5)
        RigaTabella = RigaTabella + 1
        numstampa = 2

        Try
            For Each Riga As DataRow In DatiCarriera.Rows
                ' Scrive qui sotto le informazioni che contribuiscono

                Try

                    For Colonna = 1 To Colonne
                        Allineamento = StringAlignment.Center
                        Try
                            Select Case Colonna

                                Case 1
                                    ' DataCorrente is assigned to a Date, so a null value throws
                                    ' and the cell is skipped.
                                    PrimaData = Riga("DataCorrente")
                                    DatiStampa(1, RigaTabella).Testo = PrimaData.ToShortDateString

                                Case 2
                                    DatiStampa(2, RigaTabella).Testo = CStr(Riga("C_Motivazione"))
                                    Allineamento = StringAlignment.Near
                                Case 3
                                    DatiStampa(3, RigaTabella).Testo = CStr(Riga("NomeClasseStip"))

                                Case 4
                                    DatiStampa(4, RigaTabella).Testo = CStr(Riga("ScattoStip"))

                                Case 5
                                    DatiStampa(5, RigaTabella).Testo = CStr(Riga("AnniGiuridici"))

                                Case 6
                                    DatiStampa(6, RigaTabella).Testo = CStr(Riga("MesiGiuridici"))

                                Case 7
                                    DatiStampa(7, RigaTabella).Testo = CStr(Riga("AnniEconomici"))

                                Case 8
                                    DatiStampa(8, RigaTabella).Testo = CStr(Riga("MesiEconomici"))

                            End Select

                            With DatiStampa(Colonna, RigaTabella)
                                .Nome = TestoColonne(Colonna)
                                .Font = Font9
                                .Coloretesto = Brushes.Black

                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                .RapportoAltezzaRiga = numstampa
                                .Altezza = YMinTesto * numstampa
                                .AltezzaF = YMinTesto * numstampa
                                .Larghezza = LarghezzaColonne(Colonna)
                                .LarghezzaF = LarghezzaColonne(Colonna)
                                .AllineamentoF = Allineamento
                                .PosiX = ColonneMin(Colonna)
                                .PosiY = YPosizione
                            End With

                        Catch ex As Exception
                            ' A failed cell gets no Nome and is not drawn; the message names its
                            ' column and grid row, and the loop goes on with the next column.
                            MostraErrore(ex, "Colonne" & Colonna & " Riga " & RigaTabella)
                        End Try

                    Next
                    ' Rows advance with no test against YFIN, so the number of rows alone sets how
                    ' far down the table reaches.
                    RigaTabella = RigaTabella + 1
                    YPosizione = YPosizione + (YMinTesto * numstampa)

                Catch ex As Exception
                    MostraErrore(ex, "Righe")
                End Try

            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True
    End Function

End Class
