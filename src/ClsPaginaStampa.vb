' Derives a page layout from a PrintDocument: paper size, margins, the printable area, and the
' split of that area into header, body and footer bands with their origins and sizes. The DcS,
' AltezzaIntestazione and AltezzaFondoPagina setters each end by calling AggiornaDatiFoglio. That
' call recomputes every derived field at once, so the points and rectangles reflect the latest
' assignment. DcS should be assigned before the band heights, because their clamps use the
' printable height, which stays 0 until a document has been read.
Imports System.Drawing.Printing


Public Class ClsPaginaStampa

    'Permette di definire nuovi formati di pagine oltre allo standard A4

    'Gestione dei foglioStampa
    Private _DcS As PrintDocument 'Document, serve per definire foglioStampa,impostazione matematiche, ecc

    Private _AltezzaPagina As Integer 'Altezza geometrica della pagina
    Private _BasePagina As Integer 'Base purissima della pagina

    Private _MargineDestro As Integer
    Private _MargineSinistro As Integer
    Private _MargineSuperiore As Integer
    Private _MargineInferiore As Integer

    ''' <summary>
    ''' Paper size minus the two opposite margins, refreshed on each AggiornaDatiFoglio call.
    ''' </summary>
    Private _AltezzaAreaStampa As Integer
    Private _BaseAreaStampa As Integer

    'Gestione area corpo
    Private _AltezzaCorpo As Integer
    Private _LarghezzaCorpo As Integer


    'Gestione area Intestazione
    Private _AltezzaIntestazione As Integer

    'Gestione area fondopagina
    Private _AltezzaFondoPagina As Integer

    'Definizione di variabili utili
    Friend OriginePagina As Point 'Inizio riferito agli angoli esterni della pagina
    Friend FinePagina As Point 'Fine riferito agli angoli esterni della pagina


    Friend OrigineIntestazione As Point 'Origine dell'intestazione .
    Friend OrigineCorpo As Point 'Origine del corpo, dipende da intestazione.
    Friend OrigineFondopagina As Point 'Origine del Fondo Pagina , dipende da Foot.

    'Definizione delle forme per la gestione grafica
    Friend RettangoloPagina As Rectangle

    Friend RettangoloIntestazione As Rectangle
    Friend RettangoloCorpo As Rectangle
    Friend RettangoloFondoPagina As Rectangle

    Public Property DcS As PrintDocument
        Get
            Return _DcS
        End Get
        Set(ByVal value As PrintDocument)
            _DcS = value
            AggiornaDatiFoglio()
        End Set
    End Property

    'aGGIORNAMENTO DATI PAGINA

    Property AltezzaIntestazione As Integer
        Get
            Return _AltezzaIntestazione
        End Get

        Set(ByVal value As Integer)
            Select Case value
                ' Zero and negative values are stored unchanged.
                Case Is <= 0
                    _AltezzaIntestazione = value
                ' Keeps header plus footer within the printable height. For example, with an area
                ' of 1091 and a footer of 100, a request of 1200 becomes 991 and leaves a body of
                ' 0. Before DcS is set the area is 0, so any positive value becomes 0.
                Case Is >= _AltezzaAreaStampa - _AltezzaFondoPagina
                    _AltezzaIntestazione = _AltezzaAreaStampa - _AltezzaFondoPagina
                Case Else
                    _AltezzaIntestazione = value
            End Select
            AggiornaDatiFoglio()
        End Set

    End Property

    Property AltezzaFondoPagina As Integer
        Get
            Return _AltezzaFondoPagina
        End Get

        Set(ByVal value As Integer)
            Select Case value
                Case Is <= 0
                    _AltezzaFondoPagina = value
                ' Same clamp for the footer, measured against the current header height.
                Case Is >= _AltezzaAreaStampa - _AltezzaIntestazione
                    _AltezzaFondoPagina = _AltezzaAreaStampa - _AltezzaIntestazione
                Case Else
                    _AltezzaFondoPagina = value
            End Select

            AggiornaDatiFoglio()
        End Set

    End Property

    Private Sub AggiornaDatiFoglio()
        Try
            ' In landscape the paper width becomes the page height and the margins rotate: Right
            ' becomes the top margin, Left the bottom, Top the left and Bottom the right.
            If DcS.DefaultPageSettings.Landscape = True Then
                _AltezzaPagina = DcS.DefaultPageSettings.PaperSize.Width
                _BasePagina = DcS.DefaultPageSettings.PaperSize.Height
                _MargineSuperiore = DcS.DefaultPageSettings.Margins.Right
                _MargineInferiore = DcS.DefaultPageSettings.Margins.Left
                _MargineSinistro = DcS.DefaultPageSettings.Margins.Top
                _MargineDestro = DcS.DefaultPageSettings.Margins.Bottom
            Else
                _MargineDestro = DcS.DefaultPageSettings.Margins.Right
                _MargineSinistro = DcS.DefaultPageSettings.Margins.Left
                _MargineSuperiore = DcS.DefaultPageSettings.Margins.Top
                _MargineInferiore = DcS.DefaultPageSettings.Margins.Bottom
                _AltezzaPagina = DcS.DefaultPageSettings.PaperSize.Height
                _BasePagina = DcS.DefaultPageSettings.PaperSize.Width
            End If

        Catch ex As Exception
            MostraErrore(ex, "ClsStampa")
        End Try

        _AltezzaAreaStampa = _AltezzaPagina - (_MargineSuperiore + _MargineInferiore)
        _BaseAreaStampa = _BasePagina - (_MargineDestro + _MargineSinistro)
        ' The body gets whatever height the header and footer leave; for example, 1091 - (100 +
        ' 50) = 941.
        _AltezzaCorpo = _AltezzaAreaStampa - (_AltezzaIntestazione + _AltezzaFondoPagina)
        '****************************************************************************************************

        'Posizionamento dei punti sul foglio
        OriginePagina.X = _MargineSinistro
        OriginePagina.Y = _MargineSuperiore
        FinePagina.X = _BasePagina - _MargineDestro
        FinePagina.Y = _AltezzaPagina - _MargineInferiore

        OrigineIntestazione.X = OriginePagina.X
        OrigineIntestazione.Y = OriginePagina.Y

        OrigineCorpo.X = OriginePagina.X
        ' Example with a top margin of 39 and a header of 100: the body starts at Y 139.
        OrigineCorpo.Y = OriginePagina.Y + _AltezzaIntestazione

        OrigineFondopagina.X = OriginePagina.X
        ' The footer is anchored to the bottom margin. For example, page 1169, bottom margin 39
        ' and footer 50 give FinePagina.Y 1130 and a footer origin of 1080, which equals 139 +
        ' 941.
        OrigineFondopagina.Y = FinePagina.Y - _AltezzaFondoPagina


        '**********************************************************************************************

        'Inizializzazione dei rettangoli sul foglio
        'Using Rectangoli senza il setx,sety

        RettangoloCorpo.Height = _AltezzaCorpo
        RettangoloCorpo.Width = _BaseAreaStampa

        RettangoloIntestazione.Height = _AltezzaIntestazione
        RettangoloIntestazione.Width = _BaseAreaStampa

        RettangoloFondoPagina.Height = _AltezzaFondoPagina
        RettangoloFondoPagina.Width = _BaseAreaStampa
    End Sub
End Class
