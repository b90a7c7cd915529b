' Provides the drawing helpers and page-geometry calculations that the printing classes share.
' TipoDatiStampa describes one printable cell: its text, font, pens, brushes, position and sizes.
' It works out its own box and text sizes from those fields. StampaTestoCor takes one such value
' and draws its border or single line, its fill and its text onto the Graphics of a
' PrintPageEventArgs. TipoFoglioStampa reads margins and page bounds from DocumentoCampione, so
' ImpostaDocumentoCampione has to run first for FoglioStampa to report the A4 layout it sets.
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Public Class ClsFunzioniStampaGenerali

    ''' <summary>
    ''' Holds two integer measures and converts between them with the factor 2.539: mm divides poll
    ''' and pp multiplies mill, and CInt rounds each result.
    ''' </summary>
    Friend Structure TipoTabulatore
        Dim mill As Integer
        Dim poll As Integer
        Friend Function mm() As Integer
            Dim RetVal As Integer
            ' Example: poll 100 gives 100 / 2.539 = 39.38, which rounds to 39.
            RetVal = CInt(poll / 2.539)
            Return RetVal
        End Function

        Friend Function pp() As Integer
            Dim RetVal As Integer
            ' Example: mill 10 gives 25.39, which rounds to 25; CInt rounds exact halves to the
            ' nearest even integer.
            RetVal = CInt(mill * 2.539)
            Return RetVal
        End Function

    End Structure

    'Dati passati in chiamata da  ClsStampa a ClsfunzioniStampaGenerali
    Friend Structure TipoDatiStampa
        Public NumeroPagina As Integer
        Public Nome As String
        Public Testo As String
        Public Font As System.Drawing.Font
        Public PennaTesto As System.Drawing.Pen
        Public PennaRettangolo As System.Drawing.Pen
        Public ColoreRettangolo As System.Drawing.Brush
        Public Coloretesto As System.Drawing.Brush
        Public PosiX As Integer
        Public PosiY As Integer
        Public Larghezza As Integer 'Opzionale
        Public Altezza As Integer 'Opzionale
        Public LarghezzaF As Integer
        Public AltezzaF As Integer
        Public ColoraRettangolo As Boolean
        Public DisegnaRettangolo As Boolean
        Public AllineamentoCor As System.Drawing.StringAlignment
        Public AllineamentoF As System.Drawing.StringAlignment
        ''' <summary>
        ''' Multiplier applied to Font.Height to get the row height. A value of zero or below makes
        ''' AltezzaRiga return 0, and -1 also makes StampaTestoCor draw a single line instead of a
        ''' box.
        ''' </summary>
        Public RapportoAltezzaRiga As Single
        Public FormatoStampa As String
        Public Visibile As Boolean
        ''' <summary>
        ''' Clamps the ratio at zero, so negative values, including the -1 line marker, never
        ''' produce a negative row height.
        ''' </summary>
        Private Function PriRapportoAltezzaRiga() As Single
            Dim RetValue As Single
            If RapportoAltezzaRiga > 0 Then
                RetValue = RapportoAltezzaRiga
            Else
                RetValue = 0
            End If
            Return RetValue
        End Function

        Friend Function PuntoIN() As System.Drawing.Point
            Dim Primon As System.Drawing.Point
            Primon.X = PosiX
            Primon.Y = PosiY
            Return Primon
        End Function

        ''' <summary>
        ''' The test is on Altezza. With Altezza at 0 the box takes the computed row
        ''' height. Width is always Larghezza.
        ''' </summary>
        Friend Function Dimensioni() As System.Drawing.Size
            Dim PriDim As System.Drawing.Size
            If Altezza = 0 Then
                ' If RapportoAltezzaRiga is also zero or below, this height comes out as 0.
                PriDim.Height = AltezzaRiga()
            Else
                PriDim.Height = Altezza
            End If
            PriDim.Width = Larghezza
            Return PriDim
        End Function

        ''' <summary>
        ''' Same rule as Dimensioni, applied to AltezzaF. This size bounds the text, while Dimensioni bounds the
        ''' box.
        ''' </summary>
        Friend Function DimensioniF() As System.Drawing.Size
            Dim PriDim As System.Drawing.Size
            If AltezzaF = 0 Then
                PriDim.Height = AltezzaRiga()
            Else
                PriDim.Height = AltezzaF
            End If

            PriDim.Width = LarghezzaF
            Return PriDim
        End Function

        Friend Function AltezzaRiga() As Integer
            Dim RetVal As Integer
            If PriRapportoAltezzaRiga() > 0 Then
                ' Example: Font.Height 15 with ratio 1.5 gives CInt(22.5) = 22, because CInt
                ' rounds halves to even. Font is read only when the ratio is positive, so a
                ' missing Font fails only in that case.
                RetVal = CInt(Font.Height * PriRapportoAltezzaRiga)
            Else
                RetVal = 0
            End If
            Return RetVal
        End Function

        Friend Function LarghezzaFont() As Integer
            Dim RetVal As Integer
            ' Uses the font's em size in its own unit as a rough width per character; a 9.75 size
            ' gives 10.
            RetVal = CInt(Font.Size)
            Return RetVal
        End Function

        Friend Function LarghezzaTesto() As Integer
            Dim RetVal As Integer
            ' Estimates text width as character count times LarghezzaFont; for example, 12
            ' characters at size 9 give 108. Testo must not be Nothing here, because Length is
            ' read directly.
            RetVal = Testo.Length * LarghezzaFont()
            Return RetVal
        End Function

    End Structure

    'Dati passati in chiamata da  ClsStampa a ClsfunzioniStampaGenerali
    Public Structure TipoFoglioStampa

        'TEMA  GESTIONE INTESTAZIONE
        Friend AltezzaIntestazione As Integer

        Friend Function MargineSuperiore() As Integer
            Dim retVal As Integer
            ' Subtracting HardMarginY measures the top margin from the printer's hard margin
            ' instead of from the paper edge; for example, Top 39 with HardMarginY 12 gives 27.
            retVal = CInt(DocumentoCampione.DefaultPageSettings.Margins.Top - DocumentoCampione.DefaultPageSettings.HardMarginY)
            Return retVal
        End Function

        Friend Function MargineSinistro() As Integer
            Dim retVal As Integer
            ' Same correction on the horizontal axis; for example, Left 39 with HardMarginX 10
            ' gives 29.
            retVal = CInt(DocumentoCampione.DefaultPageSettings.Margins.Left - DocumentoCampione.DefaultPageSettings.HardMarginX)
            Return retVal
        End Function

        Friend Function MargineDestro() As Integer
            ' The right and bottom margins are returned as set, with no hard-margin correction.
            MargineDestro = DocumentoCampione.DefaultPageSettings.Margins.Right
        End Function

        Friend Function MargineInferiore() As Integer
            MargineInferiore = DocumentoCampione.DefaultPageSettings.Margins.Bottom
        End Function

        Friend Function LarghezzaPagina() As Integer
            ' Bounds already takes Landscape into account, so width and height swap when the page
            ' is turned.
            LarghezzaPagina = DocumentoCampione.DefaultPageSettings.Bounds.Width
        End Function

        Friend Function AltezzaPagina() As Integer
            AltezzaPagina = DocumentoCampione.DefaultPageSettings.Bounds.Height
        End Function

        Friend Function AltezzaAreaStampa() As Integer
            ' Example with the A4 settings from ImpostaDocumentoCampione: 1169 - (39 + 39) = 1091.
            AltezzaAreaStampa = AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function

        Friend Function AltezzaAreaIntestazione() As Integer
            ' Uses the same formula as AltezzaAreaStampa, so it also gives 1091 for that A4 page.
            AltezzaAreaIntestazione = AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)
        End Function

        Friend Function BaseAreaStampa() As Integer
            ' Example on the same page: 827 - (39 + 39) = 749.
            BaseAreaStampa = LarghezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Left + DocumentoCampione.DefaultPageSettings.Margins.Right)
        End Function

        Friend Function LimiteStampaSuperiore() As Integer
            LimiteStampaSuperiore = MargineSuperiore()
        End Function

        Friend Function LimiteStampaInferiore() As Integer
            ' Example: 1169 - 39 - 0 = 1130 when the printer reports no hard margin.
            LimiteStampaInferiore = AltezzaPagina() - MargineInferiore() - CInt(DocumentoCampione.DefaultPageSettings.HardMarginY)
        End Function

        Friend Function PosiXIn() As Integer
            PosiXIn = MargineSinistro()
        End Function

        Friend Function PosiXFIn() As Integer
            ' Works out to page width minus right margin minus HardMarginX; for example, 827 - 39
            ' = 788 with no hard margin.
            PosiXFIn = MargineSinistro() + BaseAreaStampa()
        End Function

        Friend Function PosiYIn() As Integer
            PosiYIn = MargineSuperiore()
        End Function

        ''' <summary>
        ''' Equals page height minus bottom margin minus HardMarginY, so it matches
        ''' LimiteStampaInferiore. With no hard margin on A4 it gives 1130.
        ''' </summary>
        Friend Function PosiYFin() As Integer
            PosiYFin = MargineSuperiore() + AltezzaAreaStampa()
        End Function


    End Structure
    ''' <summary>
    ''' Every function called on this field rereads DocumentoCampione, so its results follow any
    ''' later change to that document's default page settings.
    ''' </summary>
    Public FoglioStampa As TipoFoglioStampa



    ''' <summary>
    ''' Draws the cell described by TeSt and returns True, or reports a drawing error through
    ''' MostraErrore and returns False. The sizes and string formats are built before the Try, so an
    ''' exception while computing them reaches the caller instead, for example a missing Font when a
    ''' height has to be derived.
    ''' </summary>
    Friend Function StampaTestoCor(ByVal TeSt As ClsFunzioniStampaGenerali.TipoDatiStampa, ByRef e As PrintPageEventArgs) As Boolean
        'Stampa un testo senza vincolo di dimensione o formato. 
        'Non va mandato a capo automaticamente.
        'Dimensione e formato solo modificabili.  

        Dim StringAllineamento As StringFormat
        Dim StringAllineamentoR As StringFormat
        Dim DimensioniS As Size
        Dim DimensioniSF As Size
        Dim NuovoTestoF As Font
        Dim NuovaPennaF As Pen
        Dim NuovoPuntoIn As Point
        Dim NuovoRettangolo As Rectangle
        Dim NuovoStringaF As RectangleF
        'Gestione rettangoli
        DimensioniS = New Size(TeSt.Dimensioni())
        DimensioniSF = New Size(TeSt.DimensioniF())
        NuovoPuntoIn = New Point(TeSt.PosiX, TeSt.PosiY)
        NuovoStringaF = New RectangleF(NuovoPuntoIn, DimensioniSF)
        NuovoRettangolo = New Rectangle(NuovoPuntoIn, DimensioniS)
        'Gestione font
        NuovoTestoF = TeSt.Font
        NuovaPennaF = TeSt.PennaTesto
        'Creazione stringhe
        StringAllineamento = New StringFormat()
        StringAllineamentoR = New StringFormat(TeSt.AllineamentoCor)
        ' AllineamentoF sets the horizontal alignment of the text inside its rectangle.
        StringAllineamento.Alignment = TeSt.AllineamentoF
        Try


            'Stampa rettangolo   
            'Se rapportoAltezzaRiga=-1 disegna solo la riga inferiore del rettangolo
            If TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo Then
                Dim PuntoInizialeRet As Point
                Dim PuntoFinaleRet As Point
                PuntoInizialeRet = New Point(TeSt.PosiX, TeSt.PosiY)

                PuntoFinaleRet = New Point(CInt(TeSt.PosiX + TeSt.Larghezza), CInt(TeSt.PosiY))
                e.Graphics.DrawLine(TeSt.PennaRettangolo, PuntoInizialeRet, PuntoFinaleRet)
                Return True
            ElseIf TeSt.DisegnaRettangolo Then
                e.Graphics.DrawRectangle(TeSt.PennaRettangolo, NuovoRettangolo)
            End If

            ' The fill is painted after the border and over the same rectangle, so it can cover
            ' the inner half of a wide border pen.
            If TeSt.ColoraRettangolo Then
                e.Graphics.FillRectangle(TeSt.ColoreRettangolo, NuovoRettangolo)
            End If

            'Stampa testo  
            If TeSt.Testo <> "" Then
                e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, NuovoStringaF, StringAllineamento)
            End If
            Return True
        Catch ex As Exception
            MostraErrore(ex,"Stampa")
            Return False
        Finally
            ' Runs on every exit path, including the early Return in the single-line case.
            StringAllineamento.Dispose()
            StringAllineamentoR.Dispose()
        End Try
    End Function


        ''' <summary>
        ''' Always returns True. PaperSize takes hundredths of an inch, so 827 by 1169 is the A4
        ''' sheet and each margin of 39 is 0.39 inch. These values feed every TipoFoglioStampa
        ''' calculation.
        ''' </summary>
        Public Function ImpostaDocumentoCampione() As Boolean
        Dim NuovaStampanteDefault As New System.Drawing.Printing.PrinterSettings
        Dim NuovaPaginaCampione As Printing.PageSettings
        'Imposta la stampante, l'orientamento e le dimensioni della pagina di default
        DocumentoCampione.PrinterSettings = NuovaStampanteDefault
        NuovaPaginaCampione = DocumentoCampione.DefaultPageSettings
        NuovaPaginaCampione.PaperSize = New PaperSize("A4", 827, 1169)
        NuovaPaginaCampione.Landscape = False
        NuovaPaginaCampione.Margins.Top = 39
        NuovaPaginaCampione.Margins.Bottom = 39
        NuovaPaginaCampione.Margins.Left = 39
        NuovaPaginaCampione.Margins.Right = 39
        ' Clearing the local variable only drops this reference to the page settings.
        NuovaPaginaCampione = Nothing
        Return True
    End Function


    Public Sub StampaEtichette()
        ' Fixed at True, so the preview dialog is shown; the PrintDialog branch runs only when
        ' this value is False.
        Dim Anteprima As Boolean = True
        Try

            If Anteprima = False Then
                Dim pdi As New PrintDialog
  
                pdi.Document = DocumentoStampa

                If pdi.ShowDialog = DialogResult.OK Then
                    DocumentoStampa.Print() 'Mando a stampa
                End If
            Else

                Dim ppvd As New PrintPreviewDialog()
                ppvd.Document = DocumentoStampa
                ' Shows two pages side by side in the preview.
                ppvd.PrintPreviewControl.Columns = 2

                ppvd.ShowDialog()
                ppvd.Dispose()
            End If
        Catch ex As Exception
            ' Any exception from opening either dialog ends here with a message box and is not
            ' rethrown, including the case of an unavailable printer.
            MessageBox.Show("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", "me.ext", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    Public Function StampaInizioPagina() As Boolean
        Exit Function
    End Function


End Class
