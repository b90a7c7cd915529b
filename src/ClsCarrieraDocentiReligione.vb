''' <summary>
''' Builds the salary-career rows for a teacher from per-year archive data and writes them into
''' DataTables. The flag setters re-run CalcolaCarrieraSenzaRuolo, which clears
''' DsCalcoli.CarrieraRuoloReligione and filters the worker's valid rows. It then appends pre-role
''' rows and, if the request date passes ValutaPossibilitaRicostruzione, the reconstruction rows: an
''' opening row, pre-1996 steps, the 1996 reclassification, then later class changes, each written
''' through SalvaCarrieraRuolo. Shared state includes the private dates, the mansion code (only 25
''' or 26 is accepted), the valid pre-role counters and C_Inquadramento, which turns pre-role and
''' military days into a starting class. CodiceDipende, the mansion code and the request date must
''' be set before a flag is changed, because each flag setter recalculates at once; the filter uses
''' CodiceDipende while the pre-role step selects by C_Anagrafe.CodiceDipende, so both must name the
''' same worker.
''' </summary>
Public Class ClsCarrieraDocentiReligione
    ''' <summary>
    ''' Receives pre-role and military days, hours, request date and mansion from the
    ''' reconstruction. The reconstruction then reads CalcoloEffettuato and the class, missing-month
    ''' and ad personam results, so those inputs must be written before the results are read.
    ''' </summary>
    Friend C_Inquadramento As New ClsInquadramentoIniziale
    ''' <summary>
    ''' Prefix for the texts put in DatoErrore; after a failed inquadramento it is replaced by a
    ''' different message, and later errors then carry that text instead.
    ''' </summary>
    Private _DatoCarriera As String = "Carriera: "
    ''' <summary>
    ''' Default worker code; with it the archive filter normally matches no rows and the calculation
    ''' stops with "Mancano i dati utili pensione".
    ''' </summary>
    Friend CodiceDipende As String = "Nessuno"
    Friend TipoRuolo As String = "Docente a tempo determinato"
    Friend CalcoloEffettuato As Boolean = False
    Friend ValoreErrato As Integer = -2300
    Friend DatoErrore As String = ""
    Friend Messaggio As String = 0
    ''' <summary>
    ''' Pre-role years, months and days entered by the user; the reconstruction uses them instead of
    ''' the calculated ones only when AnniPreruolo is below _AnniPreruoloValidi.
    ''' </summary>
    Friend MesiPreruolo As Integer = 0
    Friend AnniPreruolo As Integer = 0
    Friend GiorniPreruolo As Integer = 0
    ''' <summary>
    ''' Military service; the calculations turn it into days as years*360 + months*30 + days.
    ''' </summary>
    Friend AnniMilitare As Integer
    Friend MesiMilitare As Integer
    Friend GiorniMilitare As Integer
    Friend NomeMansione As String
    ''' <summary>
    ''' Sentinel for an unset or unparsable date; the string date setters store it when parsing
    ''' fails.
    ''' </summary>
    Friend Const DataErrata As Date = #1/1/1900#
    ''' <summary>
    ''' Sentinel for "no title date"; it lies after any real date, so a title date compares as
    ''' earlier than an unset one.
    ''' </summary>
    Friend Const DataErrataTitolo As Date = #1/1/3000#
    Friend DataInizioPossessoTitolo As Date = DataErrataTitolo
    Friend CkPossessoTitolo As Boolean = False
    Friend CKRichiestaCalcoloRicostruzioneCarriera As Boolean = False
    Friend CKCalcoloScattiBiennali As Boolean = True
    ''' <summary>
    ''' -1 means no mansion chosen; both calculations reject any code outside 25–26 and return
    ''' False.
    ''' </summary>
    Private _CodiceMansioneImmissione As Integer = -1
    Private _CKRuolo As Boolean = False
    Private _DataImmissioneGiuridica As Date = DataErrata
    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataRichiestaRicostruzioneCarriera As Date = DataErrata
    Private _DataCalcoloRicostruzioneCarriera As Date = DataErrata
    Private _DataConfermaInRuolo As Date = DataErrata
    Private _DataInizioPossessoTitoloFornita As Date = DataErrataTitolo
    Private _DataInizioPossessoTitoloRilevata As Date = DataErrataTitolo
    Private _DataInizioCalcoloScattiBiennali As Date = DataErrata
    ''' <summary>
    ''' Filled by ValutaMesiValidiPreruolo during the pre-role step and then compared with the
    ''' user-entered pre-role by the reconstruction; only years and months are passed there and used
    ''' in the day conversion.
    ''' </summary>
    Private _AnniPreruoloValidi As Integer
    Private _MesiPreruoloValidi As Integer
    Private _GiorniPreruoloValidi As Integer
    ''' <summary>
    ''' All three flags start True, so a first recalculation runs both the pre-role and the
    ''' reconstruction steps.
    ''' </summary>
    Private _FlagPreruolo As Boolean = True
    Private _FlagRicostruzioneCarriera As Boolean = True
    Private _FlagCalcoloScattiBiennali As Boolean = True
    ''' <summary>
    ''' GiorniRuolo is also overwritten during the 1 Sep 2000 reclassification with the leftover
    ''' legal days.
    ''' </summary>
    Friend AnniRuolo As Integer
    Friend MesiRuolo As Integer
    Friend GiorniRuolo As Integer
    ''' <summary>
    ''' The legal/economic pre-role splits and the totals are filled by
    ''' BakCalcolaRicostruzioneCarrieraSenzaRuolo.
    ''' </summary>
    Friend AnniPreRuoloGiur As Integer
    Friend MesiPreRuoloGiur As Integer
    Friend GiorniPreRuoloGiur As Integer
    Friend AnniPreRuoloEcon As Integer
    Friend MesiPreRuoloEcon As Integer
    Friend GiorniPreRuoloEcon As Integer
    Friend AnniTotale As Integer
    Friend MesiTotale As Integer
    Friend GiorniTotale As Integer
    Friend DataInizioPossessoTitoloElementare As Date = DataErrataTitolo
    Friend DataInizioPossessoTitoloSuperiore As Date = DataErrataTitolo
    ''' <summary>
    ''' Set to the request date (or to the computed start date in the Bak variant) when a
    ''' reconstruction begins.
    ''' </summary>
    Friend DataConfermaRicostruzione As Date
    Friend ClasseAssegnataRicostruzione As String
    Friend AnniAssegnatiRicostruzione As Integer
    ''' <summary>
    ''' Filled by DatiMansione when CodiceMansioneImmissione is set; the hours end up on every
    ''' reconstruction row as OreMansione and OreFatte.
    ''' </summary>
    Private OrarioMansioneImmissione As Integer = 0
    Private TipoMansioneImmissione As String = ""


    ''' <summary>
    ''' Setting the code also passes it to DatiMansione together with the name, hours and type
    ''' fields, so the hours used by the reconstruction follow the last code set.
    ''' </summary>
    Friend Property CodiceMansioneImmissione() As Integer
        Get
            Return _CodiceMansioneImmissione
        End Get
        Set(ByVal value As Integer)
            _CodiceMansioneImmissione = value
            Call DatiMansione(_CodiceMansioneImmissione, NomeMansione, OrarioMansioneImmissione, TipoMansioneImmissione)
        End Set
    End Property

    ''' <summary>
    ''' Each of the three flag setters reruns the full calculation right away; changing all three
    ''' runs it three times, and each run clears the shared table first.
    ''' </summary>
    Friend Property FlagPreruolo() As Boolean
        Get
            Return _FlagPreruolo
        End Get
        Set(ByVal value As Boolean)
            _FlagPreruolo = value
            CalcoloEffettuato = CalcolaCarrieraSenzaRuolo()
        End Set
    End Property

    Friend Property FlagRicostruzioneCarriera() As Boolean
        Get
            Return _FlagRicostruzioneCarriera
        End Get
        Set(ByVal value As Boolean)
            _FlagRicostruzioneCarriera = value
            CalcoloEffettuato = CalcolaCarrieraSenzaRuolo()
        End Set
    End Property

    Friend Property FlagCalcoloScattiBiennali() As Boolean
        Get
            Return _FlagCalcoloScattiBiennali
        End Get
        Set(ByVal value As Boolean)
            _FlagCalcoloScattiBiennali = value
            CalcoloEffettuato = CalcolaCarrieraSenzaRuolo()
        End Set
    End Property

    ''' <summary>
    ''' Only changes the descriptive TipoRuolo text; the calculations do not read this flag.
    ''' </summary>
    Friend Property CKRuolo() As Boolean
        Get
            Return _CKRuolo
        End Get
        Set(ByVal value As Boolean)
            _CKRuolo = value
            If value = False Then
                TipoRuolo = "Docente a tempo determinato"
            Else
                TipoRuolo = "Docente a tempo Indeterminato"
            End If
        End Set
    End Property

    ''' <summary>
    ''' After storing the detected date, recomputes DataInizioPossessoTitolo and CkPossessoTitolo
    ''' from both title dates; the setter for the supplied date does the same.
    ''' </summary>
    Friend Property DataInizioPossessoTitoloRilevata() As Date
        Get
            Return _DataInizioPossessoTitoloRilevata
        End Get
        Set(ByVal value As Date)
            Try
                _DataInizioPossessoTitoloRilevata = value
            Catch ex As Exception
                _DataInizioPossessoTitoloRilevata = DataErrata
            End Try
            CkPossessoTitolo = AggiornaDataPossessoTitolo()
        End Set
    End Property
    Friend Property DataInizioPossessoTitoloFornita() As Date
        Get
            Return _DataInizioPossessoTitoloFornita
        End Get
        Set(ByVal value As Date)
            Try
                _DataInizioPossessoTitoloFornita = value
            Catch ex As Exception
                _DataInizioPossessoTitoloFornita = DataErrata
            End Try
            CkPossessoTitolo = AggiornaDataPossessoTitolo()
        End Set
    End Property
    ''' <summary>
    ''' Read back as a short date in the current culture; text that Date.TryParse rejects is stored
    ''' as DataErrata, so it reads back as 1 Jan 1900.
    ''' </summary>
    Friend Property DataRichiestaRicostruzioneCarriera() As String
        Get
            Return _DataRichiestaRicostruzioneCarriera.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                If Date.TryParse(value, _DataRichiestaRicostruzioneCarriera) = False Then _DataRichiestaRicostruzioneCarriera = DataErrata
            Catch ex As Exception
                _DataRichiestaRicostruzioneCarriera = DataErrata
            End Try
        End Set
    End Property
    Friend Property DataCalcoloRicostruzioneCarriera() As String
        Get
            Return _DataCalcoloRicostruzioneCarriera.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                If Date.TryParse(value, _DataCalcoloRicostruzioneCarriera) = False Then _DataCalcoloRicostruzioneCarriera = DataErrata
            Catch ex As Exception
                _DataCalcoloRicostruzioneCarriera = DataErrata
            End Try
        End Set
    End Property
    Friend Property DataInizioCalcoloScattiBiennali() As String
        Get
            Return _DataInizioCalcoloScattiBiennali.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                If Date.TryParse(value, _DataInizioCalcoloScattiBiennali) = False Then _DataInizioCalcoloScattiBiennali = DataErrata
            Catch ex As Exception
                _DataInizioCalcoloScattiBiennali = DataErrata
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Assigning the string to a Date uses VB's implicit conversion; text that cannot be converted
    ''' throws, and the Catch stores DataErrata.
    ''' </summary>
    Friend Property DataImmissioneGiuridica() As String
        Get
            Return _DataImmissioneGiuridica.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                _DataImmissioneGiuridica = value
            Catch ex As Exception
                _DataImmissioneGiuridica = DataErrata
            End Try
        End Set
    End Property
    Friend Property DataImmissioneEconomica() As String
        Get
            Return _DataImmissioneEconomica.ToShortDateString
        End Get
        Set(ByVal value As String)
            Try
                _DataImmissioneEconomica = value
            Catch ex As Exception
                _DataImmissioneEconomica = DataErrata
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Unset dates hold the year-3000 placeholder, so a plain comparison selects the earlier of
    ''' two real dates, or the supplied one when both are the same day. When no branch applies,
    ''' the placeholder is stored and False is returned.
    ''' </summary>
    Private Function AggiornaDataPossessoTitolo() As Boolean

        If _DataInizioPossessoTitoloFornita <> DataErrata And _DataInizioPossessoTitoloFornita = DataErrata Then
            DataInizioPossessoTitolo = _DataInizioPossessoTitoloFornita
        ElseIf _DataInizioPossessoTitoloRilevata <> DataErrata And _DataInizioPossessoTitoloFornita = DataErrata Then
            DataInizioPossessoTitolo = _DataInizioPossessoTitoloRilevata
        ElseIf _DataInizioPossessoTitoloFornita <> DataErrata And _DataInizioPossessoTitoloFornita <= _DataInizioPossessoTitoloRilevata Then
            DataInizioPossessoTitolo = _DataInizioPossessoTitoloFornita
        ElseIf _DataInizioPossessoTitoloRilevata <> DataErrata And _DataInizioPossessoTitoloRilevata < _DataInizioPossessoTitoloFornita Then
            DataInizioPossessoTitolo = _DataInizioPossessoTitoloRilevata
        Else
            DataInizioPossessoTitolo = DataErrataTitolo
            Return False
        End If
        Return True
    End Function


    ''' <summary>
    ''' Returns True if at least one of the two steps succeeds; when the reconstruction is switched
    ''' off or not allowed, the result depends on the pre-role step alone.
    ''' </summary>
    Friend Function CalcolaCarrieraSenzaRuolo(Optional ByVal Tipocalcolo As String = "") As Boolean

        Dim CkCalcoloPreruolo As Boolean = False
        Dim CkCalcoloRicostruzione As Boolean = False
        Dim TabellaDati As DataTable

        ' Both steps append to this shared table, so clearing it first keeps repeated runs from
        ' piling up duplicate rows.
        DsCalcoli.CarrieraRuoloReligione.Clear()
        Dim T As New DataView(DsArchivi.DatiUtiliPreruoloReligione)
        ' Only rows marked C_ValidoCarriera count; with none, neither step runs and DatoErrore
        ' explains why.
        T.RowFilter = "CodiceLavoratore = '" & CodiceDipende & "' and " & "C_ValidoCarriera = TRUE "

        If T.Count = 0 Then
            Call MsgBar("Mancano i dati utili pensione")
            DatoErrore = _DatoCarriera & "Mancano i dati utili pensione"
            Return False
        End If
        If _FlagPreruolo = True Then
            CkCalcoloPreruolo = CalcolaCarrieraPreruolo(DsCalcoli.CarrieraRuoloReligione)
        End If

        If _FlagRicostruzioneCarriera = True Then
            ' ToTable copies the filtered rows, so the check works on this worker's valid years
            ' only.
            TabellaDati = T.ToTable
            ' Reconstruction runs only if the request date falls in an acceptable archive year;
            ' otherwise CkCalcoloRicostruzione stays False.
            If ValutaPossibilitaRicostruzione(_DataRichiestaRicostruzioneCarriera, TabellaDati) = True Then
                CkCalcoloRicostruzione = CalcolaRicostruzioneCarrieraSenzaRuolo(DsCalcoli.CarrieraRuoloReligione)
            End If
        End If
        If CkCalcoloPreruolo = False And CkCalcoloRicostruzione = False Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Appends one row per valid archive year with cumulative months and biennial steps, and on the
    ''' way fills _AnniPreruoloValidi and _MesiPreruoloValidi for the reconstruction.
    ''' </summary>
    Friend Function CalcolaCarrieraPreruolo(ByRef TabellaImporti As DataTable) As Boolean

        Dim DataCorrente As Date
        Dim CodAnno As Integer
        Dim DataMassima As Date
        Dim MeseMatricola As Integer
        Dim AnnoMatricola As Integer
        Dim CodMansione As Integer
        Dim CodMotivazione As Integer
        Dim TipoMansione As String
        Dim DataInizio As Date
        Dim DatiPreruolo() As DataRow
        Dim C_Motivazione As String
        Dim MeseMatricolaconScatto As Integer = 0

        ' Codes 25 and 26 are the only mansions accepted; anything else, including the -1 default,
        ' stops here.
        If _CodiceMansioneImmissione < 25 Or _CodiceMansioneImmissione > 26 Then
            Call MsgBar("La mansione inserita è errata")
            DatoErrore = _DatoCarriera & "Manca la mansione"
            Return False
        End If

        DatiPreruolo = DsArchivi.DatiUtiliPreruoloReligione.Select("CodiceLavoratore = '" &
                                                                    C_Anagrafe.CodiceDipende & "' and " &
                                                                    "C_ValidoCarriera= TRUE")
        If DatiPreruolo.Length = 0 Then
            DatoErrore = _DatoCarriera & "Non Sono Presenti dati utili in memoria"
            Return False
        End If

        ' definizione delle date utli per i calcoli 
        DataMassima = _DataRichiestaRicostruzioneCarriera

        ' Computes the valid pre-role years and months up to the request date into the private
        ' fields that the reconstruction compares with the entered values.
        Call ValutaMesiValidiPreruolo(C_Anagrafe.CodiceDipende, _AnniPreruoloValidi,
                                      _MesiPreruoloValidi, DataErrata, DataMassima)


        ' With no request date the 2100 limit lets every year through; otherwise the loop stops at
        ' the first year starting on or after the request date, which assumes the rows come in
        ' year order.
        DataCorrente = #1/1/2100#
        If _DataRichiestaRicostruzioneCarriera > DataErrata Then DataCorrente = _DataRichiestaRicostruzioneCarriera

        MeseMatricola = 0
        MeseMatricolaconScatto = 0

        For I = 0 To DatiPreruolo.Length - 1
            ' AnnoMatricola is taken before this row's months are added, so a row's step counts
            ' only the two-year blocks already complete; e.g. after rows of 10, 10 and 10 months
            ' the third row gets 20 \ 24 = 0 and the fourth gets 30 \ 24 = 1.
            AnnoMatricola = MeseMatricola \ 24
            ' With biennial steps switched off MeseMatricolaconScatto keeps 0, so every ScattoStip
            ' is 0.
            If _FlagCalcoloScattiBiennali = True Then MeseMatricolaconScatto = AnnoMatricola

            Try
                ' Every pre-role row carries motivation 150.
                CodMotivazione = 150
                ' Running total of useful months; e.g. 30 months gives AnniGiuridici 2 and
                ' MesiGiuridici 6 below.
                MeseMatricola = MeseMatricola + DatiPreruolo(I).Item("MesiUtili")

                CodAnno = DatiPreruolo(I).Item("CodiceAnno")
                DataInizio = TrovaDataInizioAnno(CodAnno)
                If DataInizio >= DataCorrente Then Exit For

                C_Motivazione = TrovaNomeMotivazione(CodMotivazione)
                CodMansione = DatiPreruolo(I).Item("CodiceMansione")
                TipoMansione = TrovaNomeMansione(CodMansione)

                Dim Riga As DataRow = TabellaImporti.NewRow
                With Riga
                    .Item("CodiceLavoratore") = DatiPreruolo(I).Item("CodiceLavoratore")
                    .Item("Datacorrente") = DataInizio
                    .Item("CodiceMOtivazione") = CodMotivazione
                    .Item("C_Motivazione") = C_Motivazione
                    .Item("CodiceMansioneStipendio") = CodMansione
                    .Item("CodiceMansioneFunzione") = CodMansione
                    .Item("C_MansioneStipendio") = TipoMansione
                    .Item("C_MansioneFunzione") = TipoMansione
                    .Item("AnnoClasseStip") = 0
                    .Item("NomeClasseStip") = 0
                    .Item("ScattoStip") = MeseMatricolaconScatto
                    ' AnniTotali receives the loop index, i.e. the row's position among the
                    ' selected years, starting at 0.
                    .Item("AnniTotali") = I
                    .Item("MesiTotali") = 0
                    .Item("GiorniTotali") = 0
                    .Item("AnniGiuridici") = MeseMatricola \ 12
                    .Item("MesiGiuridici") = MeseMatricola Mod 12
                    .Item("GiorniGiuridici") = 0
                    .Item("AnniEconomici") = 0
                    .Item("MesiEconomici") = 0
                    ' Hours are fixed at 18 for every pre-role row.
                    .Item("OreMansione") = 18
                    .Item("OreFatte") = 18
                    .Item("ImportoAdpersonam") = 0
                End With
                TabellaImporti.Rows.Add(Riga)
            Catch ex As ConstraintException
                Call MostraErrore(ex, "Salvataggio carriera0000")
            Catch ex As Exception
                Call MostraErrore(ex, "Salvataggio carriera")
                Return False
            End Try
        Next
        Return True
    End Function


    ''' <summary>
    ''' Builds the reconstruction rows from the request date forward, taking the starting class from
    ''' C_Inquadramento and then walking through class changes until class year 35 or the pass limit
    ''' is reached.
    ''' </summary>
    Friend Function CalcolaRicostruzioneCarrieraSenzaRuolo(ByRef TabellaDati As DataTable) As Boolean


        Dim CodMans As Integer
        Dim NuovaDataCorrente As Date
        Dim DataCorrente As Date
        Dim NewDataCalcolo As Date
        Dim GiorniMancantiFunzione As Integer
        Dim GiorniMancantiMIP As Integer
        Dim GiorniMancantiStipendiali As Integer
        Dim GiorniPreruoloGiuridico As Integer
        Dim GiorniPreruoloEconomico As Integer
        Dim GiorniEconResidui As Integer
        Dim GiorniPreruoloEff As Integer
        Dim AnnoClasse As Integer
        Dim ClasseRicostruzione As Integer
        Dim Annocorrente As Integer
        Dim CodBase As Integer
        Dim I As Integer
        Dim Classeimmissione As Integer
        Dim MeseCorrente As Integer
        Dim MeseMatricola As Integer
        Dim MesiPreruoloEcon96 As Integer
        Dim CodMotivazione As Integer
        Dim OrarioMansione As Integer
        Dim ScattiRicostruzioneCarriera As Integer
        Dim Scatti96 As Integer
        Dim Scatto As Integer
        Dim Status As Integer
        Dim Riga As DataRow
        Dim GiorniTotaliAssegnati As Integer = 0
        Dim RifNumAnno As Integer
        Dim CKStipendiale As Boolean
        Dim Temp As Integer
        Dim AnniGiuridici, MesiGiuridici, GiorniGiuridici As Integer
        Dim AnniEconomici, MesiEconomici, GiorniEconomici As Integer
        Dim Anni, Mesi, Giorni As Integer
        Dim AnniDiff, MesiDiff, GiorniDiff As Integer
        Dim Adpersonam As Decimal
        Dim NomeClasse As String = ""
        Dim NomeClasseRicostruzione As String = ""
        Dim MesimancTot As Integer = 0
        Dim MesiManCEcon As Integer = 0
        Dim MesiMancanti As Integer = 0
        Dim AnniPermanenzaClasse As Integer = 0

        Try
            ' A Date compared with Nothing tests against 1 Jan 0001, the Date default, so both the
            ' default and the 1900 sentinel are rejected.
            If _DataRichiestaRicostruzioneCarriera = Nothing Or _DataRichiestaRicostruzioneCarriera = DataErrata Then
                DatoErrore = _DatoCarriera & "La data di calcolo ricostruzione di carriera sembra errata"
                Return False
            End If
            If _CodiceMansioneImmissione < 25 Or _CodiceMansioneImmissione > 26 Then
                DatoErrore = _DatoCarriera & "Non è stato indicata la mansione"
                Return False
            End If

            ' Clone copies only the schema, so the table is empty here and the pre-role rows are
            ' rebuilt into it, which also refreshes _AnniPreruoloValidi and _MesiPreruoloValidi.
            Dim CarrieraRuolo As DataTable = DsCalcoli.CarrieraRuoloReligione.Clone
            If CarrieraRuolo.Rows.Count = 0 Then Call CalcolaCarrieraPreruolo(CarrieraRuolo)
            If CarrieraRuolo.Rows.Count > 0 Then
                CarrieraRuolo.DefaultView.Sort = "DataCorrente ASC"
                ' The date literal is written in invariant M/dd/yyyy form because DataTable filter
                ' expressions read #...# dates that way, whatever the user's culture.
                Dim F As String = "DataCorrente <=#" & _DataRichiestaRicostruzioneCarriera.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"

                Dim TabDati() As DataRow = CarrieraRuolo.DefaultView.ToTable.Select(F)
                C_Inquadramento.ClassePrecedentePosseduta = 0
                C_Inquadramento.CodiceMansionePrecedentePosseduta = CodiceMansioneImmissione
                ' The last pre-role row on or before the request date gives the steps already
                ' held; if no row qualifies, Last throws and the outer Catch returns False.
                C_Inquadramento.ScattiPrecedentiPosseduti = TabDati.Last.Item("ScattoStip")
            End If
            ' Uses the entered pre-role when it is shorter than the calculated one, and then also
            ' resets held steps; e.g. 3 years 2 months 10 days becomes 3*360 + 60 + 10 = 1150
            ' days.
            If AnniPreruolo < _AnniPreruoloValidi Then
                C_Inquadramento.GiorniTotPreruolo = AnniPreruolo * 360 + MesiPreruolo * 30 + GiorniPreruolo
                C_Inquadramento.GiorniTotMilitare = AnniMilitare * 360 + MesiMilitare * 30 + GiorniMilitare
                C_Inquadramento.ScattiPrecedentiPosseduti = 0
                Messaggio = _DatoCarriera & " Utilizzati  i dati inseriti perché inferiori a quelli calcolati " & _AnniPreruoloValidi.ToString
            Else
                ' The calculated branch counts only years and months: 5 years 4 months gives 1920
                ' days.
                C_Inquadramento.GiorniTotPreruolo = _AnniPreruoloValidi * 360 + _MesiPreruoloValidi * 30
                C_Inquadramento.GiorniTotMilitare = AnniMilitare * 360 + MesiMilitare * 30 + GiorniMilitare
                Messaggio = _DatoCarriera & " Utilizzati  i dati calcolati " & _AnniPreruoloValidi.ToString
            End If
            C_Inquadramento.OrarioSvolto = 18
            C_Inquadramento.DataRichiestaRicostruzioneCarriera = _DataRichiestaRicostruzioneCarriera
            C_Inquadramento.CodiceMansione = _CodiceMansioneImmissione
            ' The inquadramento result is checked only after all its inputs above are set; on
            ' failure _DatoCarriera, not DatoErrore, gets the message.
            If C_Inquadramento.CalcoloEffettuato = False Then
                _DatoCarriera = "Ricostruzionecarriera Non effettuata"
                Return False
            End If

            GiorniPreruoloGiuridico = C_Inquadramento.GiorniPreruoloGiuridici
            GiorniPreruoloEconomico = C_Inquadramento.GiorniPreruoloEconomici
            CodMans = C_Inquadramento.CodiceMansione
            ClasseRicostruzione = C_Inquadramento.ClasseAssegnataRicostruzione
            NomeClasseRicostruzione = C_Inquadramento.NomeClasseAssegnataRicostruzione
            MesimancTot = C_Inquadramento.MesiMancTot
            MesiManCEcon = C_Inquadramento.MesiMancEcon
            MesiMancanti = C_Inquadramento.MesiMancanti
            AnniPermanenzaClasse = C_Inquadramento.AnniNellaClasse
            ' The economic days are the pool consumed as classes advance; the legal part is always
            ' the total minus this pool.
            GiorniEconResidui = GiorniPreruoloEconomico
            NewDataCalcolo = C_Inquadramento.DataProssimoCambioClasse
            Adpersonam = C_Inquadramento.ImpAdpersonam

            OrarioMansione = OrarioMansioneImmissione
            CodMotivazione = 170
            AnniGiuridici = 0
            MesiGiuridici = 0
            GiorniGiuridici = 0
            AnniEconomici = 0
            ScattiRicostruzioneCarriera = 0
            ' The legal and economic days are split into years, months and days for the opening
            ' row.
            DividiGiorni(GiorniPreruoloGiuridico, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
            DividiGiorni(GiorniPreruoloEconomico, AnniEconomici, MesiEconomici, GiorniEconomici)

            ' Opening row at the request date with motivation 170 and the class assigned by the
            ' inquadramento.
            Call SalvaCarrieraRuolo(TabellaDati, _DataRichiestaRicostruzioneCarriera, CodMans, ClasseRicostruzione,
                                    NomeClasseRicostruzione, AnniGiuridici, MesiGiuridici, GiorniGiuridici, AnniEconomici,
                                    MesiEconomici, OrarioMansione, ScattiRicostruzioneCarriera, Adpersonam, CodMotivazione)

            I = 0
            GiorniPreruoloEff = 0
            NomeClasse = NomeClasseRicostruzione
            DataCorrente = _DataRichiestaRicostruzioneCarriera
            NuovaDataCorrente = DataCorrente
            DataConfermaRicostruzione = DataCorrente

            ' For requests after 1995 the pre-1996 loop and the 1996 block are skipped, because
            ' NuovaDataCorrente then never equals 31 Dec 1995, and the post-1995 loop starts from
            ' the request date.
            If _DataRichiestaRicostruzioneCarriera > #12/31/1995# Then
                GiorniTotaliAssegnati = GiorniPreruoloGiuridico + GiorniEconResidui
                NuovaDataCorrente = DataCorrente
            Else
                ' inizio dei calcoli per le date successive a quella di datacorrente 
                CodMotivazione = 4
                ' Dates before 1981 are moved to 1 Jan 1981; the skipped span is added as 360-day
                ' years and 30-day months, and the motivation becomes 141.
                If NuovaDataCorrente < DateValue("01/01/1981") Then
                    Call MsgBar("La data di calcolo iniziale è il 1981")
                    NuovaDataCorrente = DateValue("01/01/1981")
                    DiffDate(_DataRichiestaRicostruzioneCarriera, NuovaDataCorrente, AnniDiff, MesiDiff, GiorniDiff)
                    GiorniTotaliAssegnati = GiorniTotaliAssegnati + GiorniDiff + AnniDiff * 12 * 30 + MesiDiff * 30
                    CodMotivazione = 141
                End If

                GiorniTotaliAssegnati = GiorniTotaliAssegnati + GiorniPreruoloGiuridico + GiorniEconResidui

                ' Each pass advances to the next class change, using the missing economic months
                ' when they are positive and fewer than the total missing months, and stops at 31
                ' Dec 1995 or when no months are missing.
                While NuovaDataCorrente < #12/31/1995#.AddDays(1)
                    I = I + 1
                    ' Guard against an endless loop: the 1000th pass shows an error and leaves the
                    ' loop.
                    If I = 1000 Then
                        MsgBox("ERRORE: i calcoli sono errati (precedenti 95)", MsgBoxStyle.Critical, "Attenzione")
                        Exit While
                    End If
                    If NuovaDataCorrente >= #12/31/1995# Then Exit While
                    If MesimancTot <= 0 Then Exit While

                    If MesiManCEcon > 0 And MesiManCEcon < MesimancTot Then
                        MesiMancanti = MesiManCEcon
                        CodMotivazione = 110
                    Else
                        MesiMancanti = MesimancTot
                        CodMotivazione = 109
                    End If

                    ' The motivation chosen just above is replaced by 137, and only a step capped
                    ' at the end of 1995 becomes 109.
                    NewDataCalcolo = DateAdd("m", MesiMancanti, NuovaDataCorrente)
                    CodMotivazione = 137
                    ' A step past the end of 1995 is cut at 31 Dec 1995 and its months are
                    ' recounted, rounding more than 15 leftover days up; e.g. 1 year 3 months 20
                    ' days counts as 16 months.
                    If NewDataCalcolo > #12/31/1995# Then
                        NewDataCalcolo = #12/31/1995#
                        DiffDate(NuovaDataCorrente, NewDataCalcolo, AnniDiff, MesiDiff, GiorniDiff)
                        If GiorniDiff > 15 Then
                            MesiMancanti = AnniDiff * 12 + MesiDiff + 1
                        Else
                            MesiMancanti = AnniDiff * 12 + MesiDiff
                        End If
                        CodMotivazione = 109
                    End If
                    ' Each month adds a flat 30 days to the running total.
                    GiorniMancantiStipendiali = MesiMancanti * 30
                    GiorniTotaliAssegnati = GiorniTotaliAssegnati + GiorniMancantiStipendiali

                    NuovaDataCorrente = NewDataCalcolo

                    Status = 0
                    ' Recomputes class year, class name, steps, missing months and next change
                    ' date for the new date and total.
                    Call CalcolaPosizStipGiorni(NuovaDataCorrente, GiorniTotaliAssegnati, GiorniEconResidui, CodMans,
                                                AnnoClasse, NomeClasse, ScattiRicostruzioneCarriera, MesimancTot,
                                                MesiManCEcon, NewDataCalcolo)
                    If Status = -1 Then NomeClasse = "calcolo non fatto"

                    ' The legal part is the total minus the economic days still held.
                    DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                    DividiGiorni(GiorniEconResidui, AnniEconomici, MesiEconomici, Giorni)
                    Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                            AnniGiuridici, MesiGiuridici, GiorniGiuridici, AnniEconomici, MesiEconomici,
                                            OrarioMansione, ScattiRicostruzioneCarriera, Adpersonam, CodMotivazione)
                End While
            End If

            ' Allows the one-year shift for dates from 1 Jan 2013 to be applied only once in the
            ' loop below.
            CKStipendiale = True

            ' The 1996 reclassification runs only when the pre-1996 loop ended exactly on 31 Dec
            ' 1995.
            If NuovaDataCorrente = #12/31/1995# Then

                GiorniMancantiMIP = 0
                GiorniMancantiStipendiali = 0
                GiorniMancantiFunzione = 0
                Scatti96 = 0
                ScattiRicostruzioneCarriera = 0

                MesiPreruoloEcon96 = GiorniEconResidui \ 30
                MeseMatricola = MesiEconomici + AnniEconomici * 12
                NuovaDataCorrente = #12/31/1995#.AddDays(1)

                ' Days are turned into months with more than 15 leftover days rounded up; e.g. 995
                ' days give 33 months, 1010 days give 34.
                MeseCorrente = GiorniTotaliAssegnati \ 30

                If GiorniTotaliAssegnati Mod 30 > 15 Then MeseCorrente += 1

                Dim RiaComp As DataRow
                Dim NumeroAnni96 As Integer
                Dim AnnoClasse96 As Integer

                ' The shared Inquadro96 table is emptied and a fresh row is passed to
                ' Inquadramento96, which fills the 1996 class, years in class, ad personam and
                ' rates.
                DsInquadramenti.Tables("Inquadro96").Clear()
                RiaComp = DsInquadramenti.Tables("Inquadro96").Rows.Add()
                Call Inquadramento96(CodMans, CodMans, MeseCorrente, MeseMatricola, MeseCorrente, RiaComp)
                AnnoClasse96 = RiaComp("Classe96")
                NumeroAnni96 = RiaComp("AnniMancanti")
                AnniPermanenzaClasse = RiaComp("Anninellaclasse")


                ' The total is rebuilt from the 1996 class plus years in that class at 360 days
                ' each, e.g. class 8 with 2 years gives 3600 days; the economic pool is emptied.
                GiorniTotaliAssegnati = (AnnoClasse96 + AnniPermanenzaClasse) * 30 * 12
                GiorniEconResidui = 0

                If Not IsNothing(RiaComp) Then
                    AnnoClasse = RiaComp("AnnoClasse96Assegnata")
                    ' The yearly ad personam becomes a monthly amount by integer division, so e.g.
                    ' 1300 gives 108 and the remainder is dropped.
                    Adpersonam = RiaComp("AdpersonaAnnuale") \ 12
                    NomeClasse = RiaComp("NomeClasse96Assegnata")
                    AnniDiff = 0
                    MesiDiff = 0

                    CodMotivazione = 110
                    DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, Anni, Mesi, Giorni)

                    Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                        Anni, Mesi, Giorni, AnniEconomici, MesiEconomici, OrarioMansione,
                                        Scatti96, Adpersonam, CodMotivazione)

                    ' A positive 1996 rate adds a row at 1 Jul 1996: the six months from 1 Jan
                    ' 1996 add 180 days and the monthly share of the rate is added to the ad
                    ' personam.
                    If RiaComp("Rateo96Annuale") > 0 Then
                        CodMotivazione = 139
                        Mesi = DateDiff("m", NuovaDataCorrente, DateSerial(1996, 7, 1))

                        GiorniTotaliAssegnati = GiorniTotaliAssegnati + Mesi * 30
                        Adpersonam = Adpersonam + RiaComp("Rateo96Annuale") \ 12
                        NuovaDataCorrente = DateSerial(1996, 7, 1)
                        DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, Anni, Mesi, Giorni)
                        Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                    Anni, Mesi, Giorni, AnniEconomici, MesiEconomici, OrarioMansione,
                                    Scatti96, Adpersonam, CodMotivazione)

                    End If
                    If RiaComp("Rateo97Annuale") > 0 Then
                        CodMotivazione = 140
                        ' Months are counted from the last row date, 1 Jan or 1 Jul 1996, so 1997
                        ' adds 12 or 6 months of days.
                        Mesi = DateDiff("m", NuovaDataCorrente, DateSerial(1997, 1, 1))
                        NuovaDataCorrente = DateSerial(1997, 1, 1)

                        Adpersonam = Adpersonam + RiaComp("Rateo97Annuale") \ 12
                        GiorniTotaliAssegnati = GiorniTotaliAssegnati + Mesi * 30
                        DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, Anni, Mesi, Giorni)
                        Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                    Anni, Mesi, Giorni, AnniEconomici, MesiEconomici, OrarioMansione,
                                    Scatti96, Adpersonam, CodMotivazione)

                    End If
                    ' Days up to the next class change are added minus one day; e.g. 1 year 2
                    ' months 10 days adds 360 + 60 + 9 = 429.
                    NewDataCalcolo = RiaComp("DataProssimoCambio")
                    DiffDate(NuovaDataCorrente, NewDataCalcolo, AnniDiff, MesiDiff, GiorniDiff)
                    GiorniDiff -= 1
                    GiorniTotaliAssegnati += (AnniDiff * 360) + (MesiDiff * 30) + GiorniDiff
                    CodMotivazione = 137

                    ' The ad personam is cleared and the motivation set to 137, which the next
                    ' loop pass also treats as "no ad personam".
                    Adpersonam = 0
                    NuovaDataCorrente = NewDataCalcolo
                    MesiMancanti = 0

                End If
            End If

            ' Post-1995 loop: each pass writes one class row (plus a closing row when the economic
            ' pool runs out) and advances to the next change; the 50th pass stops with an error.
            I = 0
            Do
                Scatto = 0
                I += 1
                If I = 50 Then
                    MsgBox("ERRORE: i calcoli sono errati (dopo 95)", MsgBoxStyle.Critical, "Attenzione")
                    Exit Do
                End If

                If CodMotivazione = 137 Then
                    Adpersonam = 0
                End If

                ' Runs only on the pass after a 114 row: reclassifies on 1 Sep 2000 through
                ' InquadramentoDSGA and then continues under mansion code 12.
                If CodMotivazione = 115 Then

                    NuovaDataCorrente = DateSerial(2000, 9, 1)
                    RifNumAnno = 3
                    CodBase = 12
                    DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                    DividiGiorni(GiorniEconResidui, AnniEconomici, MesiEconomici, Giorni)

                    ' Annocorrente holds the total legal months and GiorniRuolo the leftover days
                    ' passed to the reclassification.
                    Annocorrente = MesiGiuridici + AnniGiuridici * 12
                    GiorniRuolo = GiorniGiuridici
                    DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                    DividiGiorni(GiorniEconResidui, AnniEconomici, MesiEconomici, Giorni)

                    ' The economic pool expressed in months is passed as the missing months.
                    GiorniMancantiMIP = AnniEconomici * 12 + MesiEconomici

                    ' The shared InquadroDSGA table is emptied so Rows(0) below is the row the
                    ' reclassification just produced.
                    DsInquadramenti.Tables("InquadroDSGA").Clear()
                    Riga = DsInquadramenti.Tables("InquadroDSGA").NewRow

                    Call InquadramentoDSGA(Annocorrente, GiorniRuolo, GiorniMancantiMIP, Giorni, RifNumAnno,
                                           CodBase, NuovaDataCorrente, Riga, 0)

                    AnnoClasse = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("ClasseDirInf")
                    Adpersonam = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AdPersona")

                    ' The running total is replaced by the result's days + months*30 + years*360.
                    GiorniTotaliAssegnati = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("GiorniTot")
                    GiorniTotaliAssegnati += DsInquadramenti.Tables("InquadroDSGA").Rows(0)("MesiTot") * 30
                    GiorniTotaliAssegnati += DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AnniTot") * 360
                    DividiGiorni(GiorniTotaliAssegnati - GiorniEconResidui, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                    NomeClasse = "NN"

                    Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                        AnniGiuridici, MesiGiuridici, GiorniGiuridici,
                                        AnniEconomici, MesiEconomici, OrarioMansione,
                                        Scatto, Adpersonam, CodMotivazione)
                    CodMotivazione = 137
                    Adpersonam = 0
                    NewDataCalcolo = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("DataProssimocambio")
                    ' Months to the result's next change date are added at 30 days each, and
                    ' mansion 12 is used from here on.
                    MesiMancanti = DateDiff("m", NuovaDataCorrente, NewDataCalcolo)
                    GiorniTotaliAssegnati += MesiMancanti * 30
                    NuovaDataCorrente = NewDataCalcolo
                    CodMans = 12

                ElseIf CodMans = 3 And NuovaDataCorrente > DateSerial(2000, 9, 1) Then
                    ' quando  l'inizio di nuovo anno cambia la classe?

                    DiffDate(DateSerial(2000, 8, 31), NuovaDataCorrente, AnniDiff, MesiDiff, GiorniDiff)
                    ' Past 1 Sep 2000 under mansion 3, the days elapsed since 31 Aug 2000 are
                    ' removed from the total and from the economic pool (floored at 0), and the
                    ' date is moved back to 31 Aug 2000 with motivation 114.
                    Temp = (AnniDiff * 12 * 30) + (MesiDiff * 30) + GiorniDiff
                    GiorniTotaliAssegnati = GiorniTotaliAssegnati - Temp
                    GiorniEconResidui = GiorniEconResidui - Temp
                    If GiorniEconResidui < 0 Then GiorniEconResidui = 0
                    NuovaDataCorrente = DateSerial(2000, 8, 31)
                    CodMotivazione = 114
                End If

                ' The pool is saved before ClasseStipendioGiorni, so the row is split with the
                ' days held before the call, while the call may leave a smaller pool.
                Temp = GiorniEconResidui

                ' Gives the class year for the date and total, and sets the missing months, years
                ' in class and class name used by the next step.
                AnnoClasse = ClasseStipendioGiorni(NuovaDataCorrente, GiorniTotaliAssegnati, GiorniEconResidui, CodMans,
                                                    MesiMancanti, AnniPermanenzaClasse, Classeimmissione, NomeClasse)

                DividiGiorni(GiorniTotaliAssegnati - Temp, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                DividiGiorni(Temp, AnniEconomici, MesiEconomici, Giorni)

                Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                            AnniGiuridici, MesiGiuridici, GiorniGiuridici, AnniEconomici, MesiEconomici,
                                            OrarioMansione, Scatto, Adpersonam, CodMotivazione)

                Status = 0
                ' When the economic pool goes from positive to zero in this pass, an extra row
                ' with motivation 7 records all days as legal and no economic ones.
                If Temp > 0 And GiorniEconResidui = 0 Then
                    CodMotivazione = 7
                    DividiGiorni(GiorniTotaliAssegnati, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                    Call SalvaCarrieraRuolo(TabellaDati, NuovaDataCorrente, CodMans, AnnoClasse, NomeClasse,
                                            AnniGiuridici, MesiGiuridici, GiorniGiuridici, 0, 0, OrarioMansione,
                                            Scatto, Adpersonam, CodMotivazione)
                End If
                ' Class year 35 ends the walk.
                If Val(AnnoClasse) >= 35 Then Exit Do

                If Status < 0 Then Exit Do

                ' After the 31 Aug 2000 row the next date is 1 Sep 2000 with one more day, and
                ' motivation 115 triggers the reclassification on the next pass.
                If CodMotivazione = 114 Then
                    NewDataCalcolo = DateSerial(2000, 9, 1)
                    GiorniTotaliAssegnati += 1
                    MesiMancanti = 0
                    CodMotivazione = 115
                Else
                    ' Otherwise the date moves forward by the missing months; the first change
                    ' landing on or after 1 Jan 2013 is pushed one more year, e.g. 1 Jun 2012 plus
                    ' 8 months gives 1 Feb 2013, which becomes 1 Feb 2014.
                    NewDataCalcolo = DateAdd("m", MesiMancanti, NuovaDataCorrente)
                    CodMotivazione = 137
                    If NewDataCalcolo >= DateSerial(2013, 1, 1) And CKStipendiale = True Then
                        NewDataCalcolo = NewDataCalcolo.AddYears(1)
                        CKStipendiale = False
                    End If
                End If
                NuovaDataCorrente = NewDataCalcolo
                ' The months just skipped are added to the total at 30 days each.
                GiorniMancantiStipendiali = MesiMancanti * 30
                GiorniTotaliAssegnati += GiorniMancantiStipendiali

                DividiGiorni(GiorniTotaliAssegnati, Anni, Mesi, Giorni)
            Loop
        Catch ex As Exception
            Call MostraErrore(ex, "Errore nella riscostruzione carriera")
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Appends one career row to the given table, looking up the motivation and mansion names and
    ''' combining legal and economic time into the total years and months.
    ''' </summary>
    Function SalvaCarrieraRuolo(ByRef TabellaDati As DataTable, ByVal DataCalcolo As Date, ByVal CodiceMansione As Integer,
                            ByVal AnnoClasse As Integer, ByVal NomeClasse As String, ByVal AnniGiuridici As Integer,
                            ByVal MesiGiuridici As Integer, ByVal GiorniGiuridici As Integer, ByVal AnniEconomici As Integer,
                            ByVal MesiEconomici As Integer, ByVal OrarioMansione As Integer, ByVal Scatti As Integer,
                            ByVal Adpersonam As Decimal, ByVal CodiceMotivazione As Integer, Optional ByVal Stato As Integer = 0) As Boolean

        Dim AnniTotali As Integer
        Dim MesiTotali As Integer
        Dim CodiceLavoratore As String
        Dim NomeMotivazione As String
        Dim NomeMansione As String
        Dim GiorniTotali As Integer

        ' Despite its name this holds months: e.g. 2 years 5 months legal plus 1 year 9 months
        ' economic gives 5 + 9 + 36 = 50, i.e. 4 years 2 months; the legal days are left out and
        ' GiorniTotali is stored as 0.
        GiorniTotali = MesiGiuridici + MesiEconomici + (AnniEconomici + AnniGiuridici) * 12
        AnniTotali = GiorniTotali \ 12
        MesiTotali = GiorniTotali Mod 12
        Try
            Dim Carriera As DataRow

            ' The worker code comes from C_Anagrafe, not from this class's CodiceDipende.
            CodiceLavoratore = C_Anagrafe.CodiceDipende
            NomeMotivazione = TrovaNomeMotivazione(CodiceMotivazione)
            NomeMansione = TrovaNomeMansione(CodiceMansione)
            Carriera = TabellaDati.NewRow
            With Carriera
                .Item("CodiceLavoratore") = CodiceLavoratore
                .Item("Datacorrente") = DataCalcolo
                .Item("CodiceMOtivazione") = CodiceMotivazione
                .Item("C_Motivazione") = NomeMotivazione
                .Item("CodiceMansioneStipendio") = CodiceMansione
                .Item("CodiceMansioneFunzione") = CodiceMansione
                .Item("C_MansioneStipendio") = NomeMansione
                .Item("C_MansioneFunzione") = NomeMansione
                .Item("AnnoClasseStip") = AnnoClasse
                .Item("NomeClasseStip") = NomeClasse
                .Item("ScattoStip") = Scatti
                .Item("AnniTotali") = AnniTotali
                .Item("MesiTotali") = MesiTotali
                .Item("GiorniTotali") = 0
                .Item("AnniGiuridici") = AnniGiuridici
                .Item("MesiGiuridici") = MesiGiuridici
                .Item("GiorniGiuridici") = GiorniGiuridici
                .Item("AnniEconomici") = AnniEconomici
                .Item("MesiEconomici") = MesiEconomici
                .Item("OreMansione") = OrarioMansione
                .Item("OreFatte") = OrarioMansione
                .Item("ImportoAdpersonam") = Adpersonam
            End With
            TabellaDati.Rows.Add(Carriera)
        Catch ex As ConstraintException

        Catch ex As Exception
            Dim Errore = ex.ToString
            Call MostraErrore(ex, "Salvataggio carriera")
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Adds one summary row per valid archive year to RiepilogoImportiStipendi, dated at the start
    ''' of that year, with motivation 150, 18 of 18 hours, ratio 1 and zero amounts.
    ''' </summary>
    Friend Function SalvaCarrieraPreruolo() As Boolean

        Dim DataCorrente As Date
        Dim Riga As DataRow
        Dim AnnoCorrente As String
        Dim ScrittureDati() As DataRow
        ScrittureDati = DsArchivi.DatiUtiliPreruoloReligione.Select("CodiceLavoratore = '" & C_Anagrafe.CodiceDipende &
                                                         "' and " & "C_ValidoCarriera = True")

        For IndiceStep = 0 To ScrittureDati.Length - 1
            Riga = ScrittureDati(IndiceStep)

            AnnoCorrente = Riga("CodiceAnno")
            ' The year code read as text is used to find the year's start date.
            DataCorrente = TrovaDataInizioAnno(AnnoCorrente)

            Dim Carriera As DataRow = DsCalcoli.RiepilogoImportiStipendi.NewRow

            Carriera("CodiceLavoratore") = C_Anagrafe.CodiceDipende
            Carriera("CodiceMotivazione") = 150
            Carriera("DataCorrente") = DataCorrente
            Carriera("annoclassestipendio") = 0
            Carriera("posizionestipendio") = 0
            Carriera("classefunzione") = 0
            ' The mansion is read through C_Anagrafe.Carriera, so it reflects that object's
            ' mansion code.
            Carriera("CodiceMansioneStipendio") = C_Anagrafe.Carriera.CodiceMansioneImmissione
            Carriera("orefatte") = 18
            Carriera("orecontratto") = 18
            Carriera("rapportoore") = 1
            Carriera("oreaggiuntive") = 0
            Carriera("adpersonam") = 0
            Carriera("ImportoAggiuntivoPensione") = 0
            Carriera("ImportoAggiuntivoBuonuscita") = 0
            DsCalcoli.RiepilogoImportiStipendi.Rows.Add(Carriera)
        Next
    End Function
    ''' <summary>
    ''' Allows a reconstruction only if the request date's year is in the worker's valid rows, meets
    ''' the hour limits and is at least the fifth year in code order.
    ''' </summary>
    Friend Function ValutaPossibilitaRicostruzione(ByVal DataRic As Date, ByVal TabellaDati As DataTable) As Boolean
        ' controlo validnità data di ricostruzione 
        If DataRic = Nothing Then Return False
        If TabellaDati.Rows.Count = 0 Then Return False

        Dim DataPrec As Date = DataRic
        Dim AnnoPrec As Integer
        Dim RifDati As Integer
        Dim RifTab As DataView

        ' Finds the year code that contains the request date, so it can be searched in the rows
        ' sorted by CodiceAnno.
        Call TrovaAnnoPerData(DataPrec, Nothing, Nothing, AnnoPrec, "")
        RifTab = New DataView(TabellaDati)
        RifTab.Sort = "CodiceAnno ASC"
        ' Find returns the position in the sorted view, or -1 when the year is missing.
        RifDati = RifTab.Find(AnnoPrec)

        If RifDati < 0 Then Return False
        If RifTab.Item(RifDati).Item("C_ValidoCarriera") = False Then
            DatoErrore = _DatoCarriera & " Anno non valido per la carriera"
            Return False
        End If
        ' Without structural reasons the year needs at least 18 hours; with them at least 12, and
        ' that failure leaves DatoErrore unchanged.
        If RifTab.Item(RifDati).Item("RagioniStrutturali") = False And RifTab.Item(RifDati).Item("OrarioSvolto") < 18 Then
            DatoErrore = _DatoCarriera & " Orario di lavoro inferiore a 18"
            Return False
        End If

        If RifTab.Item(RifDati).Item("RagioniStrutturali") = True And RifTab.Item(RifDati).Item("OrarioSvolto") < 12 Then

            Return False
        End If
        ' The index is a position, so a request falling in one of the first four listed years is
        ' refused; e.g. index 3 returns False and index 4 returns True.
        If RifDati < 4 Then Return False
        Return True

    End Function
    ''' <summary>
    ''' Turns pre-role days and a step count into total and economic days at the end of 1995 through
    ''' InquadramentoDopoConfermaRuolo.
    ''' </summary>
    Friend Function BakAnzianitaPossedutaFine95(ByVal DImGiur As Date, ByVal DImEcon As Date, ByVal GTotPrer As Integer,
                                           ByVal Magg As Integer, ByRef CodMans As Integer, ByRef GiorniTot95 As Integer,
                                           ByRef GiorniGiur95 As Integer) As Boolean

        ' Short variables, so the day totals returned by InquadramentoDopoConfermaRuolo must fit
        ' in 16 bits.
        Dim GiorniTotali95 As Short = 0
        Dim GiorniImmEcon As Short = 0
        Dim TipoDivisione As Short = 0
        Dim CodiceMansLoc As Integer
        Dim AnniEcon As Integer = 0
        Dim AnniGiur As Integer = 0
        Dim GiorniGiur As Integer = 0
        Dim MesiEcon As Integer = 0
        Dim MesiGiur As Integer = 0
        Dim GiorniEcon As Integer = 0
        Dim DataCorrente As Date
        Dim GiorniImmGiur As Integer = 0
        Dim Scatto As Integer = 0
        Dim DataImmGiur As Date = Nothing
        Dim DataImmEcon As Date = Nothing
        Dim MesiExtra As Integer = 0
        Dim GiorniExtra As Integer = 0
        Dim AnniExtra As Integer = 0
        Dim AnnoClasse As Integer = 0
        Dim AnnoFinale As Integer = 0

        CodiceMansLoc = CodMans

        ' analisi dei dati da calcolare 
        Try
            Scatto = Magg
            GiorniImmGiur = GTotPrer
            DataImmGiur = DImGiur
            DataImmEcon = DImEcon

        Catch ex As Exception
            Call MsgBar("Errore nei dati  - Calcoli non effettuati")
            Return False
        End Try


        DataCorrente = #12/31/1995#

        ' Each step moves the legal entry date one year earlier.
        If Scatto <> 0 Then DataImmGiur = DateAdd("yyyy", -Scatto, DataImmGiur)
        ' AnnoFinale and AnnoClasse are 0 here, so the pre-role days pass through unchanged.
        GiorniImmGiur = (AnnoFinale * 360) + (AnnoClasse * 30) + GiorniImmGiur
        ' When InquadramentoDopoConfermaRuolo returns False, the ByRef outputs keep their incoming
        ' values and the function still returns True.
        If InquadramentoDopoConfermaRuolo(DataCorrente, DataImmGiur, GiorniImmGiur, CodiceMansLoc, GiorniTotali95, GiorniImmEcon) Then

            DividiGiorni(GiorniTotali95, AnniGiur, MesiGiur, GiorniGiur, TipoDivisione)

            ' More than 15 leftover days round up to a month; the year carries only when months go
            ' above 12.
            If GiorniGiur > 15 Then
                GiorniGiur = 0
                MesiGiur = MesiGiur + 1
                If MesiGiur > 12 Then
                    MesiGiur = 0
                    AnniGiur = AnniGiur + 1
                End If
            End If

            DividiGiorni(GiorniImmEcon, AnniEcon, MesiEcon, GiorniEcon, TipoDivisione)
            If GiorniEcon > 15 Then
                GiorniEcon = 0
                MesiEcon = MesiEcon + 1
                If MesiEcon > 12 Then
                    MesiEcon = 0
                    AnniEcon = AnniEcon + 1
                End If
            End If

            DividiGiorni(GiorniTotali95 - GiorniImmEcon, AnniExtra, MesiExtra, GiorniExtra, TipoDivisione)
            If GiorniExtra > 15 Then
                GiorniExtra = 0
                MesiExtra = MesiExtra + 1
                If MesiExtra > 12 Then
                    MesiExtra = 0
                    AnniExtra = AnniExtra + 1
                End If
            End If


            ' The economic days go to GiorniGiur95 and the total to GiorniTot95.
            GiorniGiur95 = GiorniImmEcon
            GiorniTot95 = GiorniTotali95
        End If


        Return True


    End Function

    ''' <summary>
    ''' Computes a reconstruction directly from the entered pre-role and military time; the steps
    ''' after the opening row match CalcolaRicostruzioneCarrieraSenzaRuolo.
    ''' </summary>
    Friend Function BakCalcolaRicostruzioneCarrieraSenzaRuolo(ByRef TabellaDati As DataTable) As Boolean


        Dim CodMans As Integer
        Dim DataCorrente As Date
        Dim NewDataCalcolo As Date
        Dim DataProssimoCambio As Date
        Dim GiorniMancantiFunzione As Integer
        Dim GiorniMancantiMIP As Integer
        Dim GiorniMancantiStipendiali As Integer
        Dim GiorniTotaliAssegnati As Integer
        Dim GiorniCorrenti As Integer = 0
        Dim GiorniPreRuoloEff As Integer
        Dim GiorniPreruoloResiduo As Integer
        Dim Giornipreruolomancanti As Integer
        Dim GiorniMilitareTot As Integer
        Dim GiorniRuoloComp As Integer
        Dim GiorniTot As Integer
        Dim GiorniPreruoloEconomici As Integer
        Dim AnnoClasse As Integer
        Dim Annocorrente As Integer
        Dim CodBase As Integer
        Dim I As Integer
        Dim Classeimmissione As Integer
        Dim MeseCorrente As Integer
        Dim MeseMatricola As Integer
        Dim MesiPreruoloEcon96 As Integer
        Dim CodMotivazione As Integer
        Dim OrarioMansione As Integer
        Dim NomeMansione As String
        Dim TipoMansione As String
        Dim Classe As String
        Dim Riga As DataRow
        Dim CKStipendiale As Boolean
        Dim Status As Integer
        Dim RifNumAnno As Integer
        Dim Temp As Integer
        Dim ScattiRicostruzioneCarriera, Scatti96, Scatto As Integer
        Dim MesiMancTot, MesiManCEcon, MesiMancanti, AnniPermanenzaClasse As Integer
        Dim AnniGiuridici, MesiGiuridici, GiorniGiuridici As Integer
        Dim AnniEconomici, MesiEconomici As Integer
        Dim Anni, Mesi, Giorni As Integer
        Dim AnniDiff, MesiDiff, GiorniDiff As Integer
        Dim Adpersonam As Decimal


        If _DataRichiestaRicostruzioneCarriera = DataErrata Then
            DatoErrore = _DatoCarriera & "La data di calcolo ricostruzione di carriera sembra errata"
            Return False
        End If
        If _CodiceMansioneImmissione < 25 Or _CodiceMansioneImmissione > 26 Then

            DatoErrore = _DatoCarriera & "Non è stato indicata la mansione"
            Return False
        End If

        ' The entered pre-role is passed to the inquadramento unchanged, before the rounding
        ' applied below.
        C_Inquadramento.GiorniTotPreruolo = AnniPreruolo * 360 + MesiPreruolo * 30 + GiorniPreruolo
        C_Inquadramento.GiorniTotMilitare = AnniMilitare * 360 + MesiMilitare * 30 + GiorniMilitare
        C_Inquadramento.DataRichiestaRicostruzioneCarriera = _DataRichiestaRicostruzioneCarriera
        C_Inquadramento.CodiceMansione = _CodiceMansioneImmissione
        If C_Inquadramento.CalcoloEffettuato = False Then
            _DatoCarriera = "Ricostruzionecarriera Non effettuata"
            Return False
        End If

        CodMans = _CodiceMansioneImmissione
        ' Leftover days round to a full month when above 15 and are dropped otherwise.
        If GiorniPreruolo > 15 Then GiorniPreruolo = 30 Else GiorniPreruolo = 0
        GiorniTotaliAssegnati = AnniPreruolo * 360 + MesiPreruolo * 30 + GiorniPreruolo
        ' Totals below 0 or above 15000 days stop the calculation with a warning.
        If GiorniTotaliAssegnati < 0 Or GiorniTotaliAssegnati > 15000 Then

            MsgBox("Possibili errori nel preruolo", MsgBoxStyle.Critical, "Attenzione")
            Return False

        End If

        NomeMansione = ""
        TipoMansione = ""

        NewDataCalcolo = _DataRichiestaRicostruzioneCarriera

        Call DatiMansione(CodMans, NomeMansione, OrarioMansione, TipoMansione)
        GiorniPreRuoloEff = 0

        ' The valid share is computed first; once it reaches the days that complete seniority for
        ' the mansion, the whole pre-role counts.
        ValutaPeriodoPreruolo(GiorniTotaliAssegnati, GiorniPreRuoloEff)
        If GiorniPreRuoloEff >= GiorniCompletaAnzianita(CodMans) Then GiorniPreRuoloEff = GiorniTotaliAssegnati
        ' Rounds to whole 30-day months with a remainder above 14 going up; e.g. 995 days become
        ' 990 and 1005 become 1020.
        If GiorniPreRuoloEff Mod 30 > 14 Then
            GiorniPreRuoloEff = GiorniPreRuoloEff + 30 - GiorniPreRuoloEff Mod 30
        Else
            GiorniPreRuoloEff = GiorniPreRuoloEff - GiorniPreRuoloEff Mod 30
        End If

        DividiGiorni(GiorniPreRuoloEff, AnniPreRuoloGiur, MesiPreRuoloGiur, GiorniPreRuoloGiur)

        ' What the valid share leaves out becomes the economic pre-role.
        GiorniPreruoloResiduo = GiorniTotaliAssegnati - GiorniPreRuoloEff
        DividiGiorni(GiorniPreruoloResiduo, AnniPreRuoloEcon, MesiPreRuoloEcon, GiorniPreRuoloEcon)

        Giornipreruolomancanti = GiorniPreruoloResiduo

        ' aggiunta degli anni militari
        GiorniMilitareTot = AnniMilitare * 360 + MesiMilitare * 30 + GiorniMilitare
        ' Military days get the same month rounding as the pre-role.
        If GiorniMilitareTot Mod 30 > 14 Then
            GiorniMilitareTot = GiorniMilitareTot + 30 - GiorniMilitareTot Mod 30
        Else
            GiorniMilitareTot = GiorniMilitareTot - GiorniMilitareTot Mod 30
        End If

        ' The legal total is military plus valid pre-role days, and it is also split into
        ' AnniTotale, MesiTotale and GiorniTotale.
        GiorniRuoloComp = GiorniMilitareTot + GiorniPreRuoloEff
        DividiGiorni(GiorniRuoloComp, AnniTotale, MesiTotale, GiorniTotale)

        GiorniTot = GiorniRuoloComp + Giornipreruolomancanti
        GiorniPreruoloEconomici = Giornipreruolomancanti
        Anni = 0
        Mesi = 0
        Giorni = 0

        Classe = ""
        ScattiRicostruzioneCarriera = 0
        MesiMancTot = 0
        MesiManCEcon = 0
        MesiMancanti = 0
        AnniPermanenzaClasse = 0
        Classeimmissione = 0

        ' The starting class depends on the date: before 1981 the class is -1, up to 1995
        ' CalcolaPosizStipGiorni is used, later ClasseStipendioGiorni.
        If NewDataCalcolo < DateSerial(1981, 1, 1) Then

            Classe = "Anteriore 1981"
            AnnoClasse = -1

        ElseIf NewDataCalcolo <= #12/31/1995# Then
            Status = 0
            Call CalcolaPosizStipGiorni(NewDataCalcolo, GiorniTot, Giornipreruolomancanti, CodMans, AnniAssegnatiRicostruzione,
                                               ClasseAssegnataRicostruzione, ScattiRicostruzioneCarriera, MesiMancTot,
                                               MesiManCEcon, DataProssimoCambio)
            If Status = -1 Then Classe = "Calcolo non fatto"
        Else
            AnnoClasse = ClasseStipendioGiorni(NewDataCalcolo, GiorniTot, Giornipreruolomancanti, CodMans, MesiMancanti,
                                                    AnniPermanenzaClasse, Classeimmissione, ClasseAssegnataRicostruzione)
        End If

        DataConfermaRicostruzione = NewDataCalcolo

        CodMotivazione = 170
        AnniGiuridici = 0
        MesiGiuridici = 0
        GiorniGiuridici = 0
        AnniEconomici = 0
        Adpersonam = 0

        DividiGiorni(GiorniRuoloComp, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
        DividiGiorni(GiorniPreruoloEconomici, AnniEconomici, MesiEconomici, Giorni)

        Call SalvaCarrieraRuolo(TabellaDati, _DataRichiestaRicostruzioneCarriera, CodMans, AnnoClasse,
                                        ClasseAssegnataRicostruzione, AnniGiuridici, MesiGiuridici,
                                        GiorniGiuridici, AnniEconomici, MesiEconomici, OrarioMansione,
                                        ScattiRicostruzioneCarriera, Adpersonam, CodMotivazione)

        I = 0
        ' The calculation date is only used for the 1981 check below; the walk itself starts from
        ' the request date.
        DataCorrente = _DataCalcoloRicostruzioneCarriera

        If _DataRichiestaRicostruzioneCarriera > #12/31/1995# Then
            ' For requests after 1995 the running total is legal plus economic days, and the walk
            ' starts at the request date.
            GiorniCorrenti = GiorniRuoloComp + Giornipreruolomancanti
            DataCorrente = NewDataCalcolo
        Else

            ' inizio dei calcoli per le date successive a quella di datacorrente 
            CodMotivazione = 4
            If DataCorrente < DateValue("01/01/1981") Then

                Call MsgBar("La data di calcolo iniziale è il 1981")
                DataCorrente = DateValue("01/01/1981")
                DiffDate(_DataRichiestaRicostruzioneCarriera, DataCorrente, AnniDiff, MesiDiff, GiorniDiff)
                GiorniCorrenti = GiorniCorrenti + GiorniDiff + AnniDiff * 12 * 30 + MesiDiff * 30
                CodMotivazione = 141
            End If

            GiorniCorrenti = GiorniCorrenti + GiorniTot
            DataCorrente = NewDataCalcolo
            ' Same capped stepping to 31 Dec 1995 as in CalcolaRicostruzioneCarrieraSenzaRuolo,
            ' with the total kept in GiorniCorrenti and the economic pool in
            ' Giornipreruolomancanti.
            While DataCorrente < #12/31/1995#.AddDays(1)

                I = I + 1
                If I = 1000 Then
                    MsgBox("ERRORE: i calcoli sono errati (precedenti 95)", MsgBoxStyle.Critical, "Attenzione")
                    Exit While
                End If
                If DataCorrente >= #12/31/1995# Then Exit While
                If MesiMancTot <= 0 Then Exit While

                If MesiManCEcon > 0 And MesiManCEcon < MesiMancTot Then
                    MesiMancanti = MesiManCEcon
                    CodMotivazione = 110
                Else
                    MesiMancanti = MesiMancTot
                    CodMotivazione = 109
                End If

                DataProssimoCambio = DateAdd("m", MesiMancanti, DataCorrente)
                CodMotivazione = 137
                If DataProssimoCambio > #12/31/1995# Then
                    DataProssimoCambio = #12/31/1995#
                    DiffDate(DataCorrente, DataProssimoCambio, AnniDiff, MesiDiff, GiorniDiff)
                    If GiorniDiff > 15 Then
                        MesiMancanti = AnniDiff * 12 + MesiDiff + 1
                    Else
                        MesiMancanti = AnniDiff * 12 + MesiDiff
                    End If

                    CodMotivazione = 109
                End If
                GiorniMancantiStipendiali = MesiMancanti * 30
                GiorniCorrenti = GiorniCorrenti + GiorniMancantiStipendiali

                DataCorrente = DataProssimoCambio

                Status = 0
                Call CalcolaPosizStipGiorni(DataCorrente, GiorniCorrenti, Giornipreruolomancanti, CodMans,
                            AnnoClasse, Classe, ScattiRicostruzioneCarriera, MesiMancTot, MesiManCEcon,
                            DataProssimoCambio)

                If Status = -1 Then Classe = "calcolo non fatto"

                DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                DividiGiorni(Giornipreruolomancanti, AnniEconomici, MesiEconomici, Giorni)
                Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe,
                                        AnniGiuridici, MesiGiuridici, GiorniGiuridici, AnniEconomici,
                                        MesiEconomici, OrarioMansione, ScattiRicostruzioneCarriera, Adpersonam,
                                        CodMotivazione)

            End While
        End If
        CKStipendiale = True

        If DataCorrente = #12/31/1995# Then

            ' inizializzazione dei dati
            GiorniMancantiMIP = 0
            GiorniMancantiStipendiali = 0
            GiorniMancantiFunzione = 0
            ' GiorniCorrenti is set to 0 here, so MeseCorrente below is 0 when passed to
            ' Inquadramento96.
            GiorniCorrenti = GiorniMancantiStipendiali
            Scatti96 = 0
            ScattiRicostruzioneCarriera = 0

            MesiPreruoloEcon96 = Giornipreruolomancanti \ 30

            MeseMatricola = MesiEconomici + AnniEconomici * 12
            DataCorrente = #12/31/1995#.AddDays(1)

            MeseCorrente = GiorniCorrenti \ 30

            If GiorniCorrenti Mod 30 > 15 Then MeseCorrente += 1

            Dim RiaComp As DataRow
            Dim AnnoClasse96 As Integer
            Dim NumeroAnni96 As Integer

            DsInquadramenti.Tables("Inquadro96").Clear()
            RiaComp = DsInquadramenti.Tables("Inquadro96").Rows.Add()
            Call Inquadramento96(CodMans, CodMans, MeseCorrente, MeseMatricola, MeseCorrente, RiaComp)
            AnnoClasse96 = RiaComp("Classe96")
            NumeroAnni96 = RiaComp("AnniMancanti")
            AnniPermanenzaClasse = RiaComp("Anninellaclasse")


            ' The total is rebuilt from the 1996 class plus years in class at 360 days each, and
            ' the economic pool is cleared.
            GiorniCorrenti = (AnnoClasse96 + AnniPermanenzaClasse) * 30 * 12

            Giornipreruolomancanti = 0

            If Not IsNothing(RiaComp) Then
                AnnoClasse = RiaComp("AnnoClasse96Assegnata")
                Adpersonam = RiaComp("AdpersonaAnnuale") \ 12
                Classe = RiaComp("NomeClasse96Assegnata")
                AnniDiff = 0
                MesiDiff = 0

                CodMotivazione = 110


                DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, Anni, Mesi, Giorni)
                Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe, Anni, Mesi, Giorni, AnniEconomici, MesiEconomici, OrarioMansione, Scatti96, Adpersonam, CodMotivazione)

                ' The 1996 and 1997 rates each add a row with a monthly share of the rate and 30
                ' days per elapsed month.
                If RiaComp("Rateo96Annuale") > 0 Then
                    CodMotivazione = 139
                    Mesi = DateDiff("m", DataCorrente, DateSerial(1996, 7, 1))
                    GiorniCorrenti = GiorniCorrenti + Mesi * 30
                    Adpersonam = Adpersonam + RiaComp("Rateo96Annuale") \ 12
                    DataCorrente = DateSerial(1996, 7, 1)
                    DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, Anni, Mesi, Giorni)
                    Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe, Anni, Mesi, Giorni, AnniEconomici, MesiEconomici, OrarioMansione, Scatti96, Adpersonam, CodMotivazione)
                End If

                If RiaComp("Rateo97Annuale") > 0 Then
                    CodMotivazione = 140
                    Mesi = DateDiff("m", DataCorrente, DateSerial(1997, 1, 1))
                    DataCorrente = DateSerial(1997, 1, 1)

                    Adpersonam = Adpersonam + RiaComp("Rateo97Annuale") \ 12
                    GiorniCorrenti = GiorniCorrenti + Mesi * 30
                    DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, Anni, Mesi, Giorni)
                    Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe, Anni, Mesi, Giorni, AnniEconomici, MesiEconomici, OrarioMansione, Scatti96, Adpersonam, CodMotivazione)
                End If
                ' Days to the next change are added minus one, as in the main reconstruction.
                DataProssimoCambio = RiaComp("DataProssimoCambio")
                DiffDate(DataCorrente, DataProssimoCambio, AnniDiff, MesiDiff, GiorniDiff)
                GiorniDiff -= 1
                GiorniCorrenti = GiorniCorrenti + AnniDiff * 360 + MesiDiff * 30 + GiorniDiff
                CodMotivazione = 137

                Adpersonam = 0
                DataCorrente = DataProssimoCambio
                MesiMancanti = 0

            End If
        End If

        I = 0
        Do
            Scatto = 0
            I += 1
            ' Same 50-pass limit for the post-1995 walk.
            If I = 50 Then
                MsgBox("ERRORE: i calcoli sono errati (dopo 95)", MsgBoxStyle.Critical, "Attenzione")
                Exit Do
            End If

            If CodMotivazione = 115 Then
                DataCorrente = DateSerial(2000, 9, 1)
                RifNumAnno = 3
                CodBase = 12
                DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, AnniGiuridici, MesiGiuridici, GiorniGiuridici)

                DividiGiorni(Giornipreruolomancanti, AnniEconomici, MesiEconomici, Giorni)
                Annocorrente = MesiGiuridici + AnniGiuridici * 12

                GiorniRuolo = GiorniGiuridici
                DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                DividiGiorni(Giornipreruolomancanti, AnniEconomici, MesiEconomici, Giorni)
                GiorniMancantiMIP = AnniEconomici * 12 + MesiEconomici

                DsInquadramenti.Tables("InquadroDSGA").Clear()
                Riga = DsInquadramenti.Tables("InquadroDSGA").NewRow

                ' InquadramentoDSGA is called here without the final 0 argument passed in the main
                ' reconstruction.
                Call InquadramentoDSGA(Annocorrente, GiorniRuolo, GiorniMancantiMIP, Giorni, RifNumAnno,
                                       CodBase, DataCorrente, Riga)

                AnnoClasse = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("ClasseDirInf")
                Adpersonam = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AdPersona")

                GiorniCorrenti = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("GiorniTot")
                GiorniCorrenti += DsInquadramenti.Tables("InquadroDSGA").Rows(0)("MesiTot") * 30
                GiorniCorrenti += DsInquadramenti.Tables("InquadroDSGA").Rows(0)("AnniTot") * 360
                DividiGiorni(GiorniCorrenti - Giornipreruolomancanti, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
                Classe = "NN"


                Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe,
                                         AnniGiuridici, MesiGiuridici, GiorniGiuridici, AnniEconomici, MesiEconomici,
                                         OrarioMansione, Scatto, Adpersonam, CodMotivazione)
                CodMotivazione = 137
                Adpersonam = 0
                DataProssimoCambio = DsInquadramenti.Tables("InquadroDSGA").Rows(0)("DataProssimocambio")
                MesiMancanti = DateDiff("m", DataCorrente, DataProssimoCambio)
                GiorniCorrenti += MesiMancanti * 30
                DataCorrente = DataProssimoCambio
                CodMans = 12

            ElseIf CodMans = 3 And DataCorrente > DateSerial(2000, 9, 1) Then
                ' quando  l'inizio di nuovo anno cambia la classe?

                DiffDate(DateSerial(2000, 8, 31), DataCorrente, AnniDiff, MesiDiff, GiorniDiff)
                ' Elapsed days after 31 Aug 2000 are removed from the total and from the economic
                ' pool (floored at 0) before the 31 Aug row.
                Temp = (AnniDiff * 12 * 30) + (MesiDiff * 30) + GiorniDiff
                GiorniCorrenti = GiorniCorrenti - Temp
                Giornipreruolomancanti = Giornipreruolomancanti - Temp
                If Giornipreruolomancanti < 0 Then Giornipreruolomancanti = 0
                DataCorrente = DateSerial(2000, 8, 31)
                CodMotivazione = 114
            End If

            ' Pool saved before the class lookup, so the row split and the motivation-7 check use
            ' the days held before the call.
            Temp = Giornipreruolomancanti

            AnnoClasse = ClasseStipendioGiorni(DataCorrente, GiorniCorrenti, Giornipreruolomancanti, CodMans,
                                 MesiMancanti, AnniPermanenzaClasse, Classeimmissione, Classe)
            DividiGiorni(GiorniCorrenti - Temp, AnniGiuridici, MesiGiuridici, GiorniGiuridici)
            DividiGiorni(Temp, AnniEconomici, MesiEconomici, Giorni)

            Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe,
                                    AnniGiuridici, MesiGiuridici, GiorniGiuridici, AnniEconomici,
                                    MesiEconomici, OrarioMansione, Scatto, Adpersonam, CodMotivazione)
            Status = 0
            If Temp > 0 And Giornipreruolomancanti = 0 Then
                CodMotivazione = 7
                DividiGiorni(GiorniCorrenti, AnniGiuridici, MesiGiuridici, GiorniGiuridici)

                Call SalvaCarrieraRuolo(TabellaDati, DataCorrente, CodMans, AnnoClasse, Classe,
                                         AnniGiuridici, MesiGiuridici, GiorniGiuridici, 0, 0, OrarioMansione,
                                         Scatto, Adpersonam, CodMotivazione)
            End If
            ' Class year 35 ends the walk, as in the main reconstruction.
            If Val(AnnoClasse) >= 35 Then Exit Do
            If Status < 0 Then Exit Do

            If CodMotivazione = 114 Then
                DataProssimoCambio = DateSerial(2000, 9, 1)
                GiorniCorrenti += 1
                MesiMancanti = 0

                CodMotivazione = 115

            Else
                DataProssimoCambio = DateAdd("m", MesiMancanti, DataCorrente)
                CodMotivazione = 137
                ' The first change from 1 Jan 2013 on is pushed one year, only once per run.
                If DataProssimoCambio >= DateSerial(2013, 1, 1) And CKStipendiale = True Then
                    DataProssimoCambio = DataProssimoCambio.AddYears(1)
                    CKStipendiale = False
                End If

            End If

            DataCorrente = DataProssimoCambio

            GiorniMancantiStipendiali = MesiMancanti * 30
            GiorniCorrenti += GiorniMancantiStipendiali
            DividiGiorni(GiorniCorrenti, Anni, Mesi, Giorni)

        Loop

        Return True

    End Function
End Class
