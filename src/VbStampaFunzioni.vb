' Lays out and draws printed report pages with System.Drawing.Printing, with every position
' measured against the page settings held by DocumentoCampione. ImpostaDocumentoCampione sets that
' document to portrait A4 with fixed margins. TipoFoglioStampa, used through the shared
' FoglioStampa, derives margins and printable areas from those settings, and
' DocumentoStampa_SettaPaginaStampa passes them on to DocumentoStampa, which StampaEtichette
' previews or prints. RptInizioReport, StampaInizioReport, StampaNotaBene and StampaLinea fill
' TipoDatiStampa entries with text, position, size, fonts and box options. StampaTestoCor turns
' one entry into a fill, an outline or rule, and text on the page graphics. The page handler
' DocumentoStampa_StampaPagina draws StampaGriglia's coordinate grid.
Imports System.Drawing.Printing

Module VbStampaFunzioni
    ''' <summary>
    ''' Holds the page settings that every TipoFoglioStampa method reads, so margins and areas
    ''' reflect the intended page only after ImpostaDocumentoCampione has run.
    ''' </summary>
    Public DocumentoCampione As New PrintDocument()
    ''' <summary>
    ''' The document that StampaEtichette previews or prints. DocumentoStampa_SettaPaginaStampa
    ''' gives it DocumentoCampione's settings, so coordinates computed from FoglioStampa match its
    ''' page.
    ''' </summary>
    Public DocumentoStampa As New PrintDocument()


  ''' <summary>
  ''' Describes one printable item for StampaTestoCor: text with its font and brush, a position, a
  ''' box size (Larghezza, Altezza) for the fill and outline, and a separate text layout size
  ''' (LarghezzaF, AltezzaF). AltezzaF also decides how both heights are found (see Dimensioni).
  ''' RapportoAltezzaRiga set to -1 together with DisegnaRettangolo turns the entry into a
  ''' horizontal rule Larghezza long.
  ''' </summary>
  Friend Structure TipoDatiStampa

    Dim NumeroPagina As Integer
    Dim Nome As String

    Dim Testo As String
    Dim Font As Font
    Dim PennaTesto As Pen
    Dim PennaRettangolo As Pen
    Dim ColoreRettangolo As Brush
    Dim Coloretesto As Brush
    Dim PosiX As Integer
    Dim PosiY As Integer
    Dim Larghezza As Integer
    Dim Altezza As Integer
    Dim LarghezzaF As Integer
    Dim AltezzaF As Integer

    Dim ColoraRettangolo As Boolean

    Dim DisegnaRettangolo As Boolean
    Dim AllineamentoCor As StringAlignment
    Dim AllineamentoF As StringAlignment
    ''' <summary>
    ''' Multiplier of the font height used as the line height when AltezzaF is 0. Zero or negative
    ''' values give height 0, and -1 is also the rule marker that StampaTestoCor checks.
    ''' </summary>
    Dim RapportoAltezzaRiga As Single

    Dim FormatoStampa As String
    Dim Visibile As Boolean

    ''' <summary>
    ''' Clamps negative ratios, including the -1 rule marker, to 0, so AltezzaRiga never yields a
    ''' negative height.
    ''' </summary>
    Private Function PriRapportoAltezzaRiga() As Single
      PriRapportoAltezzaRiga = If(RapportoAltezzaRiga > 0, RapportoAltezzaRiga, 0)
    End Function

    Friend Function PuntoIN() As Point
      PuntoIN.X = PosiX
      PuntoIN.Y = PosiY
    End Function

    ''' <summary>
    ''' Box size for the fill and outline. The choice depends on AltezzaF, not on Altezza: with
    ''' AltezzaF 0 the height is AltezzaRiga, otherwise it is Altezza. Example: Font.Height 14,
    ''' RapportoAltezzaRiga 1 and AltezzaF 0 give a box Larghezza wide and 14 high.
    ''' </summary>
    Friend Function Dimensioni() As Size
      If AltezzaF = 0 Then
        Dimensioni.Height = AltezzaRiga()
      Else
        Dimensioni.Height = Altezza
      End If
      Dimensioni.Width = Larghezza
    End Function


    ''' <summary>
    ''' Size of the text layout rectangle. It uses the same AltezzaF test as Dimensioni, so with
    ''' AltezzaF 0 both rectangles share the AltezzaRiga height.
    ''' </summary>
    Friend Function DimensioniF() As Size
      If AltezzaF = 0 Then
        DimensioniF.Height = AltezzaRiga()
      Else
        DimensioniF.Height = AltezzaF
      End If
      DimensioniF.Width = LarghezzaF
    End Function


    ''' <summary>
    ''' Font.Height times the clamped ratio, rounded to Integer on assignment. Height 14 with ratio
    ''' 2 gives 28, with ratio 1.5 gives 21, and with ratio 0 or -1 gives 0. Font must be set
    ''' whenever the ratio is positive, because only then is Font.Height evaluated.
    ''' </summary>
    Friend Function AltezzaRiga() As Integer
      AltezzaRiga = If(PriRapportoAltezzaRiga() > 0, Font.Height * PriRapportoAltezzaRiga(), 0)

    End Function
    ''' <summary>
    ''' Takes the font's em size (Font.Size, in the font's own unit), rounded to Integer, as a
    ''' per-character width estimate.
    ''' </summary>
    Friend Function LarghezzaFont() As Integer
      LarghezzaFont = Font.Size()
    End Function

    ''' <summary>
    ''' Rough width estimate: the character count times LarghezzaFont, so 10 characters in a 9 point
    ''' font give 90. Testo must not be Nothing here.
    ''' </summary>
    Friend Function LarghezzaTesto() As Integer
      LarghezzaTesto = Testo.Length * LarghezzaFont()
    End Function


  End Structure

  ''' <summary>
  ''' Pairs two integer values related by the factor 2.539. StampaGriglia and StampaInizioReport
  ''' fill mill, and StampaGriglia reads pp to place its vertical grid lines.
  ''' </summary>
  Friend Structure TipoTabulatore
    Dim mill As Integer
    Dim poll As Integer
    ''' <summary>
    ''' Divides poll by 2.539 and rounds to Integer; poll 100 gives 39.
    ''' </summary>
    Friend Function mm() As Integer
      mm = poll / 2.539
    End Function

    ''' <summary>
    ''' Multiplies mill by 2.539 and rounds to Integer; mill 10 gives 25 and mill 20 gives 51.
    ''' </summary>
    Friend Function pp() As Integer
      pp = mill * 2.539
    End Function

  End Structure

    ''' <summary>
    ''' Page geometry, read from DocumentoCampione.DefaultPageSettings on each call. Only
    ''' AltezzaIntestazione is stored, so every instance returns the same values and follows changes
    ''' to DocumentoCampione at once. With ImpostaDocumentoCampione's A4 paper of 827 by 1169 and
    ''' margins of 39, the printable area is 749 wide and 1091 high.
    ''' </summary>
    Public Structure TipoFoglioStampa
        Friend AltezzaIntestazione As Integer

    ''' <summary>
    ''' Top margin less the hard margin HardMarginY; a margin of 39 and a hard margin of 16 give 23.
    ''' </summary>
    Friend Function MargineSuperiore() As Integer
      MargineSuperiore = (DocumentoCampione.DefaultPageSettings.Margins.Top - DocumentoCampione.DefaultPageSettings.HardMarginY)

    End Function

    ''' <summary>
    ''' Left margin less HardMarginX, so with no hard margin it returns the full 39.
    ''' </summary>
    Friend Function MargineSinistro() As Integer
      MargineSinistro = (DocumentoCampione.DefaultPageSettings.Margins.Left - DocumentoCampione.DefaultPageSettings.HardMarginX)

    End Function

    ''' <summary>
    ''' Returns the right margin as set, with no hard-margin subtraction.
    ''' </summary>
    Friend Function MargineDestro() As Integer
      MargineDestro = DocumentoCampione.DefaultPageSettings.Margins.Right

    End Function

    Friend Function MargineInferiore() As Integer
      MargineInferiore = DocumentoCampione.DefaultPageSettings.Margins.Bottom

    End Function

    ''' <summary>
    ''' For A4 in portrait this returns 827; in landscape it returns 1169.
    ''' </summary>
    Friend Function LarghezzaPagina() As Integer
      ' Il foglio intero, girato se orizzontale, come Bounds in .NET (in Mono Bounds toglie i margini)
      With DocumentoCampione.DefaultPageSettings
        LarghezzaPagina = If(.Landscape, .PaperSize.Height, .PaperSize.Width)
      End With

    End Function

    ''' <summary>
    ''' Mirrors LarghezzaPagina: the paper height in portrait and the paper width in landscape, so
    ''' A4 portrait gives 1169.
    ''' </summary>
    Friend Function AltezzaPagina() As Integer
      With DocumentoCampione.DefaultPageSettings
        AltezzaPagina = If(.Landscape, .PaperSize.Width, .PaperSize.Height)
      End With

    End Function

    ''' <summary>
    ''' Full page height minus the top and bottom margins, without hard margins: 1169 - (39 + 39) =
    ''' 1091.
    ''' </summary>
    Friend Function AltezzaAreaStampa() As Integer
      AltezzaAreaStampa = AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)

    End Function

    ''' <summary>
    ''' Uses the same formula as AltezzaAreaStampa, so it also returns 1091 for the default A4 page.
    ''' </summary>
    Friend Function AltezzaAreaIntestazione() As Integer
      AltezzaAreaIntestazione = AltezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Top + DocumentoCampione.DefaultPageSettings.Margins.Bottom)

    End Function


    ''' <summary>
    ''' Gives 827 - (39 + 39) = 749 for the default page; used as the full-width size of titles,
    ''' frames and rules.
    ''' </summary>
    Friend Function BaseAreaStampa() As Integer
      BaseAreaStampa = LarghezzaPagina() - (DocumentoCampione.DefaultPageSettings.Margins.Left + DocumentoCampione.DefaultPageSettings.Margins.Right)

    End Function

    Friend Function LimiteStampaSuperiore() As Integer
      LimiteStampaSuperiore = MargineSuperiore()

    End Function

    ''' <summary>
    ''' Distance from the top of the page to the bottom margin: 1169 - 39 = 1130. Unlike
    ''' MargineSuperiore, it subtracts no hard margin.
    ''' </summary>
    Friend Function LimiteStampaInferiore() As Integer
      LimiteStampaInferiore = AltezzaPagina() - MargineInferiore()

    End Function


    Friend Function PosiXIn() As Integer
      PosiXIn = MargineSinistro()

    End Function

    ''' <summary>
    ''' Right edge of the printable area, the left start plus BaseAreaStampa: 39 + 749 = 788 when
    ''' HardMarginX is 0.
    ''' </summary>
    Friend Function PosiXFIn() As Integer
      PosiXFIn = MargineSinistro() + BaseAreaStampa()

    End Function

    Friend Function PosiYIn() As Integer
      PosiYIn = MargineSuperiore()

    End Function

    ''' <summary>
    ''' Bottom edge measured from the same origin as PosiYIn: 39 + 1091 = 1130 when HardMarginY is
    ''' 0. StampaNotaBene anchors its note block on this value.
    ''' </summary>
    Friend Function PosiYFin() As Integer
      PosiYFin = MargineSuperiore() + AltezzaAreaStampa()

    End Function
  End Structure

    ''' <summary>
    ''' Shared instance through which the report functions read page geometry; it holds no page data
    ''' of its own.
    ''' </summary>
    Friend FoglioStampa As TipoFoglioStampa

    ''' <summary>
    ''' Draws one TipoDatiStampa entry and returns True; on an exception it reports through
    ''' MostraErrore and returns False. The entry is passed by value, so callers can reuse one
    ''' variable and edit it between calls. Two rectangles start at (PosiX, PosiY): AreaTeCor, sized
    ''' by Dimensioni, takes the fill and outline, and AreaF, sized by DimensioniF, bounds the text.
    ''' </summary>
    Friend Function StampaTestoCor(ByVal TeSt As TipoDatiStampa, ByRef e As Printing.PrintPageEventArgs) As Boolean


    Dim Dim1 As New Size(TeSt.Dimensioni)
    Dim Dim2 As New Size(TeSt.DimensioniF)


    Dim PosiStr As New Point(TeSt.PosiX, TeSt.PosiY)
    Dim AreaF As New RectangleF(PosiStr, Dim2)
    Dim AreaTeCor As New Rectangle(PosiStr, Dim1)


    Dim FontImm As System.Drawing.Font

    Dim PennaTestoImmag As Pen
    Dim FormatoTestoImmag As StringFormat
    Dim FormatoTestoImmagCor As StringFormat

    FontImm = TeSt.Font
    PennaTestoImmag = TeSt.PennaTesto
    FormatoTestoImmag = New StringFormat()
    FormatoTestoImmagCor = New StringFormat(TeSt.AllineamentoCor)


    ' Only the horizontal alignment comes from the entry. The vertical alignment keeps the
    ' StringFormat default, so text sits at the top of AreaF.
    FormatoTestoImmag.Alignment = TeSt.AllineamentoF
    ' In Mono la grafica della stampante ha l'area visibile vuota, che nasconde il testo ritagliato sul
    ' riquadro (qui solo righe intere, senza ritaglio), e pone il testo in punti (1/72") anziche' in
    ' centesimi di pollice come le linee
    Dim StampanteMono As Boolean = e.Graphics.VisibleClipBounds.IsEmpty
    ' NoClip lets the text show even though the clip area is empty. LineLimit keeps only lines
    ' that fit whole in AreaF, so a layout one line high never shows a partial second line.
    If StampanteMono Then FormatoTestoImmag.FormatFlags = StringFormatFlags.NoClip Or StringFormatFlags.LineLimit

    Try

      ' Rule entry: RapportoAltezzaRiga -1 together with DisegnaRettangolo draws one line from
      ' PosiX to PosiX + Larghezza at PosiY with PennaRettangolo, and skips the fill and text.
      ' RptInizioReport, StampaNotaBene and StampaLinea build such entries named Linea.
      If (TeSt.RapportoAltezzaRiga = -1 And TeSt.DisegnaRettangolo = True) Then
        Dim TestoA As Point = New Point(TeSt.PosiX, TeSt.PosiY)
        Dim TestoB As Point = New Point(TeSt.PosiX + TeSt.Larghezza, TeSt.PosiY)
        e.Graphics.DrawLine(TeSt.PennaRettangolo, TestoA, TestoB)
        Return True
      End If

      ' The fill comes before the outline and the text comes last, so the outline and the text
      ' stay on top of the fill.
      If TeSt.ColoraRettangolo Then
               e.Graphics.FillRectangle(TeSt.ColoreRettangolo, AreaTeCor)
      End If

      If TeSt.DisegnaRettangolo Then
        e.Graphics.DrawRectangle(TeSt.PennaRettangolo, AreaTeCor)
      End If

      ' In Visual Basic a Nothing string compares equal to "", so entries without text draw only
      ' their box.
      If TeSt.Testo <> "" Then
               ' Scaling by 0.72 maps hundredths of an inch onto points, so PosiX 100 becomes 72
               ' points, the same inch. ResetTransform then returns to the identity transform so
               ' later lines are unscaled.
               If StampanteMono Then e.Graphics.ScaleTransform(0.72, 0.72)
               e.Graphics.DrawString(TeSt.Testo, TeSt.Font, TeSt.Coloretesto, AreaF, FormatoTestoImmag)
               If StampanteMono Then e.Graphics.ResetTransform()
      End If
      Return True
    Catch ex As Exception
      Dim er As Exception = ex
      MostraErrore(er, "Stampa")
      Return False
    End Try

  End Function

    ''' <summary>
    ''' Prepares DocumentoCampione, the source of all page geometry: default printer settings, A4
    ''' paper of 827 by 1169 hundredths of an inch, portrait orientation, and margins of 39 on every
    ''' side. It returns True when it completes; exceptions from the printer settings are not caught
    ''' here.
    ''' </summary>
    Public Function ImpostaDocumentoCampione() As Boolean


    Dim DatiStampante As String
        DatiStampante = StampantePredefinita()


    Dim StampCorDocCam As PrinterSettings
    StampCorDocCam = New PrinterSettings()
    ' A new PrinterSettings refers to the system default printer.
    DocumentoCampione.PrinterSettings = StampCorDocCam

    Dim ImpostaPagina As PageSettings
    ImpostaPagina = DocumentoCampione.DefaultPageSettings
    ' The edits go to the PageSettings obtained from DocumentoCampione.DefaultPageSettings, which
    ' is what TipoFoglioStampa reads back.
    ImpostaPagina.PaperSize = New PaperSize("A4", 827, 1169)

    ImpostaPagina.Landscape = False

    ImpostaPagina.Margins.Top = 39
    ImpostaPagina.Margins.Bottom = 39
    ImpostaPagina.Margins.Left = 39
    ImpostaPagina.Margins.Right = 39
    ImpostaPagina = Nothing

    Return True

  End Function


  ''' <summary>
  ''' With AnteprimaStampa True, shows DocumentoStampa in a print preview with two pages side by
  ''' side. With it False, the print dialog appears and the document prints only when the user
  ''' confirms with OK. Any exception while previewing or printing is reported in a message box, and
  ''' each dialog is disposed by its Using block.
  ''' </summary>
  Public Sub StampaEtichette()

    Dim AnteprimaStampa As Boolean = True


    Try
      If AnteprimaStampa = False Then
        Using pDialog As New PrintDialog()
        pDialog.Document = DocumentoStampa

        If (pDialog.ShowDialog() = DialogResult.OK) Then
          DocumentoStampa.Print()
        End If
        End Using
      Else
        Using pPrevDialog As New PrintPreviewDialog()
        pPrevDialog.Document = DocumentoStampa
        pPrevDialog.PrintPreviewControl.Columns = 2
        ' The preview renders DocumentoStampa, so the page geometry comes from whatever settings
        ' DocumentoStampa holds at this moment.
        pPrevDialog.ShowDialog()
        End Using

      End If

    Catch ex As Exception

      MessageBox.Show("An error occurred while trying to load the document for Print Preview. Make sure you currently have access to a printer. A printer must be connected and accessible for Print Preview to work.", "me.ext", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub


  Public Function StampaInizioPagina() As Boolean

    Return False
  End Function

  ''' <summary>
  ''' Draws a page footer directly on e.Graphics. A thin rule crosses the printable width
  ''' TrasformainCentPollici(6) above its bottom edge. On one row just below the rule come today's
  ''' short date at the left margin, then "pag. " with the current page and "di  " with the total.
  ''' The font and pen are created on each call and disposed before returning True.
  ''' </summary>
  Public Function EldazaStampaFinePagina(ByVal PaginaCorrente As Integer, ByVal PagineTotali As Integer, ByVal Testo As String, ByRef e As Printing.PrintPageEventArgs) As Boolean

    Dim FontImm As New System.Drawing.Font("Arial", 9, FontStyle.Regular)

    Dim PenComp As New Pen(Color.Black, 0.05)
    Dim AltezzaFont As Integer
    Dim LimSinistro As Integer
    Dim LimDestro As Integer
    LimSinistro = FoglioStampa.MargineSinistro
    LimDestro = LimSinistro + FoglioStampa.BaseAreaStampa

    Dim LimSuperiore As Integer
    Dim LimInferiore As Integer

    LimSuperiore = FoglioStampa.MargineSuperiore
    ' Bottom of the printable area: 39 + 1091 = 1130 for the default A4 page with no hard margin.
    LimInferiore = LimSuperiore + FoglioStampa.AltezzaAreaStampa

    Dim PosiXCor As Integer = LimSinistro
    Dim PosiYCor As Single = LimInferiore
    Dim PuntoIN As Point
    Dim AreaTeCor As Rectangle
    Dim Dati03 As TipoDatiStampa
    Dim PosiYTabulatori As Integer
    Dim LarghezzaTabulatori As Integer
    Dim DimensioniTabF As SizeF
    Dim DimensioniTab As Size

    Dim CaridroPaginato As Boolean
    Dim DataPaginata As Boolean

    Dim EtichettaData As String
    PosiYTabulatori = PosiYCor - TrasformainCentPollici(6)
    AltezzaFont = FontImm.Height
    LarghezzaTabulatori = TrasformainCentPollici(30)

    PuntoIN = New Point(PosiXCor, PosiYTabulatori)
    DimensioniTabF = New SizeF(LarghezzaTabulatori, AltezzaFont)
    DimensioniTab = New Size(LarghezzaTabulatori, AltezzaFont)
    AreaTeCor = New Rectangle(PuntoIN, DimensioniTab)

    Dim FormatoStringaF As New StringFormat
    CaridroPaginato = False
    DataPaginata = False

    EtichettaData = ""

    ' The rule spans LimSinistro to LimDestro at the tabulator row's Y. The texts are then placed
    ' TrasformainCentPollici(1) lower, so they sit below the line.
    e.Graphics.DrawLine(PenComp, LimSinistro, PuntoIN.Y, LimDestro, PuntoIN.Y)
    FormatoStringaF.Alignment = StringAlignment.Near
    PuntoIN.Y = PuntoIN.Y + TrasformainCentPollici(1)
    EtichettaData = Date.Today.ToShortDateString
    Dati03.Font = FontImm
    Dati03.Coloretesto = Brushes.Black
    ' Ratio 1 with AltezzaF left at 0 gives each text a layout box exactly one font height tall.
    ' DisegnaRettangolo stays False, so no box is drawn and Larghezza is never needed.
    Dati03.RapportoAltezzaRiga = 1
    Dati03.LarghezzaF = LarghezzaTabulatori
    Dati03.PosiY = PuntoIN.Y
    Dati03.PosiX = PuntoIN.X
    Dati03.Testo = EtichettaData


    StampaTestoCor(Dati03, e)


    ' These page-number X positions are TrasformainCentPollici values used as absolute
    ' coordinates, not as offsets from LimSinistro as the date is.
    PuntoIN.X = TrasformainCentPollici(140)
    EtichettaData = "pag. " & PaginaCorrente.ToString
    Dati03.PosiX = PuntoIN.X
    Dati03.Testo = EtichettaData
    ' Dati03 is passed by value, so the same variable is reused; only PosiX and Testo change
    ' between the three calls.
    StampaTestoCor(Dati03, e)

    PuntoIN.X = TrasformainCentPollici(155)

    EtichettaData = "di  " & PagineTotali.ToString
    Dati03.PosiX = PuntoIN.X
    Dati03.Testo = EtichettaData

    StampaTestoCor(Dati03, e)

    ' Disposed after the last StampaTestoCor call, since Dati03 still refers to FontImm until
    ' then.
    FontImm.Dispose()
    PenComp.Dispose()

    Return True
  End Function


  ''' <summary>
  ''' Fills a header layout into slots 1 to 21 of DatiStampaInizioReport without drawing anything.
  ''' Arrays are references, so the caller sees the filled elements. Slot 0 is left untouched, and
  ''' the array needs at least 22 elements or an index error is thrown. The slots hold, in order: a
  ''' title box with Testo01, an explanation line with Testo02, a row of column labels, a row of
  ''' C_Anagrafe values, two label-and-value rows, and a closing rule.
  ''' </summary>
  Public Function RptInizioReport(ByVal DatiStampaInizioReport() As TipoDatiStampa, ByVal Testo01 As String, ByVal Testo02 As String) As Boolean

        Dim FontStampa As Font
        FontStampa = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim FontStampaItal As Font
        FontStampaItal = New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim FontStampaBold As Font
        FontStampaBold = New System.Drawing.Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)


        Dim FontStampa12 As Font
        FontStampa12 = New System.Drawing.Font("Arial", 12, FontStyle.Regular)
        Dim FontStampa12Bold As Font
        FontStampa12Bold = New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        Dim FontStampa12BoldIt As Font
        FontStampa12BoldIt = New System.Drawing.Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim FontStampa14 As Font
        FontStampa14 = New System.Drawing.Font("Arial", 14, FontStyle.Regular)

        Dim FontStampa14It As Font
        FontStampa14It = New System.Drawing.Font("Arial", 14, FontStyle.Italic)

        Dim FontStampa14BoldIt As Font
        FontStampa14BoldIt = New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)


        Dim ContDati As Integer
        Dim PenSottile As New Pen(Color.Black, 0.05)
        Dim AltezzaFont As Integer

        Dim FormatoTestoCor As StringAlignment
        Dim FormatoTestoF As StringAlignment

        AltezzaFont = FontStampa.Height



        FormatoTestoF = StringAlignment.Center

        FormatoTestoCor = StringAlignment.Near

        Dim PuntoIniziale As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        Dim CoordSinistro As Integer
        Dim CoordDestro As Integer
        Dim CoordX As Integer
        Dim CoordXF As Integer
        Dim CoordY As Integer
        Dim CoordDataRic As Integer
        Dim CoordNome As Integer
        Dim CoordRuolo As Integer
        Dim CoordImmGiur As Integer
        Dim CoordImmEco As Integer

        Dim CoordDataPens As Integer


    CoordX = FoglioStampa.PosiXIn
    CoordXF = FoglioStampa.PosiXFIn



    CoordSinistro = CoordX

    CoordDestro = CoordX + TrasformainCentPollici(16)
    CoordNome = CoordX + TrasformainCentPollici(86)
    CoordRuolo = CoordX + TrasformainCentPollici(97)

    CoordDataRic = CoordX + TrasformainCentPollici(117)
    CoordDataPens = CoordX + TrasformainCentPollici(137)
    CoordImmGiur = CoordX + TrasformainCentPollici(150)
    CoordImmEco = CoordX + TrasformainCentPollici(175)


    ' Gives every element from index 1 the same defaults: a 9 point font, a thin pen, an outlined
    ' box, one-line height, width 20 and left-aligned text. Later blocks override only what
    ' differs. A slot that does not set DisegnaRettangolo False keeps its outline, and one that
    ' sets no width stays at TrasformainCentPollici(20).
    For ContDati = 1 To DatiStampaInizioReport.Count - 1

      With DatiStampaInizioReport(ContDati)
        .Font = FontStampa
        .Coloretesto = Brushes.Black
        .PennaRettangolo = PenSottile
        .PennaTesto = PenSottile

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

        ' Rows go down from the printable top through CoordY. Each later step is a multiple of a
        ' font height, so rows do not overlap.
        CoordY = PuntoIniziale.Y + TrasformainCentPollici(11)

        ContDati = 1
        With DatiStampaInizioReport(ContDati)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = FontStampa14BoldIt
            .PosiX = CoordSinistro
            .PosiY = CoordY

            ' A nonzero AltezzaF makes Dimensioni and DimensioniF use these fixed heights, so the
            ' RapportoAltezzaRiga 2 set below does not change the size. A title font height of 22
            ' gives a box 24 high, leaving room around the right-aligned title.
            .Altezza = FontStampa14BoldIt.Height * 1.1
            .AltezzaF = FontStampa14BoldIt.Height * 1.1

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With
        ' Steps past the title by 1.3 title-font heights. That is more than the 1.1 box height, so
        ' a gap separates the title from the explanation.
        CoordY = CoordY + 1.3 * FontStampa14BoldIt.Height
        ContDati = ContDati + 1
        With DatiStampaInizioReport(ContDati)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = CoordSinistro
            .PosiY = CoordY
            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa

            .Font = FontStampaItal
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With
    ' Two 9 point line heights separate the explanation from the column labels.
    CoordY = CoordY + 2 * AltezzaFont
    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiCognomeNome"
      .Testo = "Cognome e Nome"
      .PosiX = CoordSinistro
      .PosiY = CoordY
      .DisegnaRettangolo = False
      .LarghezzaF = TrasformainCentPollici(85)
      .Larghezza = TrasformainCentPollici(85)
      .AllineamentoF = StringAlignment.Center

    End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiSesso"
      .Testo = "Sesso"
      .PosiX = CoordNome
      .PosiY = CoordY
      .DisegnaRettangolo = False
      .LarghezzaF = TrasformainCentPollici(11)
      .Larghezza = TrasformainCentPollici(11)
      .AllineamentoF = StringAlignment.Center
    End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiNatoil"
      .Testo = "Nato il"
            .PosiX = CoordRuolo
            .PosiY = CoordY
            .DisegnaRettangolo = False
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center

        End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiNatoA"
            .Testo = "Nato a"

            .PosiX = CoordDataRic
            .PosiY = CoordY
            .DisegnaRettangolo = False

            ' What remains of the printable width once TrasformainCentPollici(116) is taken away,
            ' since CoordXF minus CoordSinistro equals BaseAreaStampa.
            .LarghezzaF = CoordXF - (TrasformainCentPollici(116) + CoordSinistro)
            .Larghezza = CoordXF - (TrasformainCentPollici(116) + CoordSinistro)
            .AllineamentoF = StringAlignment.Center
        End With

    ' The values go 1.1 line heights below the labels, each under the label that has the same X.
    CoordY = CoordY + 1.1 * AltezzaFont



    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "CognomeNome"
      ' Surname and name joined by two spaces. This cell and the other value cells keep the
      ' outline from the defaults loop.
      .Testo = C_Anagrafe.Cognome & "  " & C_Anagrafe.Nome
            .PosiX = CoordSinistro
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(86)
            .Larghezza = TrasformainCentPollici(86)
        End With


    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "Sesso"
      .Testo = C_Anagrafe.Sesso

      .PosiX = CoordNome
      .PosiY = CoordY
      .LarghezzaF = TrasformainCentPollici(11)
      .Larghezza = TrasformainCentPollici(11)
      .AllineamentoF = StringAlignment.Center
    End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "NatoIl"
      .Testo = C_Anagrafe.DataNascita
            .PosiX = CoordRuolo
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With


    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
            .Nome = "NatoA"
            .Testo = C_Anagrafe.CodiceComuneNasc
            .PosiX = CoordDataRic
            .PosiY = CoordY

            .LarghezzaF = CoordXF - (TrasformainCentPollici(116) + CoordSinistro)
            .Larghezza = CoordXF - (TrasformainCentPollici(116) + CoordSinistro)
            .AllineamentoF = StringAlignment.Center

        End With
    CoordY = CoordY + 1.5 * AltezzaFont


    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = CoordSinistro
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
      .DisegnaRettangolo = False
        End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "Qualifica"
      ' The text is whatever TrovaNomeMansione returns for
      ' C_Anagrafe.Carriera.CodiceMansioneImmissione.
      .Testo = TrovaNomeMansione(C_Anagrafe.Carriera.CodiceMansioneImmissione, Nothing)
            .PosiX = CoordDestro
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(69)
            .Larghezza = TrasformainCentPollici(69)
        End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = CoordNome
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(31)
            .Larghezza = TrasformainCentPollici(31)
            .AllineamentoF = StringAlignment.Far
      .DisegnaRettangolo = False
        End With

    ' This cell, like ImmEconomica, TipoPensione and DataPensione below, sets no Testo, so it
    ' prints whatever text the element already holds.
    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "ImmGiuridica"

            .PosiX = CoordDataRic + TrasformainCentPollici(1)
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center
        End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiImmEconomica"
            .Testo = "Imm. Economica"

            .PosiX = CoordDataPens + TrasformainCentPollici(8)
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "ImmEconomica"

            .PosiX = CoordXF - TrasformainCentPollici(19)
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(20)
            .Larghezza = TrasformainCentPollici(20)
            .AllineamentoF = StringAlignment.Center

        End With

    CoordY = CoordY + 1.5 * AltezzaFont

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiTipoPensione"
            .Testo = "Pensione"
            .PosiX = CoordSinistro
            .PosiY = CoordY
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
      .DisegnaRettangolo = False
        End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "TipoPensione"
      .PosiX = CoordDestro
      .PosiY = CoordY
      .LarghezzaF = TrasformainCentPollici(69)
      .Larghezza = TrasformainCentPollici(69)

    End With
    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiDataPensione"
      .Testo = "Data Pensione"
      .PosiX = CoordNome
      .PosiY = CoordY
      .LarghezzaF = TrasformainCentPollici(31)
      .Larghezza = TrasformainCentPollici(31)
      .AllineamentoF = StringAlignment.Far
      .DisegnaRettangolo = False
    End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "DataPensione"
      ' No width is set here, so this cell keeps the TrasformainCentPollici(20) default.
      .PosiX = CoordDataRic + TrasformainCentPollici(1)
      .PosiY = CoordY
      .AllineamentoF = StringAlignment.Center
    End With
    ' Three line heights of space come before the closing rule.
    CoordY = CoordY + 3 * AltezzaFont

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "Linea"
      .Testo = ""
      .PosiX = CoordSinistro
      .PosiY = CoordY
      .LarghezzaF = FoglioStampa.BaseAreaStampa
      .Larghezza = FoglioStampa.BaseAreaStampa
      .DisegnaRettangolo = True
      ' The -1 ratio together with DisegnaRettangolo makes StampaTestoCor draw a single line
      ' BaseAreaStampa long instead of a box.
      .RapportoAltezzaRiga = -1
      .AllineamentoF = StringAlignment.Center

    End With

        Return True
    End Function

  ''' <summary>
  ''' Header variant that draws a frame on e.Graphics and fills slots 1 to 18 of
  ''' DatiStampaInizioReport. The elements are filled here but not drawn. The array needs at least
  ''' 19 elements. The title and explanation are placed from the printable top, while the
  ''' label-value rows take their Y from the CoordTab table. Labels aligned Far end just left of the
  ''' value they name.
  ''' </summary>
  Public Function StampaInizioReport(ByVal DatiStampaInizioReport() As TipoDatiStampa, ByVal Testo01 As String, ByVal Testo02 As String, ByRef e As Printing.PrintPageEventArgs) As Boolean


        Dim FontStampa As Font
        FontStampa = New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim FontStampaItal As Font
        FontStampaItal = New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim FontStampaBold As Font
        FontStampaBold = New System.Drawing.Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)


        Dim FontStampa12 As Font
        FontStampa12 = New System.Drawing.Font("Arial", 12, FontStyle.Regular)
        Dim FontStampa12Bold As Font
        FontStampa12Bold = New System.Drawing.Font("Arial", 12, FontStyle.Bold)
        Dim FontStampa12BoldIt As Font
        FontStampa12BoldIt = New System.Drawing.Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

        Dim FontStampa14 As Font
        FontStampa14 = New System.Drawing.Font("Arial", 14, FontStyle.Regular)

        Dim FontStampa14It As Font
        FontStampa14It = New System.Drawing.Font("Arial", 14, FontStyle.Italic)

        Dim FontStampa14BoldIt As Font
        FontStampa14BoldIt = New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)


        Dim ContDati As Integer
        Dim PenSottile As New Pen(Color.Black, 0.05)
        Dim AltezzaFont As Integer

        Dim FormatoTestoCor As StringAlignment
        Dim FormatoTestoF As StringAlignment

        AltezzaFont = FontStampa.Height

        FormatoTestoF = StringAlignment.Center

        FormatoTestoCor = StringAlignment.Near

        Dim CoordSinistro As Integer
        Dim CoordDestro As Integer
        Dim CoordX As Integer
        Dim CoordXF As Integer
        Dim CoordY As Integer
        Dim CoordDataRic As Integer
        Dim CoordNome As Integer
        Dim CoordRuolo As Integer
        Dim CoordImmGiur As Integer
        Dim CoordImmEco As Integer

        Dim CoordTPens As Integer
        Dim CoordDataPens As Integer

    Dim LimSuperioreF As Integer
    Dim LimInferioreF As Integer


    Dim LarghezzaTabulatori As Integer
    Dim AltezzaTabulatori As Integer
    Dim ContTab As Integer
    Dim MaxTabulatori As Integer
    Dim LarghezzaTab As Single
    Dim AltezzaRigaTab As Single
    Dim Tabulatori() As TipoTabulatore
    Dim Quoziente As Integer


    Dim ContaTabulatori As Integer
    Dim PrimaRiga As Integer
    Dim UltimaRiga As Integer


    Dim NumeroTabulatori As Integer
    Dim ContaRighe As Integer


    LarghezzaTabulatori = FoglioStampa.BaseAreaStampa

    AltezzaTabulatori = FoglioStampa.AltezzaAreaStampa


    CoordX = FoglioStampa.PosiXIn

    CoordXF = FoglioStampa.PosiXFIn
    LimSuperioreF = FoglioStampa.MargineSuperiore
    LimInferioreF = FoglioStampa.LimiteStampaInferiore

    Dim PuntoIniziale As New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

    ' CoordTab holds the Y of rows 6 to 17 in 9 point line heights, each shifted by half a line.
    ' With AltezzaFont 14, CoordTab(1) = 6 * 14 + 7 = 91 and CoordTab(3) = 8 * 14 + 7 = 119. Index
    ' 0 is never filled, and the rows used are 1, 3, 5 and 7. These values carry no top-margin
    ' offset.
    PrimaRiga = 6
    UltimaRiga = 18
    NumeroTabulatori = UltimaRiga - PrimaRiga
    Dim CoordTab(NumeroTabulatori) As Integer

    For ContaTabulatori = 1 To NumeroTabulatori
      CoordTab(ContaTabulatori) = CInt((PrimaRiga + ContaTabulatori - 1) * AltezzaFont + AltezzaFont * 0.5)
    Next

    MaxTabulatori = LarghezzaTabulatori \ 10
    LarghezzaTab = LarghezzaTabulatori / MaxTabulatori
    AltezzaRigaTab = AltezzaTabulatori / MaxTabulatori
    ReDim Tabulatori(MaxTabulatori)
    Quoziente = 10

    For ContTab = 0 To MaxTabulatori - 1
      Tabulatori(ContTab).mill = (ContTab * Quoziente)
    Next

    ContaRighe = 1

    ' Each column X is CoordX plus a TrasformainCentPollici offset, so all columns shift together
    ' with the left margin.
    CoordSinistro = CoordX
    CoordDataRic = CoordX + TrasformainCentPollici(2)
    CoordImmGiur = CoordX + TrasformainCentPollici(20)
    CoordNome = CoordX + TrasformainCentPollici(70)
    CoordRuolo = CoordX + TrasformainCentPollici(100)
    CoordDestro = CoordX + TrasformainCentPollici(110)
    CoordImmEco = CoordX + TrasformainCentPollici(120)
    CoordDataPens = CoordX + TrasformainCentPollici(150)
    CoordTPens = CoordX + TrasformainCentPollici(170)

    Dim TestoPun As Point
    Dim AreaRettTes As Rectangle
    Dim Testodim As Size

    Dim AltezzaNoOptTes As Integer


    ' The frame starts four line heights below the printable top and is eight line heights tall
    ' (56 and 112 with AltezzaFont 14), spanning the full printable width.
    AltezzaNoOptTes = CInt(AltezzaFont * 8)
    Testodim = New Size(LarghezzaTabulatori, AltezzaNoOptTes)

    TestoPun = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn + (AltezzaFont * 4))

    AreaRettTes = New Rectangle(TestoPun, Testodim)

    ' This frame is the only drawing this function does.
    e.Graphics.DrawRectangle(PenSottile, AreaRettTes)


    ' Same defaults as in RptInizioReport; each later block overrides only its own differences.
    For ContDati = 1 To DatiStampaInizioReport.Count - 1
            With DatiStampaInizioReport(ContDati)
                .Font = FontStampa
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PenSottile
                .PennaTesto = PenSottile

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

    ' The title starts two line heights below the printable top.
    CoordY = PuntoIniziale.Y + (AltezzaFont * 2)

    ContDati = 1
        With DatiStampaInizioReport(ContDati)
            .Nome = "Comunicazione"
            .Testo = Testo01
            .Font = FontStampa14BoldIt
            .PosiX = CoordSinistro
            .PosiY = CoordY

            .Altezza = FontStampa14BoldIt.Height * 1.1
            .AltezzaF = FontStampa14BoldIt.Height * 1.1

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa
            .DisegnaRettangolo = True
            .ColoraRettangolo = True
            .ColoreRettangolo = Brushes.Bisque
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Far
            .RapportoAltezzaRiga = 2
        End With

    CoordY = CoordY + DatiStampaInizioReport(ContDati).Altezza

    ContDati = ContDati + 1
        With DatiStampaInizioReport(ContDati)
            .Nome = "EtiSpiegazione"
            .Testo = Testo02
            .PosiX = CoordSinistro
            ' CoordY is advanced by the title box height above, so this text starts just under
            ' the title.
            .PosiY = CoordY

            .LarghezzaF = FoglioStampa.BaseAreaStampa
            .Larghezza = FoglioStampa.BaseAreaStampa

            .Font = FontStampaItal
            .AllineamentoF = StringAlignment.Center
            .DisegnaRettangolo = False
        End With

    ContDati = ContDati + 1
    ' ContaRighe selects the CoordTab row and advances by 2, leaving one empty row between label
    ' rows.
    ContaRighe = 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiDataRichiesta"
      .Testo = "Data Stampa"
      .PosiX = CoordDataRic
      .PosiY = CoordTab(ContaRighe)
      .DisegnaRettangolo = False

            .LarghezzaF = TrasformainCentPollici(25)
            .Larghezza = TrasformainCentPollici(25)
        End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "DataStampa"
      .Testo = Date.Now.ToShortDateString()
      .PosiX = CoordImmGiur + TrasformainCentPollici(5)
      .PosiY = CoordTab(ContaRighe)
      .DisegnaRettangolo = True
      .AllineamentoF = StringAlignment.Center

    End With

    ContDati = ContDati + 1
    ContaRighe = ContaRighe + 2

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiCognomeNome"
      .Testo = "Nome"
      .PosiX = CoordDataRic
      .PosiY = CoordTab(ContaRighe)
      .DisegnaRettangolo = False
      .AllineamentoF = StringAlignment.Near

    End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiSesso"
      .Testo = "Sesso"
      ' Right-aligned in a width of 11 that starts 12 before CoordImmEco, so the label ends just
      ' left of the Sesso value at CoordImmEco.
      .PosiX = CoordImmEco - TrasformainCentPollici(12)
      .PosiY = CoordTab(ContaRighe)
      .DisegnaRettangolo = False
      .LarghezzaF = TrasformainCentPollici(11)
      .Larghezza = TrasformainCentPollici(11)
      .AllineamentoF = StringAlignment.Far
    End With

    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiNatoil"

      .Testo = "Nato il"

      ' Starts TrasformainCentPollici(21) before CoordTPens with the default width of 20 and is
      ' right-aligned, so it ends just before the NatoIl value at CoordTPens.
      .PosiX = CoordTPens - TrasformainCentPollici(21)
      .PosiY = CoordTab(ContaRighe)

      .DisegnaRettangolo = False

      .AllineamentoF = StringAlignment.Far
    End With

    ContDati = ContDati + 1


    With DatiStampaInizioReport(ContDati)
      .Nome = "CognomeNome"
      .Testo = C_Anagrafe.Cognome & "  " & C_Anagrafe.Nome
      .PosiX = CoordImmGiur
      .PosiY = CoordTab(ContaRighe)

      .DisegnaRettangolo = True

      .LarghezzaF = TrasformainCentPollici(86)
      .Larghezza = TrasformainCentPollici(86)
        End With
    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "Sesso"

      .Testo = C_Anagrafe.Sesso
      .PosiX = CoordImmEco
      .PosiY = CoordTab(ContaRighe)
      .LarghezzaF = TrasformainCentPollici(11)
      .Larghezza = TrasformainCentPollici(11)
      .AllineamentoF = StringAlignment.Center
    End With


    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "NatoIl"

      .Testo = C_Anagrafe.DataNascita
      .PosiX = CoordTPens

      .PosiY = CoordTab(ContaRighe)
      .AllineamentoF = StringAlignment.Center
        End With
    ContDati = ContDati + 1
    ContaRighe = ContaRighe + 2

    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiQualifica"
            .Testo = "Qualifica"
            .PosiX = CoordDataRic
            .PosiY = CoordTab(ContaRighe)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With


    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "Qualifica"
      .Testo = TrovaNomeMansione(C_Anagrafe.Carriera.CodiceMansioneImmissione, Nothing)
      .PosiX = CoordImmGiur
      .PosiY = CoordTab(ContaRighe)
      .LarghezzaF = TrasformainCentPollici(73)
      .Larghezza = TrasformainCentPollici(73)
      .DisegnaRettangolo = True
    End With

    ContDati = ContDati + 1
    ContaRighe = ContaRighe + 2

    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiRuolo"
            .Testo = "Ruolo "
            .PosiX = CoordDataRic
            .PosiY = CoordTab(ContaRighe)
            .LarghezzaF = TrasformainCentPollici(15)
            .Larghezza = TrasformainCentPollici(15)
            .DisegnaRettangolo = False
        End With


    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "Ruolo"
      .Testo = C_Anagrafe.Carriera.TipoRuolo
      .PosiX = CoordImmGiur
      .PosiY = CoordTab(ContaRighe)
      .LarghezzaF = TrasformainCentPollici(73)
      .Larghezza = TrasformainCentPollici(73)
      .DisegnaRettangolo = True
    End With


    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
            .Nome = "EtiImmGiuridica"
            .Testo = "Imm Giuridica"
            .PosiX = CoordImmEco - TrasformainCentPollici(28)
            .PosiY = CoordTab(ContaRighe)
            .LarghezzaF = TrasformainCentPollici(27)
            .Larghezza = TrasformainCentPollici(27)
            .AllineamentoF = StringAlignment.Far
            .DisegnaRettangolo = False
        End With

    ' ImmGiuridica and ImmEconomica set no Testo here, so they print the text the element already
    ' holds.
    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "ImmGiuridica"
      .PosiX = CoordImmEco

      .PosiY = CoordTab(ContaRighe)
      .AllineamentoF = StringAlignment.Center
    End With
    ContDati = ContDati + 1

    With DatiStampaInizioReport(ContDati)
      .Nome = "EtiImmEconomica"
      .Testo = "Imm. Economica"
      .PosiX = CoordTPens - TrasformainCentPollici(28)
      .PosiY = CoordTab(ContaRighe)
      .LarghezzaF = TrasformainCentPollici(27)
      .Larghezza = TrasformainCentPollici(27)
      .AllineamentoF = StringAlignment.Far
      .DisegnaRettangolo = False
        End With

    ContDati = ContDati + 1
    With DatiStampaInizioReport(ContDati)
      .Nome = "ImmEconomica"
      .PosiX = CoordTPens
      .PosiY = CoordTab(ContaRighe)
      .AllineamentoF = StringAlignment.Center
    End With




        Return True
    End Function


  Public Function StampaFineReport() As Boolean


    Return False

  End Function


  ''' <summary>
  ''' Fills slots 1 to 6 of DatiStampaNotaBene with a closing note block that starts four 9 point
  ''' line heights above PosiYFin. The slots hold a rule, three italic notice lines, and a "Data"
  ''' label with today's short date on the first notice row. Each element sets its own styling,
  ''' since there is no defaults loop here. Nothing is drawn, and the array needs at least 7
  ''' elements.
  ''' </summary>
  Public Function StampaNotaBene(ByVal DatiStampaNotaBene() As TipoDatiStampa) As Boolean

    Dim FontStampa As Font
    FontStampa = New System.Drawing.Font("Arial", 9, FontStyle.Regular)

    Dim FontStampaItal As Font
    FontStampaItal = New System.Drawing.Font("Arial", 9, FontStyle.Italic)
    Dim ContDati As Integer
    Dim PenSottile As Pen
    PenSottile = New Pen(Color.Black, 0.02)
    Dim CoordSinistro As Integer
    Dim CoordInferiore As Integer
    Dim AltezzaFont As Integer

    CoordSinistro = FoglioStampa.MargineSinistro
    CoordInferiore = FoglioStampa.PosiYFin

    AltezzaFont = FontStampa.Height
    ' With PosiYFin 1130 and AltezzaFont 14, the rule sits at 1074. The text rows then start at
    ' 1081, 1095 and 1109, so the last one ends at 1123, inside the printable area.
    CoordInferiore = CoordInferiore - (4 * AltezzaFont)

    ContDati = 1
    ' The rule entry sets no Font, which is fine because StampaTestoCor returns right after
    ' drawing the line.
    With DatiStampaNotaBene(ContDati)
      .Nome = "Linea"
      .Testo = ""
      .PosiX = CoordSinistro
      .PosiY = CoordInferiore
      .PennaRettangolo = PenSottile
      .ColoreRettangolo = Brushes.Black
      .LarghezzaF = FoglioStampa.BaseAreaStampa
      .Larghezza = FoglioStampa.BaseAreaStampa
      .DisegnaRettangolo = True
      .RapportoAltezzaRiga = -1
      .AllineamentoF = StringAlignment.Center

    End With

    CoordInferiore = CoordInferiore + 0.5 * AltezzaFont

    ContDati = ContDati + 1

    With DatiStampaNotaBene(ContDati)
      .Nome = "Testo01"
      .Testo = "Gli importi sono solo indicativi"
      .Font = FontStampaItal
      .PennaRettangolo = PenSottile
      .PosiX = CoordSinistro
      .PosiY = CoordInferiore
      .LarghezzaF = TrasformainCentPollici(130)
      .Larghezza = TrasformainCentPollici(130)
      .DisegnaRettangolo = False
      .ColoraRettangolo = False
      .ColoreRettangolo = Brushes.Black
      .Coloretesto = Brushes.Black
      .AllineamentoF = StringAlignment.Near
      .RapportoAltezzaRiga = 1
    End With

    ContDati = ContDati + 1

    With DatiStampaNotaBene(ContDati)
      .Nome = "Data"
      .Testo = "Data"
      .Font = FontStampa
      .PosiX = CoordSinistro + TrasformainCentPollici(150)
      .PosiY = CoordInferiore
      .LarghezzaF = TrasformainCentPollici(15)
      .Larghezza = TrasformainCentPollici(15)
      .DisegnaRettangolo = False
      .ColoraRettangolo = False
      .ColoreRettangolo = Brushes.Black
      .Coloretesto = Brushes.Black
      .AllineamentoF = StringAlignment.Center
      .RapportoAltezzaRiga = 1
      .PennaRettangolo = PenSottile
    End With

    ContDati = ContDati + 1

    With DatiStampaNotaBene(ContDati)
      .Nome = "Data"
      .Testo = Date.Now.ToShortDateString()
      .Font = FontStampaItal
      .PosiX = CoordSinistro + TrasformainCentPollici(165)
      .PosiY = CoordInferiore
      .LarghezzaF = TrasformainCentPollici(20)
      .Larghezza = TrasformainCentPollici(20)
      .DisegnaRettangolo = False
      .ColoraRettangolo = False
      .ColoreRettangolo = Brushes.Black
      .Coloretesto = Brushes.Black
      .AllineamentoF = StringAlignment.Near
      .RapportoAltezzaRiga = 1

    End With

    CoordInferiore = CoordInferiore + AltezzaFont

    ContDati = ContDati + 1
    With DatiStampaNotaBene(ContDati)
            .Nome = "Testo02"
            .Testo = "I calcoli sono stati effettuati con la normativa in vigore a fine 2012"
            .Font = FontStampaItal
            .PosiX = CoordSinistro
            .PosiY = CoordInferiore
            .LarghezzaF = TrasformainCentPollici(130)
            .Larghezza = TrasformainCentPollici(130)
            .DisegnaRettangolo = False
            .ColoraRettangolo = False
            .ColoreRettangolo = Brushes.Black
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Near
            .RapportoAltezzaRiga = 1
        End With

    CoordInferiore = CoordInferiore + AltezzaFont
    ContDati = ContDati + 1

    With DatiStampaNotaBene(ContDati)
            .Nome = "Testo03"
            .Testo = "Eventuali variazioni della stessa possono rendere i dati del tutto errati"
            .Font = FontStampaItal
            .PosiX = CoordSinistro
            .PosiY = CoordInferiore
            .LarghezzaF = TrasformainCentPollici(130)
            .Larghezza = TrasformainCentPollici(130)
            .DisegnaRettangolo = False
            .ColoraRettangolo = False
            .ColoreRettangolo = Brushes.Black
            .Coloretesto = Brushes.Black
            .AllineamentoF = StringAlignment.Near
            .RapportoAltezzaRiga = 1
        End With

        Return True
    End Function

  ''' <summary>
  ''' Turns DatiStampa, passed by reference, into a rule entry at PosiYCor that spans the printable
  ''' width from the left margin, for StampaTestoCor to draw. The function result is never assigned,
  ''' so it returns False.
  ''' </summary>
  Public Function StampaLinea(ByRef DatiStampa As TipoDatiStampa, ByVal PosiYCor As Integer) As Boolean

    Dim FontStampa As Font
    FontStampa = New System.Drawing.Font("Arial", 9, FontStyle.Regular)

    Dim FontStampaItal As Font
    FontStampaItal = New System.Drawing.Font("Arial", 9, FontStyle.Italic)
    Dim PenSottile As Pen
    PenSottile = New Pen(Color.Black, 0.02)
    Dim CoordSinistro As Integer
    Dim CoordInferiore As Integer
    Dim AltezzaFont As Integer

    CoordSinistro = FoglioStampa.MargineSinistro
    CoordInferiore = FoglioStampa.PosiYFin

    AltezzaFont = FontStampa.Height

    With DatiStampa
      .Nome = "Linea"
      .Testo = ""
      .PosiX = CoordSinistro
      .PosiY = PosiYCor
      .PennaRettangolo = PenSottile
      .ColoreRettangolo = Brushes.Black
      .LarghezzaF = FoglioStampa.BaseAreaStampa
      .Larghezza = FoglioStampa.BaseAreaStampa
      .DisegnaRettangolo = True
      .RapportoAltezzaRiga = -1
      .AllineamentoF = StringAlignment.Center

    End With
  End Function

  ''' <summary>
  ''' Draws a calibration sheet: the printable area outlined in black, a blue grid over it, and two
  ''' columns of 100 outlined boxes. Each box's text is its row number and its Y coordinate, stepped
  ''' by the 9 point and 12 point font heights, so a printout shows where given coordinates land on
  ''' paper. The fonts and the pen are created on each call and disposed at the end.
  ''' </summary>
  Friend Sub StampaGriglia(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    Dim FontStampa As Font
    FontStampa = New System.Drawing.Font("Arial", 9, FontStyle.Regular)

    Dim FontStampaItal As Font
    FontStampaItal = New System.Drawing.Font("Arial", 9, FontStyle.Italic)
    Dim FontStampaBold As Font = New System.Drawing.Font("Arial", 9, FontStyle.Bold Or FontStyle.Italic)

    Dim FontStampa12 As Font
    FontStampa12 = New System.Drawing.Font("Arial", 12, FontStyle.Regular)
    Dim FontStampa12Bold As Font = New System.Drawing.Font("Arial", 12, FontStyle.Bold)
    Dim FontStampa12BoldIt As Font = New System.Drawing.Font("Arial", 12, FontStyle.Bold Or FontStyle.Italic)

    Dim FontStampa14 As Font
    FontStampa14 = New System.Drawing.Font("Arial", 14, FontStyle.Regular)
    Dim FontStampa14It As Font = New System.Drawing.Font("Arial", 14, FontStyle.Italic)
    Dim FontStampa14BoldIt As Font = New System.Drawing.Font("Arial", 14, FontStyle.Bold Or FontStyle.Italic)

    Dim PenSottile As Pen
    Dim Coord02 As Integer
    Dim Altezza01 As Integer

    Dim ContTab As Integer
    Dim AreaG As Rectangle
    Dim CoordSinistro As Integer
    Dim CoordDestro As Integer
    Dim CoordInferiore As Integer
    Dim Dim1 As Size

    Dim PosiY02 As Point
    Dim PosiY03 As Point
    Dim Larghezza As Integer
    Dim Altezza As Integer
    Dim AltezzaRiga01 As Single

    Dim Lar03 As Single

    Dim Quoziente As Integer

    Dim PuntoOrig As Point

    Dim TiPo As TipoDatiStampa

    Dim PosiX01 As Integer
    Dim PosiX02 As Integer
    Dim PosiY004 As Integer
    Dim MargineSuperiore As Integer

    Dim Tabulatori() As TipoTabulatore
    Dim MaxTabulatori As Integer
    Dim RigaTab As Integer

    PenSottile = New Pen(Color.Black, 0.05)

    Coord02 = FontStampa.Height

    Altezza01 = FontStampa12.Height

    Larghezza = FoglioStampa.BaseAreaStampa
    Altezza = FoglioStampa.AltezzaAreaStampa

    CoordSinistro = FoglioStampa.MargineSinistro
    CoordDestro = CoordSinistro + Larghezza
    MargineSuperiore = FoglioStampa.MargineSuperiore
    CoordInferiore = FoglioStampa.LimiteStampaInferiore

    PuntoOrig = New Point(CoordSinistro, MargineSuperiore)
    Dim1 = New Size(Larghezza, Altezza)

    ' MaxTabulatori is the number of grid steps; a printable width of 749 gives 74. Horizontal
    ' lines are spaced by Altezza / MaxTabulatori, so 1091 / 74 is about 14.74.
    MaxTabulatori = Larghezza \ 10
    Lar03 = Larghezza / MaxTabulatori
    AltezzaRiga01 = Altezza / MaxTabulatori
    ReDim Tabulatori(0 To MaxTabulatori)

    Quoziente = 10

    For ContTab = 0 To MaxTabulatori - 1 Step 1
      Tabulatori(ContTab).mill = (ContTab * Quoziente)
    Next

    AreaG = New Rectangle(PuntoOrig, Dim1)

    e.Graphics.DrawRectangle(Pens.Black, AreaG)

    For ContTab = 0 To MaxTabulatori - 1 Step 1

      ' A vertical line's X is the step's pp value plus the left margin. Step 3 has mill 30 and pp
      ' 76, so its line falls at 39 + 76 = 115 with no hard margin.
      PosiX01 = Tabulatori(ContTab).pp + CoordSinistro
      PosiY004 = MargineSuperiore
      PosiY02 = New Point(PosiX01, PosiY004)
      PosiY03 = New Point(PosiX01, (PosiY004 + Altezza))
      e.Graphics.DrawLine(Pens.Blue, PosiY02, PosiY03)

    Next
    For ContTab = 0 To MaxTabulatori - 1 Step 1
      PosiX01 = CoordSinistro
      ' The Single product is rounded into the Integer: step 2 gives 39 + 29.49, stored as 68.
      PosiX02 = MargineSuperiore + ContTab * AltezzaRiga01
      PosiY02 = New Point(PosiX01, PosiX02)
      PosiY03 = New Point(PosiX01 + Larghezza, PosiX02)
      e.Graphics.DrawLine(Pens.Blue, PosiY02, PosiY03)


    Next

    PosiY004 = MargineSuperiore
    ' TiPo is reused across iterations. RapportoAltezzaRiga and AltezzaF stay 0, so AltezzaRiga is
    ' 0 and both rectangles StampaTestoCor builds have zero height.
    For RigaTab = 1 To 100
      TiPo.Font = FontStampa
      TiPo.Coloretesto = Brushes.Black
      TiPo.Nome = "TipoServizi"

      TiPo.Testo = (RigaTab).ToString & "  " & (PosiY004).ToString()
      TiPo.PosiX = CoordSinistro
      TiPo.PosiY = PosiY004

      TiPo.Coloretesto = Brushes.Black
      TiPo.PennaRettangolo = PenSottile
      TiPo.PennaTesto = PenSottile

      TiPo.ColoreRettangolo = Brushes.Black
      TiPo.LarghezzaF = TrasformainCentPollici(20)
      TiPo.Larghezza = TrasformainCentPollici(20)
      TiPo.DisegnaRettangolo = True
      TiPo.ColoraRettangolo = False
      TiPo.AllineamentoF = StringAlignment.Near
      StampaTestoCor(TiPo, e)
      PosiY004 = PosiY004 + Coord02

    Next

    PosiY004 = MargineSuperiore
    ' The second column sits TrasformainCentPollici(30) to the right and steps by the 12 point
    ' font height, so the sheet shows both line heights side by side.
    For RigaTab = 1 To 100
      TiPo.Font = FontStampa12
      TiPo.Coloretesto = Brushes.Black
      TiPo.Nome = "TipoServizi"
      TiPo.Testo = (RigaTab).ToString & "  " & (PosiY004).ToString()

      TiPo.PosiX = CoordSinistro + TrasformainCentPollici(30)

      TiPo.PosiY = PosiY004
      TiPo.Coloretesto = Brushes.Black
      TiPo.PennaRettangolo = PenSottile
      TiPo.PennaTesto = PenSottile
      TiPo.ColoreRettangolo = Brushes.Black
      TiPo.ColoraRettangolo = False
      TiPo.LarghezzaF = TrasformainCentPollici(30)
      TiPo.Larghezza = TrasformainCentPollici(30)
      TiPo.DisegnaRettangolo = True
      TiPo.AllineamentoF = StringAlignment.Near
      StampaTestoCor(TiPo, e)
      PosiY004 = PosiY004 + Altezza01
    Next

    FontStampa.Dispose()
    FontStampaItal.Dispose()
    FontStampaBold.Dispose()
    FontStampa12.Dispose()
    FontStampa12Bold.Dispose()
    FontStampa12BoldIt.Dispose()
    FontStampa14.Dispose()
    FontStampa14It.Dispose()
    FontStampa14BoldIt.Dispose()
    PenSottile.Dispose()

  End Sub

  ''' <summary>
  ''' Page handler: each page draws the calibration grid. HasMorePages is never set, so it stays
  ''' False and printing ends after this page.
  ''' </summary>
  Friend Sub DocumentoStampa_StampaPagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

    StampaGriglia(e)
  End Sub


  Friend Sub DocumentoStampa_IniziaStampa()

  End Sub
  ''' <summary>
  ''' Must run before printing or previewing, so that DocumentoStampa uses the same printer and page
  ''' settings whose geometry FoglioStampa reports.
  ''' </summary>
  Friend Sub DocumentoStampa_SettaPaginaStampa()

    DocumentoStampa.PrinterSettings = DocumentoCampione.PrinterSettings
    DocumentoStampa.DefaultPageSettings = DocumentoCampione.DefaultPageSettings

  End Sub

  ''' <summary>
  ''' Releases the shared DocumentoStampa at the end of a print run.
  ''' </summary>
  Friend Sub DocumentoStampa_FineStampa()
    DocumentoStampa.Dispose()

  End Sub

  ''' <summary>
  ''' Returns the name of the system default printer, read from a new PrinterSettings, or an empty
  ''' string if reading the name throws.
  ''' </summary>
  Public Function StampantePredefinita() As String

        Dim DatiStamp As New PrinterSettings()

        Dim Stam As String
        Try
            Stam = DatiStamp.PrinterName
            Return Stam
        Catch ex As Exception
            Return ""
        Finally
            DatiStamp = Nothing
        End Try
    End Function

  ''' <summary>
  ''' Copies each DataGridView column's data property name, header text, width and visibility into
  ''' the element whose index equals the column's Index, with centered text. The array must have at
  ''' least as many elements as the grid has columns; a missing slot throws. It returns True when
  ''' the loop completes.
  ''' </summary>
  Friend Function DatiColonneGriglia(ByRef DatiColonne() As TipoDatiStampa, ByVal DatiGriglia As DataGridView) As Boolean

    Dim ColonnaCorrente As DataGridViewColumn
    Dim ContaColonne As Integer

    For Each ColonnaCorrente In DatiGriglia.Columns

      ContaColonne = ColonnaCorrente.Index

      With DatiColonne(ContaColonne)
        .Nome = ColonnaCorrente.DataPropertyName
        .Testo = ColonnaCorrente.HeaderText()
        ' The grid column width in screen pixels is stored unchanged as both the box width and the
        ' text width.
        .Larghezza = ColonnaCorrente.Width()
        .LarghezzaF = ColonnaCorrente.Width()
        .AllineamentoF = StringAlignment.Center
        .Visibile = ColonnaCorrente.Visible
      End With
    Next

    Return True

  End Function



End Module
