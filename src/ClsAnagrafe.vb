''' <summary>
''' Holds one worker's personal and family data together with the month and year for a salary
''' calculation, and keeps a first-of-month calculation date in step with those two values. Setting
''' CodiceDipende hands the code to the Carriera object. It then looks up a date in the
''' DsArchivi.DateCarriera table and stores that date on Carriera. TxDataCorrente forwards a
''' converted date to the Eta calculator. The private lookup functions query the shared DataTables
''' with Select filters and report through ByRef arguments whether a date was found.
''' </summary>
Public Class ClsAnagrafe
    Dim Eta As New ClsEta   ' Calcola età

    Friend Carriera As New ClsCarrieraDocentiReligione       ' Carriera Book "Docenti di religione" Soggetto se stesso
    ''' <summary>
    ''' Fallback date assigned whenever a string cannot be converted to a date. It must stay
    ''' declared above _DataNascita and _DataSucessiva, because field initializers run in
    ''' declaration order.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    Dim _DatoErrore As String = "Anagrafe: "    ' Iniziale di classe
    '
    ' Fiel dei dati Utili 
    '
    Friend CalcoloEffettuato As Boolean = False ' Test sul calcolo effettuto

    ' Dati Ricevuti
    Friend ValoreErrato As Integer = -2300
    ''' <summary>
    ''' Starts empty; only _DatoErrore carries the "Anagrafe: " prefix.
    ''' </summary>
    Friend DatoErrore As String = ""
    Friend Cognome As String          ' Cognome interessato
    Friend Nome As String               ' Nome

    Friend NumeroFamiliari As Integer = 0
    Friend NumeroFigliMag3 As Integer = 0
    Friend NumeroFigliMin3 As Integer = 0
    Friend NumeroAltriFam As Integer = 0
    Friend Domicilio As String         ' Domicilio
    Friend CodiceComuneNasc As String
    Friend NomeComuneNasc As String
    Friend SiglaComuneNasc As String
    Friend CAPComuneNasc As String
    Friend CodiceComuneRes As String
    Friend CodiceFiscale As String      ' Codice Fiscale
    Friend OrfanoGuerra As Boolean = False
    ''' <summary>
    ''' Stored as Integer behind the String property DatoConiuge, so every get and set goes through
    ''' an implicit conversion.
    ''' </summary>
    Dim _DatoConiuge As Integer = 1

    ' Alfanumerici
    Dim _Sesso As String = "M"
    Dim _DataNascita As Date = DataErrata
    Dim _DataSucessiva As Date = DataErrata
    Dim _CodiceDipende As String = "Nessuno"

    ''' <summary>
    ''' Defaults to the current month and year, so _DataCalcoloStipendio starts on the first day of
    ''' the current month.
    ''' </summary>
    Dim _MeseCalcoloStipendio As Integer = Date.Today.Month
    Dim _AnnoCalcoloStipendio As Integer = Date.Today.Year
    Dim _DataCalcoloStipendio As Date = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)

    Dim _OrarioSvolto As Integer = 0
    Dim _Orariomansione As Integer = 0
    Dim _OreAggiuntive As Integer
    Dim _RapportoOre As Single = 1

    ' Variabili Temporanee
    Friend EtaDomanda As Integer = ValoreErrato
    Friend EtaAnni As Integer = ValoreErrato
    Friend EtaMesi As Integer = ValoreErrato
    Friend EtaGiorni As Integer = ValoreErrato

    ' Controllo calcoli online classi
    Friend EtaAnniFineAnno As Integer = 0
    Friend EtaMesiFineAnno As Integer = 0
    Friend EtaGiorniFineAnno As Integer = 0

    ''' <summary>
    ''' Copy of _DataCalcoloStipendio that the month and year setters refresh together with it.
    ''' </summary>
    Friend DataCalcoloStipendio As Date = _DataCalcoloStipendio

    Friend WriteOnly Property TxDataCorrente() As String
        Set(value As String)
            Try
                ' The String is implicitly converted to Date. A failed conversion falls back to
                ' DataErrata, and Eta receives whichever value results.
                _DataSucessiva = value
            Catch ex As Exception
                _DataSucessiva = DataErrata
            End Try
            Eta.DataSuccessiva = _DataSucessiva
        End Set
    End Property
    Friend Property MeseCalcoloStipendio() As Integer
        Get
            Return _MeseCalcoloStipendio
        End Get
        Set(value As Integer)
            _MeseCalcoloStipendio = value
            ' DateSerial normalises out-of-range months: month 13 of year 2010 yields 1 January
            ' 2011, and month 0 yields 1 December of the previous year.
            _DataCalcoloStipendio = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)
            DataCalcoloStipendio = _DataCalcoloStipendio
        End Set
    End Property
    Friend Property AnnoCalcoloStipendio() As Integer
        Get
            ' Converts to String and back to Integer implicitly, so the caller gets the stored
            ' year unchanged.
            Return _AnnoCalcoloStipendio.ToString
        End Get
        Set(value As Integer)
            _AnnoCalcoloStipendio = value
            _DataCalcoloStipendio = DateSerial(_AnnoCalcoloStipendio, _MeseCalcoloStipendio, 1)
            DataCalcoloStipendio = _DataCalcoloStipendio
        End Set
    End Property
    Friend Property OrarioSvolto As Integer
        Get
            Return _OrarioSvolto
        End Get
        Set(value As Integer)
            _OrarioSvolto = value
        End Set
    End Property
    Friend Property CodiceDipende() As String
        Get
            Return _CodiceDipende
        End Get
        Set(value As String)
            _CodiceDipende = value
            ' Carriera receives the code before the lookup, so it is updated even if the lookup
            ' fails.
            Carriera.CodiceDipende = _CodiceDipende
            Try
                Dim DataTrovata As Date
                Dim Fornita As String
                TrovaDataRichiestaRicostruzione(_CodiceDipende, DataTrovata, Fornita)
                ' If no row matches, DataTrovata keeps the default Date value, and that value's
                ' short date string is stored.
                Carriera.DataRichiestaRicostruzioneCarriera = DataTrovata.ToShortDateString
            Catch ex As Exception
                MostraErrore(ex, "Errore")
            End Try
        End Set
    End Property
    Friend Property DatoConiuge As String
        Get
            Return _DatoConiuge
        End Get
        Set(value As String)
            _DatoConiuge = value
        End Set
    End Property
    Friend Property Sesso As String
        Get
            Return _Sesso
        End Get
        Set(value As String)
            _Sesso = value
        End Set
    End Property
    Friend Property DataNascita As String
        Get
            Return _DataNascita.ToShortDateString
        End Get
        Set(value As String)
            Try
                ' Only strings of exactly 10 characters are converted. Other lengths keep the
                ' previous value, while a 10-character string that fails conversion resets it to
                ' DataErrata.
                If value.Length = 10 Then _DataNascita = value
            Catch ex As Exception
                _DataNascita = DataErrata
            End Try
        End Set
    End Property
    Private Function TrovaDataRichiestaRicostruzione(CodiceDipende As String, ByRef DataTrovata As Date, ByRef Fornita As String) As Boolean
        Try
            Dim Riga() As DataRow
            ' Without wildcards in CodiceDipende, the LIKE filter acts as an exact match on the
            ' worker code, and rows are also limited to motivation code 170.
            Riga = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore like '" & CodiceDipende & "' and CodiceMotivazione = '" & "170" & "'")
            ' Entro solo se trovo l'informazione
            If Riga.Length > 0 Then
                ' No sort order is given, so the first matching row supplies the date.
                DataTrovata = Riga(0)("DataCorrente")
                Fornita = "F"
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova Data Titolo")
            Return False
        End Try
    End Function

    Private Function TrovaDataInizioPossessoTitolo(CodiceDipende As String, CodiceMansione As Integer, ByRef DataTitolo As Date, ByRef Fornita As String) As Boolean
        Dim CodiceConseTitolo As Integer = 171
        ' Far-future starting value, so any date found later is earlier and replaces it.
        DataTitolo = DateSerial(3000, 1, 1)
        ' Mansione 22 switches the searched motivation code from 171 to 172.
        If CodiceMansione = 22 Then
            CodiceConseTitolo = 172
        End If
        Fornita = "N"
        ' Dalla carriera del lavoratore rilevo la data dove viene indicato il possesso titolo
        Try
            Dim Riga() As DataRow
            Riga = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore like '" & CodiceDipende & "' and CodiceMotivazione = '" & CodiceConseTitolo & "'")
            ' Entro solo se trovo l'informazione
            If Riga.Length > 0 Then
                DataTitolo = Riga(0)("DataCorrente")
                ' The supplied date is written onto the Carriera of the application-wide
                ' VbAvvioCarriera.C_Anagrafe instance, not necessarily onto this one.
                VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloFornita = DataTitolo
                Fornita = "F"
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova Data Titolo")
            Return False
        End Try
        Try

            ' Devo interrogare l'archivio dove vengono immagazzinate le finestre temporali accadute
            ' Carriera book Docenti di Religione
            Dim Riga() As DataRow
            ' Ascending sort on CodiceAnno makes Riga(0) the earliest year flagged with the title.
            Riga = VbAvvioCarriera.DsArchivi.DatiUtiliPreruoloReligione.Select("CodiceLavoratore like '" & CodiceDipende & "' and Possessotitolo = 'TRUE'", "CodiceAnno ASC")
            ' Entro solo se trovo l'informazione
            If Riga.Length > 0 Then
                Dim Anno As Integer = Int(Riga(0)("CodiceAnno").ToString)
                ' The year maps to 1 September: CodiceAnno 2003 gives DateSerial(2003, 9, 1),
                ' which wins if it is earlier than the career date.
                Dim Temp As Date = DateSerial(Anno, 9, 1)
                If Temp < DataTitolo Then DataTitolo = Temp
                VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloRilevata = Temp
                ' "C" replaces "F" whenever this source has a row, even when the career date
                ' stayed the earlier one.
                Fornita = "C"
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova Data Titolo")
            Return False
        End Try
        ' RECUPERO ANTE RECA.
        If Fornita = "N" Then
            Return False
        End If
        Return True

    End Function
End Class
