' Extends the page layout of ClsPaginaStampa with routines that draw report rows.
' StampaCorpoReport and StampaTabellaCorpo repeatedly pass the shared DatiStampa value to
' StampaTestoCor and move its PosiY down one row height each time, so the position carries over
' between calls. StampaTabellaCorpo takes cells from a DataTable, using the column names listed in
' NomiColonne and the rows from RigaIniziale to RigaFinale.
' StampaDatiPreRuoloReligione_StampaPagina lays out one page from filtered rows of the
' ServiziPreRuoloReligione table, placed between fixed vertical offsets. cmdPrint_Click prints a
' single page through a PrintDialog.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Public Class ClsStampa
    Inherits ClsPaginaStampa

    'Struct esistente solo in Definizione
    Friend Structure ClsTipoDatiStampa
        Dim Testo As String
        Dim Font As System.Drawing.Font
        Dim PennaTesto As System.Drawing.Pen
        Dim PennaRettangolo As System.Drawing.Pen
        Dim ColoreRettangolo As System.Drawing.Brush
        Dim Coloretesto As System.Drawing.Brush
        Dim PosiX As Integer
        Dim PosiY As Integer
        Dim DimensioniF As System.Drawing.SizeF
        Dim Dimensioni As System.Drawing.Size
        Dim AllineamentoF As StringFormat
        Dim ColoraRettangolo As Boolean
        Dim DisegnaRettangolo As Boolean

        Friend Function AltezzaRiga() As Integer
            Dim RetVal As Integer
            ' Unlike TipoDatiStampa, this structure uses a fixed ratio of 1.2; for example,
            ' Font.Height 15 gives 18.
            RetVal = CInt(Font.Height *1.2)
            Return RetVal
        End Function

        Friend Function PuntoIN() As System.Drawing.Point
            Dim Primon As System.Drawing.Point
            Primon.X = PosiX
            Primon.Y = PosiY
            Return Primon
        End Function
    End Structure


    Dim StampaDatiPreRuoloReligione As New PrintDocument

    ''' <summary>
    ''' StampaDatiPreRuoloReligione_StampaPagina has no parameter named e, so it uses this field as
    ''' the page's PrintPageEventArgs. The field must hold the current page's arguments before that
    ''' routine runs.
    ''' </summary>
    Private e As PrintPageEventArgs 'Utile come parametro nella routine di stampa ?
    Private sender As Object 'utile per l'ultimo click

    'Gestione delle variabili per le righe 
    Private _RigaIniziale As Integer
    Private _RigaFinale As Integer
    Private _RighePerPagina As Integer

    Friend NomiColonne As DataTable
    ''' <summary>
    ''' Because this is a structure field, changes to PosiY made by the row loops persist, and each
    ''' call continues below where the previous one stopped unless PosiY is reset.
    ''' </summary>
    Friend DatiStampa As TipoDatiStampa  'Contiene i dati altrimenti gestiti nella struct


    Public Property RigaIniziale() As Integer
        Get
            Return _RigaIniziale
        End Get
        Set(ByVal value As Integer)
            _RigaIniziale = value
        End Set
    End Property

    Public Property RigaFinale() As Integer
        Get
            Return _RigaFinale
        End Get
        Set(ByVal value As Integer)
            _RigaFinale = value
        End Set
    End Property

    Public Property RighePerPagina() As Integer
        Get
            Return _RighePerPagina
        End Get
        Set(ByVal value As Integer)
            _RighePerPagina = value
        End Set
    End Property

    Friend Function StampaInizioPagina(ByVal Testo As String, ByRef e As PrintPageEventArgs) As Boolean
        'Routine che deve stampare  
        Dim StringAllineamento As StringFormat
        Dim StringAllineamentoR As StringFormat
        Dim DimensioniS As Size
        Dim DimensioniSF As Size
        Dim NuovoTestoF As Font
        Dim NuovaPennaF As Pen
        Dim NuovoPuntoIn As Point
        Dim NuovoRettangolo As Rectangle
        Dim NuovoStringaF As RectangleF

        Exit Function

    End Function


    Public Function StampaInizioReport(ByVal Testo As String, ByRef e As PrintPageEventArgs) _
    As Boolean
        'Routine che scrive l'inizio di una pagina.
        Exit Function
    End Function


    Public Function StampaFineReport(
            ) As Boolean
    End Function

    Public Function StampaCorpoReport( _
            ByRef e As PrintPageEventArgs _
             ) As Boolean
        ' Draws the same cell 40 times, one row apart. If RapportoAltezzaRiga is 0 or below, the
        ' step is 0 and all copies land on the same spot. For example, Font.Height 14 with ratio
        ' 1.5 gives a step of 21, so PosiY moves down 840.
        For J As Integer = 1 To 40
            StampaTestoCor(DatiStampa, e)
            DatiStampa.PosiY = DatiStampa.PosiY + DatiStampa.AltezzaRiga()
        Next
    End Function
    ''' <summary>
    ''' e must actually be a PrintPageEventArgs, because it is passed on to StampaTestoCor, which
    ''' draws on its Graphics.
    ''' </summary>
    Friend Function StampaTabellaCorpo( _
            ByVal TabellaStampa As DataTable,
            ByVal e As System.EventArgs _
            ) As Boolean

        Dim R As DataRow
        Dim riga As Integer
        Dim NomeColonna As String

        Dim NC As DataRow
        Dim PosColonna As Integer
        ' Row indexes are 0-based and the range is inclusive; RigaFinale must be below
        ' TabellaStampa.Rows.Count, or Rows.Item throws.
        For riga = _RigaIniziale To _RigaFinale
            R = TabellaStampa.Rows.Item(riga)
            PosColonna = 0
            For Each NC In NomiColonne.Rows
                ' Each NomiColonne row names a column of TabellaStampa in its Nome field, and the
                ' order of those rows sets the left-to-right order on the page.
                NomeColonna = NC.Item("Nome")
                ' A DBNull value becomes an empty string, so that cell still gets its border and
                ' fill but no text.
                DatiStampa.Testo = R.Item(NomeColonna).ToString
                ' Columns sit a fixed 300 units apart, starting at the body origin; for example,
                ' PosColonna 3 starts at OrigineCorpo.X + 900.
                DatiStampa.PosiX = OrigineCorpo.X + PosColonna * 300
                StampaTestoCor(DatiStampa, e)
                PosColonna += 1
            Next
            DatiStampa.PosiY = DatiStampa.PosiY + DatiStampa.AltezzaRiga()
            ' The test runs after a row is drawn, so a row can start anywhere up to
            ' OrigineFondopagina.Y and extend into the footer by up to one row height. The first
            ' row is drawn wherever PosiY starts. True is returned whether or not every row
            ' fitted.
            If DatiStampa.PosiY > OrigineFondopagina.Y Then Exit For
        Next
        Return True
    End Function

    Friend Function StampaDatiPreRuoloReligione_StampaPagina(ByVal StampaDatiPreRuoloReligione As Object) As Boolean

        Dim i As Integer
        Dim C1Dati(,) As TipoDatiStampa
        Dim Dati() As TipoDatiStampa
        Dim Dint() As TipoDatiStampa
        Dim Dfin() As TipoDatiStampa

        'Dichiarazioni delle variabili usate nella routine
        Dim TestoF As Font
        Dim Nrighe As Integer
        Dim Ncolonne As Integer
        Dim RigheMax As Integer
        Dim MargineSX1 As Integer
        Dim MargineDX1 As Integer
        Dim Margine_sup1 As Integer
        Dim Margine_inf1 As Integer
        Dim W1 As DataTable
        Dim PaginaDatiCor1 As Integer
        Dim RigaDatiCor1 As Integer
        Dim ColonnaDatiCor1 As Integer
        Dim DatiCor1 As TipoDatiStampa

        Dim cIn As Integer
        Dim Cfin As Integer
        Dim indice As Integer
        Dim indice2 As Integer
        Dim Datint1 As TipoDatiStampa

        Dim PaginaDatiFin1 As Integer
        Dim RigaDatiFin1 As Integer
        Dim ColonnaDatiFin1 As Integer
        Dim DatiFin1 As TipoDatiStampa

        Try
            MargineSX1 = FoglioStampa.MargineSinistro
            MargineDX1 = FoglioStampa.MargineSinistro + FoglioStampa.BaseAreaStampa
            Margine_sup1 = FoglioStampa.MargineSuperiore
            Margine_inf1 = FoglioStampa.MargineInferiore

            ' Inside this routine the name refers to the Object parameter, which hides the class
            ' field, so the settings are copied onto the passed object through late binding.
            StampaDatiPreRuoloReligione.DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            ' Arrays are 0-based with the given upper bound. The loops below start at 1, so
            ' element 0 of Dati and Dint, and row or column 0 of C1Dati, are never printed.
            ReDim Dati(35)

            Nrighe = 10
            Ncolonne = 10
            ReDim C1Dati(Nrighe, Ncolonne)
            ReDim Dint(6)
            ReDim Dfin(2)
            PaginaDatiCor1 = 0

            ' Dfin entries are prepared at fixed offsets: 55 and 180 below the top of the
            ' printable area, and 10 above its bottom. The band between the second and third
            ' offsets holds the data rows.
            StampaLinea(Dfin(0), FoglioStampa.PosiYIn + 55)
            StampaLinea(Dfin(1), FoglioStampa.PosiYIn + 180)
            StampaLinea(Dfin(2), FoglioStampa.PosiYFin - 10)


            'Verificato dal confronto

            'Determinazione dimensioni dell'area dati.
            'La basa dell'area è determinata dalle linee orizzontali di intestazione
            TestoF = New Font("Arial", 9, FontStyle.Regular)
            ' Only the height of a 9-point Arial font is needed, so the font is disposed
            ' immediately.
            Dim passo As Integer = TestoF.Height
            TestoF.Dispose()

            ' Example: if the second and third entries sit at Y 219 and 1120 and passo is 15,
            ' RigheMax is CInt(901 / 15) = 60.
            RigheMax = CInt((Dfin(2).PosiY - Dfin(1).PosiY) / passo)

            ' Selects rows whose CodiceLavoratore matches the current code, oldest Datainizio
            ' first. Doubling single quotes keeps a quote in the code from ending the filter
            ' literal, while * or % in the code would act as LIKE wildcards. CopyToDataTable
            ' throws when no row matches.
            W1 = VbAvvioCarriera.DsArchivi.Tables("ServiziPreRuoloReligione").Select("CodiceLavoratore like '" + Replace(VbAvvioCarriera.C_Anagrafe.CodiceDipende, "'", "''") + "'", "Datainizio ASC").CopyToDataTable
            cIn = FoglioStampa.PosiYIn + 180
            Cfin = FoglioStampa.PosiYFin - 10
            ' Receives the grid, the filtered rows, the page counter and the Y band from cIn to
            ' Cfin, which matches the second and third Dfin offsets.
            StampaCorpoDatiPreRuoloReligione(C1Dati, W1, PaginaDatiCor1, cIn, Cfin, e)

            For indice = 1 To 35
                Datint1 = Dati(indice)
                ' A Nothing Nome compares like "" in Visual Basic, so entries that were never
                ' filled fail this test and are skipped.
                If Datint1.Nome > "" Then
                    StampaTestoCor(Datint1, e)
                End If
            Next
            For i = 0 To 2
                StampaTestoCor(Dfin(i), e)
            Next

            ' The first index of C1Dati comes from ColonnaDatiCor1, running from 1 to Nrighe, and
            ' the second from RigaDatiCor1, running from 1 to Ncolonne; both limits are 10 here.
            For RigaDatiCor1 = 1 To Ncolonne
                For ColonnaDatiCor1 = 1 To Nrighe
                    DatiCor1 = C1Dati(ColonnaDatiCor1, RigaDatiCor1)

                    If DatiCor1.Nome > "" Then
                        StampaTestoCor(DatiCor1, e)
                    End If
                Next
            Next


            For indice2 = 1 To 6
                DatiFin1 = Dint(indice2)
                If DatiFin1.Nome > "" Then
                    StampaTestoCor(DatiFin1, e)
                End If
            Next
            Return True
        Catch ex As Exception
            ' Any failure, including an empty selection, is reported here, and the function ends
            ' without a Return, so it yields False.
            MostraErrore(ex, "Stampa Tabella")
        End Try

    End Function


    Friend Sub cmdPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs)


        ' A new document is created for each click, so the PrintPage handler is attached only once
        ' to each document.
        Dim pdi As New PrintDialog
        Dim doc As New PrintDocument
        ' With printing to file, selection and page ranges all disabled, the dialog prints only
        ' the whole document.
        pdi.AllowPrintToFile = False
        pdi.AllowSelection = False
        pdi.AllowSomePages = False

        pdi.Document = doc

        If pdi.ShowDialog = DialogResult.OK Then
            doc.PrinterSettings = pdi.PrinterSettings
            AddHandler doc.PrintPage, AddressOf PrintDocument_PrintPage
            doc.DocumentName = "Grafico a torta"
            doc.Print()
        End If

    End Sub
    Private Sub PrintDocument_PrintPage(ByVal sender As Object, _
          ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' RenderingOrigin sets the origin used for dither and hatch brush patterns, here the
        ' top-left corner of the margin area.
        e.Graphics.RenderingOrigin = New Point( _
            e.MarginBounds.Left, e.MarginBounds.Top)

        ' False ends the job after this single page.
        e.HasMorePages = False


    End Sub
End Class
