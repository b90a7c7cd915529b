' Builds an employee's career and pay history in shared datasets, then derives monthly and
' single-month salaries from it. AggiornaCarriera copies the selected employee's rows from
' CarrieraRuoloReligione into DatiCarriera. CalcolaRiepilogoStipendi turns those into
' RiepilogoImportiStipendi rows and adds dated placeholder rows for pay-table changes through
' AggiornaDateInTabellaStipendiSet. It then fills the placeholders by carrying the latest career
' values forward and prices every row with annual amounts. CalcolaStipendiMensili and
' CalcolaStipendio both read that priced summary: the first spreads it over calendar months in
' ImportiStipendiMensili, the second builds one StipendioMese row for
' C_Anagrafe.DataCalcoloStipendio. Each step reads the table filled by the previous one, so they
' must run in that order, all sharing DsCalcoli, DsStipendi and the employee selected in
' C_Anagrafe.
Option Strict Off
Option Explicit On
Module VbCarriera

    ''' <summary>
    ''' Reports success unconditionally; it reads and changes no shared state.
    ''' </summary>
    Public Function AbakAggiornaDatiCalcolati() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Rebuilds DsCalcoli.DatiCarriera in ascending date order from the CarrieraRuoloReligione rows
    ''' of the employee selected in C_Anagrafe. Returns False when no employee is selected or the
    ''' employee has no career rows. CalcolaRiepilogoStipendi needs the rows this produces.
    ''' </summary>
    Function AggiornaCarriera(ByVal DatiCarriera As DataTable) As Boolean
        ''= = = = = Cerca  date per stampare Stipendi
        On Error GoTo L0
        Dim v_Anag As String
        Dim v_DaCalcolare As String
        Dim v_Stip As Integer
        Dim v_Data As Date
        Dim v_MensilitaRiduz As Decimal
        Dim ImportoRidotto As Decimal

        Dim CodiceLavoratore As String
        Dim Filtro As String
        Dim imp As Integer
        Dim TrovaCalcola() As DataRow

        ' 20/02 prima di partire devo riempire la DataTable nuova
        Dim DrCarr As DataRow, DR2 As DataRow
        Dim x As String = "Aggiorna Carriera "
        Dim y As Short = 1
        Dim T As Integer

        MsgBar(x, y)

        ' Cleared first so that repeated calls rebuild the table instead of appending a second
        ' copy of the career.
        DsCalcoli.DatiCarriera.Clear()
        FlagCalcolaCarriera = 0

        T = 1
        ' ControllaCongruenzaValori sets T to 0 when it returns True and to 2 when it returns
        ' False, so the second check stops the run only if an error code was written.
        If ControllaCongruenzaValori(T) = False Then
            Return False
        End If

        If T > 0 Then
            Return False
        End If

        v_Anag = C_Anagrafe.CodiceDipende
        v_DaCalcolare = C_Anagrafe.Carriera.CodiceMansioneImmissione
        v_MensilitaRiduz = 0
        ImportoRidotto = 0
        v_Data = #12/31/1995#.AddDays(1)

        ' Sorting the default view lets readers that go through DatiCarriera.DefaultView see the
        ' rows by date; the sorted Select below also inserts them in that order.
        DsCalcoli.Tables("DatiCarriera").DefaultView.Sort = "DataCorrente Asc"

        ' With no wildcard in the employee code, LIKE matches that exact code; the code is placed
        ' between single quotes in the filter text.
        Filtro = "codicelavoratore like '" & v_Anag & "'"
        Dim OrSort As String = " datacorrente  ASC"
        ' The sort argument of Select returns the matching rows by ascending DataCorrente, so
        ' DatiCarriera is filled in date order.
        TrovaCalcola = DsCalcoli.Tables("CarrieraRuoloReligione").Select(Filtro, OrSort)
        If TrovaCalcola.Length > 0 Then
            For Each DrCarr In TrovaCalcola
                'Lancio la query  per mettere  le date in una tabella
                DR2 = DsCalcoli.Tables("DatiCarriera").NewRow()
                ' A null motivation is stored as 100. CompletaDatiInRiepilogoImporti treats codes
                ' of 100 and above as rows that bring their own career values, so such rows are
                ' never overwritten by carried-forward values.
                If Not DrCarr.IsNull("CodiceMotivazione") Then
                    imp = DrCarr.Item("CodiceMotivazione")
                Else
                    imp = 100
                End If
                DR2.Item("CodiceLavoratore") = DrCarr.Item("CodiceLavoratore")
                DR2.Item("CodiceMotivazione") = imp
                ' The description is looked up from the numeric code, so DatiCarriera carries both
                ' the code and its text.
                DR2.Item("C_Motivazione") = TrovaNomeMotivazione(imp)
                DR2.Item("CodiceMansioneStipendio") = DrCarr.Item("CodiceMansioneStipendio")
                DR2.Item("CodiceMansioneFunzione") = DrCarr.Item("CodiceMansioneFunzione")
                DR2.Item("DataCorrente") = DrCarr.Item("DataCorrente")
                DR2.Item("NomeClasseStip") = DrCarr.Item("NomeClasseStip")
                DR2.Item("AnnoClasseStip") = DrCarr.Item("AnnoClasseStip")
                DR2.Item("ScattoStip") = DrCarr.Item("ScattoStip")
                DR2.Item("C_MansioneStipendio") = DrCarr.Item("C_MansioneStipendio")
                DR2.Item("C_MansioneFunzione") = DrCarr.Item("C_MansioneFunzione")

                DR2.Item("OreFatte") = DrCarr.Item("OreFatte")
                DR2.Item("OreMansione") = DrCarr.Item("OreMansione")
                DR2.Item("OreAggiuntive") = DrCarr.Item("OreAggiuntive")
                DsCalcoli.Tables("DatiCarriera").Rows.Add(DR2)
                ' AcceptChanges after each Add commits the new row at once, so the table holds no
                ' pending additions after the loop.
                DsCalcoli.Tables("DatiCarriera").AcceptChanges()


            Next
        Else

            ' With no career rows the table stays empty, and CalcolaRiepilogoStipendi would then
            ' stop with its own missing-career message.
            x = "Aggiorna Carriera - E' necessario inserire i servizi utili allo Stipendio, "
            y = 0
            MsgBar(x, y)
            Return False
        End If
        Return True
' Target of On Error GoTo L0; Resume Next continues at the statement after the one that failed.
L0:     ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Returns DataInizio of the first AnniScolastici row whose CodiceAnno equals Anno. With no
    ''' match it returns Nothing, which for a Date is its default value. Anno is placed between
    ''' quotes in the filter text and is not changed despite ByRef.
    ''' </summary>
    Function TrovaDataInizioAnno(ByRef Anno As String) As Date
        Dim DrAnniScol() As DataRow
        DrAnniScol = DsArchivi.AnniScolastici.Select("CodiceAnno = '" & Anno & "'")
        If DrAnniScol.Length > 0 Then
            Return DrAnniScol(0).Item("DataInizio")
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Moves from position FasciaIniziale one step up (TipoRicerca 1) or down (2) in the
    ''' PosizioniRetributive grid of the period. It shifts DataIniziale by the difference between
    ''' the two positions, counted in years. For example, a date of 1 Mar 2000 at position 3, with
    ''' the next grid position 8, gives FasciaTrovata 8 and DataTrovata 1 Mar 2005. Invalid input or
    ''' a position missing from the grid shows a MsgBar message and returns False, and the outputs
    ''' are written only on True.
    ''' </summary>
    Function TrovaFasciaStipendio(ByVal TipoRicerca As Integer, ByVal CodiceMansione As Integer, ByVal FasciaIniziale As Integer, ByVal DataIniziale As Date, ByRef FasciaTrovata As Integer, ByRef DataTrovata As Date, Optional ByRef Stato As Integer = 0) As Boolean
        ' CERCA SULLA TABELLA STIPENDI LA FASCIA CON LA DATA DI
        ' INIZIO PIU' VICINA A QUELLA IMPOSTATA
        ' TipoRicerca:  1 =  ------> scatto superiore
        ' TipoRicerca:  2 =  ------> scatto precedente
        ' FasciaTrovata  : Restituisce la fascia stipendio corrispondente alla data
        ' DataTrovata    : Restituisce la data corrispondente nella fascia corrispondente

        Dim Ann As Integer
        Dim app As Integer
        Dim Filtro As String
        Dim AnnoDiOgginett As Integer
        Dim MeseDiOgginett As Integer
        Dim GiornoDiOgginett As Integer
        Dim Livello As Integer
        Dim x As String
        Dim y As Short

        If IsDate(DataIniziale) = False Then
            x = "TrovaFasciaStip: Data errata "
            y = 0
            MsgBar(x, y)
            Return False
        End If


        ' Dates before 1950 are rejected, as is exactly 1 Jan 1996, the day after the 1995
        ' boundary the grids are split on below.
        If Year(DataIniziale) < 1950 Then
            x = "TrovaFasciaStip: Anno non valido "
            y = 0
            MsgBar(x, y)
            Return False
        End If

        If DataIniziale = #12/31/1995#.AddDays(1) Then
            x = "TrovaFasciaStip: Per questa data impossibile il calcolo"
            y = 0
            MsgBar(x, y)
            Return False
        End If

        ' Only codes 1 to 100 pass, so LivelloStipendio below is called only for those.
        If CodiceMansione <= 0 Or CodiceMansione > 100 Then
            x = "TrovaFasciaStip: Mansione non valida"
            y = 0
            MsgBar(x, y)
            Return False
        End If

        AnnoDiOgginett = DataIniziale.Year
        MeseDiOgginett = DataIniziale.Month
        GiornoDiOgginett = DataIniziale.Day

        ' At the lowest position, a downward search shows a message and returns the inputs
        ' unchanged with True.
        If FasciaIniziale = 0 And TipoRicerca = 2 Then
            x = "TrovaFasciaStip: Si è già alla fascia più bassa"
            y = 0
            MsgBar(x, y)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        End If
        ' The top position is 35 for years after 1995 and 40 for years before it. A year of
        ' exactly 1995 takes neither shortcut and goes on to the grid lookup.
        If AnnoDiOgginett > 1995 And FasciaIniziale = 35 And TipoRicerca = 1 Then
            x = "TrovaFasciaStip: Si è già alla fascia più alta"
            y = 0
            MsgBar(x, y)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        End If
        If AnnoDiOgginett < 1995 And FasciaIniziale = 40 And TipoRicerca = 1 Then
            x = "TrovaFasciaStip: Si è già alla fascia più alta"
            y = 0
            MsgBar(x, y)
            DataTrovata = DataIniziale
            FasciaTrovata = FasciaIniziale
            Return True
        End If

        Livello = LivelloStipendio(CodiceMansione)

        ' Level 31 is looked up as level 30.
        Select Case Livello
            Case 31
                Livello = 30
        End Select
        Filtro = ""
        ' Years up to 1995 use the 1988 grid for the mansione's level; later years use the 1995
        ' grid with no level condition.
        If AnnoDiOgginett <= #12/31/1995#.Year Then
            Filtro = "Anno = " & 1988 & " and Livello = " & Livello & ""
        Else
            Filtro = "Anno = " & 1995 & ""

        End If
        ' The filter and sort are set on the shared DefaultView of PosizioniRetributive and stay
        ' in place after return, so other readers of that view see them.
        DsStipendi.Tables("PosizioniRetributive").DefaultView.RowFilter = Nothing
        DsStipendi.Tables("PosizioniRetributive").DefaultView.RowFilter = Filtro
        DsStipendi.Tables("PosizioniRetributive").DefaultView.Sort = "posizione" ' bisogna essere ordinato
        ' DataView.Find needs the view sorted on the searched column, hence the sort on posizione.
        ' It returns the row index in the view, or -1 when the position is absent.
        Ann = DsStipendi.Tables("PosizioniRetributive").DefaultView.Find(FasciaIniziale)

        If Ann < 0 Then
            x = "TrovaFasciaStip: Fascia non trovata"
            y = 0
            MsgBar(x, y)
            Return False
        End If

        ' A step past the last row is pulled back by the next check, so at the top of the grid the
        ' position stays the same; a downward step from index 0 also stays put. Other TipoRicerca
        ' values leave the index alone, which gives app 0 and the unchanged date.
        If Ann >= 0 And TipoRicerca = 1 Then
            Ann = Ann + 1
        ElseIf Ann > 0 And TipoRicerca = 2 Then
            Ann = Ann - 1
        End If
        If Ann >= DsStipendi.Tables("PosizioniRetributive").DefaultView.Count Then
            Ann = DsStipendi.Tables("PosizioniRetributive").DefaultView.Count - 1
        End If

        FasciaTrovata = DsStipendi.Tables("PosizioniRetributive").DefaultView(Ann)("posizione")

        ' app is the difference between positions, used as a number of years. It is negative on a
        ' downward step, which moves the date back.
        app = FasciaTrovata - FasciaIniziale
        AnnoDiOgginett = AnnoDiOgginett - app

        DataTrovata = DataIniziale.AddYears(app)

        ' Keeps the found date on the same side of the 1995 boundary as the start. A post-1995
        ' start that lands on or before 31 Dec 1995 becomes 1 Jan 1996, and an earlier start that
        ' lands after it becomes 31 Dec 1995.
        If DataIniziale > #12/31/1995# Then
            If DataTrovata <= #12/31/1995# Then
                DataTrovata = #12/31/1995#.AddDays(1)
            End If
        ElseIf DataIniziale <= #12/31/1995# Then
            If DataTrovata > #12/31/1995# Then
                DataTrovata = #12/31/1995#
            End If
        End If
        Return True

    End Function

    ''' <summary>
    ''' Adds a placeholder row to RiepilogoImportiStipendi holding only employee, date and
    ''' motivation. CompletaDatiInRiepilogoImporti later copies career values into it, and
    ''' InserisceImportiInRiepiloStipendi prices it. Motivation 9 and dates up to 31 Dec 1992 are
    ''' refused with False.
    ''' </summary>
    Function AggiornaDateInTabellaStipendiSet(ByVal CodiceDipende As String, ByVal Datacorrente As Date, ByVal Motivazione As Integer) As Boolean
        Dim DatiCarriera As DataRow
        If Motivazione = 9 Then Return False
        If Datacorrente <= #12/31/1992# Then Return False
        ' Any exception from creating or adding the row, such as a constraint violation, is caught
        ' and reported only through the False result, and no row is added.
        Try
            DatiCarriera = DsCalcoli.RiepilogoImportiStipendi.NewRow()
            DatiCarriera.Item("CodiceLavoratore") = CodiceDipende
            DatiCarriera.Item("DataCorrente") = Datacorrente
            DatiCarriera.Item("codiceMotivazione") = Motivazione
            DsCalcoli.RiepilogoImportiStipendi.Rows.Add(DatiCarriera)
        Catch ex As Exception
            Return False
        End Try
        Return True

    End Function

#Region "Carriera"
    ''' <summary>
    ''' Maps a post-1995 seniority count to its band label: AnnoClasse 10 gives "9-14" and 40 gives
    ''' "da 35". Dates up to 31 Dec 1995 and negative counts give "NN". Both parameters are untyped,
    ''' so the comparisons are resolved at run time under Option Strict Off.
    ''' </summary>
    Friend Function Nomeclasse95(ByVal DataCorrente, ByVal AnnoClasse) As String
        If DataCorrente > #12/31/1995# Then
            Select Case AnnoClasse
                Case 0 To 2
                    Return "0-2"
                Case 3 To 8
                    Return "3-8"
                Case 9 To 14
                    Return "9-14"
                Case 15 To 20
                    Return "15-20"
                Case 21 To 27
                    Return "21-27"
                Case 28 To 34
                    Return "28-34"
                Case Is > 34
                    Return "da 35"
            End Select
        End If
        Return "NN"
    End Function
#End Region


    ''' <summary>
    ''' When an employee is selected, sets PriErrore to 0 and returns True. Otherwise it shows two
    ''' MsgBar messages, sets PriErrore to 2 and returns False.
    ''' </summary>
    Private Function ControllaCongruenzaValori(ByRef PriErrore As Integer) As Boolean
        Dim x As String
        Dim y As Short
        If C_Anagrafe.CodiceDipende = "" Then
            x = "ERRORE: Nessun dipendente selezionato -CAR"
            y = 0
            MsgBar(x, y)
            PriErrore = 2
            x = "Errore: Per il calcolo dei dirigenti è necessario inserire gli emolumenti"
            y = 0
            MsgBar(x, y)
            Return False
        Else
            PriErrore = 0
            Return True
        End If
    End Function

    ''' <summary>
    ''' Builds RiepilogoImportiStipendi from DatiCarriera in three stages. It adds one row per
    ''' career row, then extra dated rows for pay-table changes within the career's date span, then
    ''' fills and prices every row in date order. Returns False if DatiCarriera is empty or if any
    ''' step outside the per-row handlers throws.
    ''' </summary>
    Friend Function CalcolaRiepilogoStipendi(ByRef RiepilogoImportiStipendi As DataTable) As Boolean
        Dim MotivAttuale As Integer
        Dim DatainizioCarriera As Date
        Dim Filtro As String
        Dim DrMotiv() As DataRow
        Dim DataCorrente As Date
        Dim MotivCorrent As Integer
        Dim DrImpScattoStip As DataRow

        Try

            ' DatiCarriera must have been filled beforehand, as AggiornaCarriera does.
            If DsCalcoli.DatiCarriera.Rows.Count = 0 Then
                MsgBar("Errore: Manca carriera, stipendi non calcolati", 0)
                Return False
            End If

            MotivAttuale = 170

            DrMotiv = DsCalcoli.DatiCarriera.Select("CodiceMOtivazione = '170' ")
            If DrMotiv.Length > 0 Then ' Ci sono cambiamenti di mansione
            End If

            ' Codes 9, 49 and 50 skip the row with Continue For, and code 5 has an empty case, so
            ' it adds no row either. Every other code copies the career row into a new summary
            ' row.
            For Each DrCarr As DataRow In DsCalcoli.DatiCarriera.Rows ' Riempie i dati per gli importi
                Try
                    MotivCorrent = DrCarr.Item("CodiceMotivazione")
                    DataCorrente = DrCarr.Item("DataCorrente")
                    Select Case MotivCorrent
                        Case 5
                            ' ignora i motivi di studio
                        Case 9
                            Continue For
                        Case 49
                            Continue For
                        Case 50
                            Continue For
                        Case Else
                            Dim DrT As DataRow = DrCarr

                            DrImpScattoStip = DsCalcoli.RiepilogoImportiStipendi.NewRow()
                            DrImpScattoStip.Item("CodiceLavoratore") = DrT.Item("CodiceLavoratore")
                            DrImpScattoStip.Item("CodiceMotivazione") = DrT.Item("CodiceMotivazione")
                            DrImpScattoStip.Item("C_Motivazione") = DrT.Item("C_Motivazione")
                            DrImpScattoStip.Item("DataCorrente") = DrT.Item("DataCorrente")
                            DrImpScattoStip.Item("NomeClasseStip") = DrT.Item("NomeClasseStip")
                            DrImpScattoStip.Item("annoclassestipendio") = DrT.Item("annoclassestip")
                            DrImpScattoStip.Item("posizionestipendio") = DrT.Item("scattostip")


                            ' classefunzione receives the same annoclassestip value as
                            ' annoclassestipendio.
                            DrImpScattoStip.Item("classefunzione") = DrT.Item("annoclassestip")
                            DrImpScattoStip.Item("CodiceMansioneStipendio") = DrT.Item("CodiceMansioneStipendio")
                            DrImpScattoStip.Item("orefatte") = DrT.Item("orefatte")
                            DrImpScattoStip.Item("orecontratto") = DrT.Item("oremansione")
                            ' rapportoore is worked hours over contract hours, so 18 over 36 gives
                            ' 0.5; CalcolaStipendiMensili copies it into each monthly row.
                            DrImpScattoStip.Item("rapportoore") = DrT.Item("orefatte") / DrT.Item("oremansione")
                            DrImpScattoStip.Item("oreaggiuntive") = DrT.Item("oreaggiuntive")

                            ' The ad personam amount is multiplied by 12, so like the other
                            ' summary amounts it is held per year; a null becomes 0.
                            If Not IsDBNull(DrT.Item("importoadpersonam")) Then
                                DrImpScattoStip.Item("adpersonam") = DrT.Item("importoadpersonam") * 12
                            Else
                                DrImpScattoStip.Item("adpersonam") = 0
                            End If
                            If Not IsDBNull(DrT.Item("ImportoAggiuntivoPensione")) Then
                                DrImpScattoStip.Item("ImportoAggiuntivoPensione") = DrT.Item("ImportoAggiuntivoPensione")
                            Else
                                DrImpScattoStip.Item("ImportoAggiuntivoPensione") = 0
                            End If
                            If Not IsDBNull(DrT.Item("ImportoAggiuntivoTFS_TFR")) Then
                                DrImpScattoStip.Item("ImportoAggiuntivoBuonuscita") = DrT.Item("ImportoAggiuntivoTFS_TFR")
                            Else
                                DrImpScattoStip.Item("ImportoAggiuntivoBuonuscita") = 0
                            End If

                            DsCalcoli.RiepilogoImportiStipendi.Rows.Add(DrImpScattoStip)
                    End Select
                Catch ex As ConstraintException
                Catch EX0 As FormatException
                    MostraErrore(EX0, "Inserisce dati tabella")
                Catch ex As Exception
                    MostraErrore(ex, "Inserisce dati tabella")
                End Try
            Next
            DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "Datacorrente ASC"
            Dim DataInizio As Date
            Dim DataFine As Date
            ' The first and last dates of the sorted view bound the career span. If no row was
            ' added, Item(0) throws and the outer handler returns False.
            DataInizio = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(0).Item("DataCorrente")
            DataFine = DsCalcoli.RiepilogoImportiStipendi.DefaultView.Item(DsCalcoli.RiepilogoImportiStipendi.DefaultView.Count - 1).Item("DataCorrente")
            ' DataTable expressions read #...# literals as month/day/year, so dates are formatted
            ' with the invariant culture to keep the filter independent of the machine's settings.
            ' The same filter is reused for every pay table below.
            Filtro = "DataInizio >= #" & DataInizio.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# AND DataInizio <= #" & DataFine.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
            ' Every pay-table date inside the span becomes a placeholder row with motivation 31.
            For Each DrP As DataRow In DsStipendi.Tables("QDateStipendi").Select(Filtro)
                MotivAttuale = 31
                DatainizioCarriera = DrP.Item("Datainizio")
                AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DatainizioCarriera, MotivAttuale)
            Next

            ' When CalcolaImpScattiStip returns True, each ImportiScattiStip row adds a
            ' placeholder with its own motivation code and date.
            If CalcolaImpScattiStip(DsCalcoli.DatiCarriera) Then
                For Each drx As DataRow In DsCalcoli.ImportiScattiStip
                    Dim MotEmol As Object
                    Dim DataStip As Date
                    MotEmol = drx.Item("CodiceMotivazione")
                    DataStip = drx.Item("Datacorrente")
                    AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DataStip, MotEmol)
                Next
            End If
            'per ultimi due motivi inserisce solo se precedente all' inizio
            If DateSerial(1992, 9, 1) > DataInizio Then
                ' Each of the two fixed dates is added only when it falls after the first summary
                ' date; AggiornaDateInTabellaStipendiSet still applies its own date and code
                ' checks.
                MotivAttuale = 32
                AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DateSerial(1992, 9, 1), MotivAttuale)
            End If
            If DateSerial(2002, 1, 1) > DataInizio Then
                MotivAttuale = 44
                AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DateSerial(2002, 1, 1), MotivAttuale)
            End If


            ' Contract dates after the first summary date become placeholders, with type "Au" as
            ' motivation 33 and "Va" as 34. Any other type maps to 35 and is not added.
            For Each DrUltimo As DataRow In DsStipendi.Tables("QDateVacaAumenti").Select(Filtro)
                If DrUltimo.Item("Datainizio") > DataInizio Then
                    Select Case DrUltimo.Item("TipoAumento")
                        Case "Au"
                            MotivAttuale = 33
                        Case "Va"
                            MotivAttuale = 34
                        Case Else
                            MotivAttuale = 35

                    End Select
                    If MotivAttuale <> 35 Then
                        DatainizioCarriera = DrUltimo.Item("Datainizio")
                        AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DatainizioCarriera, MotivAttuale)
                    End If
                End If
            Next

            ' Compenso aggiuntivo dates after the first summary date are added with motivation 40.
            For Each DrUltimo3 As DataRow In DsStipendi.Tables("QDateCompensoAggiuntivo").Select(Filtro)
                If DrUltimo3.Item("Datainizio") > DataInizio Then
                    MotivAttuale = 40
                    DatainizioCarriera = DrUltimo3.Item("Datainizio")
                    AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DatainizioCarriera, MotivAttuale)
                End If
            Next

            ' Contingency dates after the first summary date are added with motivation 36.
            For Each DrUltimo2 As DataRow In DsStipendi.Tables("QDateContingenza").Select(Filtro)
                If DrUltimo2.Item("Datainizio") > DataInizio Then
                    MotivAttuale = 36
                    DatainizioCarriera = DrUltimo2.Item("Datainizio")
                    AggiornaDateInTabellaStipendiSet(C_Anagrafe.CodiceDipende, DatainizioCarriera, MotivAttuale)
                End If
            Next

            ' The view is re-sorted by date so that CompletaDatiInRiepilogoImporti meets each
            ' placeholder after the career row whose values it must inherit; both following calls
            ' work through this sorted view.
            DsCalcoli.RiepilogoImportiStipendi.DefaultView.Sort = "Datacorrente ASC"
            CompletaDatiInRiepilogoImporti(DsCalcoli.RiepilogoImportiStipendi.DefaultView, C_Anagrafe.CodiceDipende)
            InserisceImportiInRiepiloStipendi(DsCalcoli.RiepilogoImportiStipendi.DefaultView)
            CalcolaRiepilogoStipendi = True
        Catch ex As Exception
            MostraErrore(ex, "Riepilogo Stipendi")
            CalcolaRiepilogoStipendi = False
        End Try
    End Function

    ''' <summary>
    ''' Walks the date-sorted view and remembers the career values of the latest row with code 1, 4,
    ''' 30, or 100 and above. Those values are copied into each later row with any other code except
    ''' 3, which is left as it is. Rows before any career row get the starting values: zeros, with
    ''' rapportoore 1. For example, a code-36 row after a code-100 row with posizionestipendio 4 and
    ''' orefatte 18 receives 4 and 18.
    ''' </summary>
    Private Function CompletaDatiInRiepilogoImporti(ByVal DvTabellaImporti As DataView, ByVal CodiceDip As String) As Boolean
        Dim Anno As Integer
        Dim Stip As Integer
        Dim Indi As Integer
        Dim CodMans As Integer = 0
        Dim CodMotiv As Integer
        Dim orefatte As Integer = 0
        Dim OreCOntratto As Integer = 0
        Dim Oreaggiuntive As Integer = 0
        Dim ClasseStip As Integer = 0
        Dim AdPers As Decimal = 0
        Dim AdPersGoverno As Decimal = 0
        Dim Rapporto As Single = 1
        Dim DVImporti As DataRowView
        Dim CodiMotiv As Integer
        Dim Descrimotiv As String

        ' On Error Resume Next makes a failing read or write skip just that statement, so a failed
        ' read keeps the value remembered from an earlier row.
        On Error Resume Next

        For Each DVImporti In DvTabellaImporti
            CodiMotiv = DVImporti.Item("CodiceMotivazione")
            Descrimotiv = TrovaNomeMotivazione(CodiMotiv)
            ' The employee code and the motivation text are rewritten on every row, including
            ' placeholders, which are created without the text.
            DVImporti.Item("CodiceLavoratore") = CodiceDip
            DVImporti.Item("TipoMotivazione") = Descrimotiv
            DVImporti.Item("C_Motivazione") = Descrimotiv

            Select Case CodiMotiv
                Case 1, 4, 30, Is >= 100
                    Anno = DVImporti.Item("Annoclassestipendio")
                    Stip = DVImporti.Item("posizionestipendio")
                    Indi = DVImporti.Item("classefunzione")
                    CodMans = DVImporti.Item("CodicemansioneStipendio")
                    orefatte = DVImporti.Item("orefatte")
                    OreCOntratto = DVImporti.Item("orecontratto")
                    Rapporto = DVImporti.Item("rapportoore")
                    Oreaggiuntive = DVImporti.Item("Oreaggiuntive")
                    AdPers = DVImporti.Item("adpersonam")
                    AdPersGoverno = DVImporti.Item("ImportoAggiuntivoPensione")
                Case 3

                Case Else
                    DVImporti.Item("annoclassestipendio") = Anno
                    DVImporti.Item("posizionestipendio") = Stip
                    DVImporti.Item("classefunzione") = Indi
                    DVImporti.Item("CodiceMansioneStipendio") = CodMans
                    DVImporti.Item("orefatte") = orefatte
                    DVImporti.Item("orecontratto") = OreCOntratto
                    DVImporti.Item("rapportoore") = Rapporto
                    DVImporti.Item("OreAggiuntive") = Oreaggiuntive
                    ' On rows dated exactly 1 Jan 2002, a carried ad personam amount above 1000
                    ' and any positive pension amount are divided by 1936.27. The variables
                    ' themselves change, so later rows inherit the divided values until a new
                    ' career row resets them; for example, 2,000,000 becomes about 1032.91.
                    If DateValue(DVImporti.Item("DataCorrente")) = DateValue("01/01/2002") And AdPers > 1000 Then
                        AdPers = AdPers / 1936.27
                    End If
                    DVImporti.Item("adpersonam") = AdPers
                    If DateValue(DVImporti.Item("DataCorrente")) = DateValue("01/01/2002") And AdPersGoverno > 0 Then
                        AdPersGoverno = AdPersGoverno / 1936.27
                    End If
                    DVImporti.Item("ImportoAggiuntivoPensione") = AdPersGoverno

            End Select
        Next
        Return True
        Select Case Err.Number
        End Select
        ShowError()
        Resume Next
    End Function


    ''' <summary>
    ''' Works on rows with a positive PosizioneStipendio, in date order. A row whose
    ''' ImportoScattoStip is not positive takes the value of the latest earlier row that had a
    ''' positive one, and before any such row it copies from index 0. The row filter is cleared at
    ''' the end, but the date sort stays on the view. An error on a row is shown and the loop goes
    ''' on.
    ''' </summary>
    Private Function CompletaImportiScattiinRiepilogoImporti(ByVal DvTabellaImporti As DataView, ByVal CodiceDip As String) As Boolean
        Dim indice As Integer
        Dim NumIndice As Integer
        Dim x As String
        Dim y As Short

        x = "Completa Riga Con Importi"
        y = 0
        MsgBar(x, y)
        DvTabellaImporti.RowFilter = "PosizioneStipendio > 0"
        DvTabellaImporti.Sort = "DataCorrente ASC"
        NumIndice = DvTabellaImporti.Count
        indice = 0

        If NumIndice > 0 Then
            For Nin As Integer = 0 To NumIndice - 1
                Try
                    If DvTabellaImporti.Item(Nin).Item("ImportoScattoStip") > 0 Then
                        indice = Nin
                    Else

                        DvTabellaImporti.Item(Nin).Item("ImportoScattoStip") = DvTabellaImporti.Item(indice).Item("ImportoScattoStip")
                    End If
                Catch ex As Exception
                    MostraErrore(ex, "Completa ImPorti Scatti Stipendi")
                End Try
            Next
        End If
        x = ""
        y = 0
        MsgBar(x, y)
        DvTabellaImporti.RowFilter = Nothing
        Return True


    End Function

    ''' <summary>
    ''' Prices every row of the view with annual amounts looked up by date, seniority class, salary
    ''' mansione and position, then sums them into Totale. A row that throws is reported through
    ''' MostraErrore, and the remaining rows are still processed.
    ''' </summary>
    Private Function InserisceImportiInRiepiloStipendi(ByVal DvTabellaImporti As DataView)
        Dim DrRiga As DataRowView
        Dim CodMansioneStip As Integer
        Dim CodMansioneFun As Integer
        Dim indiceFunzione As Integer
        Dim DataCoret As Date
        Dim Ore13 As Decimal
        Dim ImpStip As Decimal
        Dim ClasseStip As Integer
        Dim ClasseFunz As Integer
        Dim ImportoContingenza As Integer
        Dim ImportoAumento As Decimal
        Dim TipoAumento As String
        Dim Posizione As Integer
        Dim Importo As Integer
        Dim x As String
        Dim y As Short


        x = "Inserisce importi in riepilogo"
        y = 0
        MsgBar(x, y)
        For Each DrRiga In DvTabellaImporti

            Try
                CodMansioneFun = DrRiga.Item("codiceMotivazione")
                DataCoret = DrRiga.Item("DataCorrente")
                CodMansioneStip = DrRiga.Item("CodiceMansioneStipendio")
                ClasseStip = DrRiga.Item("annoClasseStipendio")

                Posizione = DrRiga.Item("PosizioneStipendio")
                ClasseFunz = DrRiga.Item("ClasseFunzione")

                ' The class salary plus contract increases forms ImpStip; the result of
                ' ImpContingenza is what the row stores as Contingenza.
                ImpStip = ImpStipendi(ClasseStip, CodMansioneStip, DataCoret)
                ImpStip += ImpAumentiStip(DataCoret, CodMansioneStip, 0, 1)
                Importo = 0
                ImportoContingenza = ImpContingenza(CodMansioneStip, DataCoret, Importo)

                ' From 1 Jul 2003 the contingency is taken out of stipendio, so stipendio plus
                ' Contingenza, as summed in Totale, still equals ImpStip. For example, ImpStip
                ' 20000 with contingency 6000 gives stipendio 14000 and Contingenza 6000.
                If DataCoret < DateSerial(2003, 7, 1) Then
                    DrRiga.Item("stipendio") = ImpStip
                Else
                    DrRiga.Item("stipendio") = ImpStip - ImportoContingenza
                End If
                DrRiga.Item("Contingenza") = ImportoContingenza
                ' With position 0, ImportoScattoStip is not written and keeps whatever value the
                ' row already holds.
                If Posizione > 0 Then
                    DrRiga.Item("ImportoScattoStip") = ImpScattiStip(DataCoret)
                End If
                ' Funzione comes from the function tables up to 2 Jan 1996 and from
                ' ImpCompAggiuntivo multiplied by 12 from 1999 onward; in between it is 0.
                If DataCoret <= #12/31/1995#.AddDays(2) Then
                    DrRiga.Item("Funzione") = ImpFunzione(ClasseFunz, CodMansioneStip, DataCoret) + ImpAumentiFunz(DataCoret, CodMansioneStip, CByte(Posizione))
                ElseIf DataCoret >= DateSerial(1999, 1, 1) Then
                    DrRiga.Item("Funzione") = ImpCompAggiuntivo(DataCoret, ClasseStip, CodMansioneStip, indiceFunzione) * 12
                Else
                    DrRiga.Item("Funzione") = 0
                End If
                DrRiga.Item("ImportoFisso") = ImportiFissi(CodMansioneStip, DataCoret)
                TipoAumento = ""
                ' VacanzAumento reports through the ByRef TipoAumento which column receives
                ' ImportoAumento, and an unmatched type zeroes both columns.
                ImportoAumento = VacanzAumento(DataCoret, ClasseStip, CodMansioneStip, TipoAumento)

                Select Case TipoAumento
                    Case "Aumento"
                        DrRiga.Item("Vacanza") = 0
                        DrRiga.Item("Aumento") = ImportoAumento

                    Case "Vacanza Contr."
                        DrRiga.Item("Vacanza") = ImportoAumento
                        DrRiga.Item("Aumento") = 0

                    Case Else
                        DrRiga.Item("Vacanza") = 0
                        DrRiga.Item("Aumento") = 0

                End Select


                ' The hourly rate is annual salary over contract hours. From Jul 2003 the
                ' contingency is added back, because it was taken out of stipendio above. For
                ' example, stipendio 12000 over 24 contract hours with 6 extra hours gives 500 × 6
                ' = 3000.
                If DrRiga.Item("OreAggiuntive") > 0 Then
                    If DataCoret >= DateSerial(2003, 7, 1) Then
                        Ore13 = (DrRiga.Item("stipendio") + DrRiga.Item("Contingenza")) / DrRiga.Item("OreContratto")

                    Else

                        Ore13 = DrRiga.Item("stipendio") / DrRiga.Item("OreContratto")
                    End If
                    DrRiga.Item("CompensoOreAggiuntive") = Ore13 * DrRiga.Item("OreAggiuntive")
                Else
                    DrRiga.Item("CompensoOreAggiuntive") = 0
                End If
                If DrRiga.Item("Oreinpiu") > 0 Then
                    If DataCoret >= DateSerial(2003, 7, 1) Then
                        Ore13 = (DrRiga.Item("stipendio") + DrRiga.Item("Contingenza")) / DrRiga.Item("OreContratto")
                    Else
                        Ore13 = DrRiga.Item("stipendio") / DrRiga.Item("OreContratto")
                    End If
                    DrRiga.Item("CompensoOreinpiu") = Ore13 * DrRiga.Item("Oreinpiu")
                Else
                    DrRiga.Item("CompensoOreinpiu") = 0
                End If
                ' Totale includes CompensoOreinpiu but not CompensoOreAggiuntive, which
                ' CalcolaStipendiMensili adds separately to the Aggiuntivi column.
                DrRiga.Item("Totale") = DrRiga.Item("stipendio") + DrRiga.Item("Contingenza")
                DrRiga.Item("Totale") += DrRiga.Item("Funzione") + DrRiga.Item("CompensoOreinpiu")
                DrRiga.Item("Totale") += DrRiga.Item("AdPersonam") + DrRiga.Item("ImportoScattoStip")
                DrRiga.Item("Totale") += DrRiga.Item("ImportoFisso") + DrRiga.Item("Vacanza")
                DrRiga.Item("Totale") += DrRiga.Item("Aumento") + DrRiga.Item("ImportoAggiuntivoPensione")

            Catch ex As ConstraintException
                MostraErrore(ex, "Duplicazione dati")
            Catch ex As Exception
                MostraErrore(ex, "Inserisce Importi in tabella Riepilogo")
            End Try
        Next


    End Function

    ''' <summary>
    ''' Overwrites a summary row's amounts from a monthly emolument row. It maps stipendio to
    ''' stipendio, IIS to Contingenza, CompensiAccessori to Funzione, AltriCompensi02 to AdPersonam
    ''' and AltriCompensi01 to ImportoFisso. Each is multiplied by 12 to match the annual amounts of
    ''' the other rows, and null sources count as 0. Totale is recomputed, keeping the row's
    ''' existing ImportoAggiuntivoPensione.
    ''' </summary>
    Friend Function AggiornaImportiRiepilogoDaEmolummenti(ByVal RigaEmol As DataRow, ByRef RigaRiepilogo As DataRow) As Boolean
        Dim AdPersGov As Decimal
        Dim TredicesimaMese As Decimal
        Dim AnnoEmolumenti As Integer
        Dim StipendioEmol As Decimal
        Dim ContEmol As Decimal
        Dim ImpoFisso As Decimal
        Dim DataAttuale As Date
        Dim ValIniEuro As Single

        AnnoEmolumenti = RigaEmol.Item("Anno")

        DataAttuale = RigaRiepilogo.Item("DataCorrente")
        ValIniEuro = 1

        ' When an emolument year before 2002 is applied to a row dated 2002 or later, every amount
        ' is also scaled by this factor; otherwise the factor is 1. For example, stipendio 1500 in
        ' the same period gives 18000.
        If AnnoEmolumenti < 2002 And DataAttuale.Year >= 2002 Then
            ValIniEuro = 0.0005164569
        End If


        StipendioEmol = 0
        ContEmol = 0
        TredicesimaMese = 0
        AdPersGov = 0
        ImpoFisso = 0
        Const Tredic As Integer = 12

        If Not IsDBNull(RigaEmol.Item("stipendio")) Then
            StipendioEmol = StipendioEmol + RigaEmol.Item("stipendio")
        End If
        If Not IsDBNull(RigaEmol.Item("AltriCompensi01")) Then
            ImpoFisso = ImpoFisso + RigaEmol.Item("AltriCompensi01")
        End If
        If Not IsDBNull(RigaEmol.Item("AltriCompensi02")) Then
            AdPersGov = AdPersGov + RigaEmol.Item("AltriCompensi02")
        End If
        If Not IsDBNull(RigaEmol.Item("IIS")) Then
            ContEmol = ContEmol + RigaEmol.Item("IIS")
        End If
        If Not IsDBNull(RigaEmol.Item("CompensiAccessori")) Then
            TredicesimaMese = TredicesimaMese + RigaEmol.Item("CompensiAccessori")
        End If


        RigaRiepilogo.Item("stipendio") = StipendioEmol * Tredic * ValIniEuro
        RigaRiepilogo.Item("Contingenza") = ContEmol * Tredic * ValIniEuro
        RigaRiepilogo.Item("Funzione") = TredicesimaMese * Tredic * ValIniEuro
        RigaRiepilogo.Item("CompensoOreinpiu") = 0
        RigaRiepilogo.Item("AdPersonam") = AdPersGov * Tredic * ValIniEuro
        RigaRiepilogo.Item("ImportoFisso") = ImpoFisso * Tredic * ValIniEuro
        RigaRiepilogo.Item("Vacanza") = 0
        RigaRiepilogo.Item("Aumento") = 0
        RigaRiepilogo.Item("Totale") = RigaRiepilogo.Item("stipendio") + RigaRiepilogo.Item("Contingenza")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("Funzione") + RigaRiepilogo.Item("CompensoOreinpiu")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("AdPersonam")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("ImportoFisso") + RigaRiepilogo.Item("Vacanza")
        RigaRiepilogo.Item("Totale") += RigaRiepilogo.Item("Aumento") + RigaRiepilogo.Item("ImportoAggiuntivoPensione")


        Return True

    End Function

#Region "Stipendi mensili"


    ''' <summary>
    ''' Expands the date-sorted summary rows into ImportiStipendiMensili, one row per month from the
    ''' first summary date up to the month of the last. Each month uses the summary row in force at
    ''' the time. Each year runs through months 1 to 13, the thirteenth being an extra slot dated in
    ''' December. With no summary rows, Exit Function leaves the default False as the result.
    ''' </summary>
    Friend Function CalcolaStipendiMensili() As Boolean
        On Error GoTo L0
        Dim Anno As Integer
        Dim MeseScorrev As Integer
        Dim DrCalcoli As DataRowView
        Dim v As System.DateTime
        Dim DrImp As DataRow
        Dim DataAttuale As Date
        Dim DatamaxTredice As Date
        Dim DataCalcola As Date
        ' Cleared first so that each call rebuilds the monthly table.
        DsCalcoli.ImportiStipendiMensili.Clear()
        Dim imdCor As Integer
        Dim ValoreMensilita As Single = 1


        imdCor = 0
        Dim MedeBox As Single

        ''Prende la data massima  nella tabella stipendi
        If DsCalcoli.RiepilogoImportiStipendi.Rows.Count = 0 Then
            MsgBar("Calcolo Stipendi mensili non Fatto per mancanza dati tabela importi", 0)
            Exit Function
        End If

        imdCor = 0
        Dim vv As New DataView(DsCalcoli.RiepilogoImportiStipendi)
        vv.Sort = "DataCorrente ASC"
        ' Months are generated from the first summary date up to DatamaxTredice, the last one.
        ' That last row only marks the end and yields no months of its own, unless it is the only
        ' row.
        DataAttuale = vv.Item(imdCor).Item("DataCorrente")
        DatamaxTredice = vv.Item(vv.Count - 1).Item("DataCorrente")
        MeseScorrev = DataAttuale.Month
        Anno = DataAttuale.Year
        DataCalcola = DataAttuale
        Do
            v = DataCalcola
            Dim MMeseTredice As Integer = MeseScorrev
            Dim ANoTredice As Integer = Anno
            Dim DaxcaloTredic As Date = DataCalcola
            Dim ValIniEuro As Integer = 1
            ' A row dated 31 Dec 1995 is stepped over by moving to the next index; only one such
            ' row is skipped per pass.
            If vv.Item(imdCor).Item("DataCorrente") = #12/31/1995# Then
                imdCor += 1
            End If

            ' DataCalcola becomes the first day of the next row's month. When the current row is
            ' the last, it equals the current month, so the inner loop, which runs at least once,
            ' emits one row. Trace with rows on 1 Mar 2000, 1 Jun 2000 and 1 Jan 2001: months 3 to
            ' 5 use the first row, months 6 to 13 of 2000 use the second, and the loop then stops.
            If imdCor < vv.Count - 1 Then
                v = vv.Item(imdCor + 1).Item("Datacorrente")
                MMeseTredice = Month(v)
                ANoTredice = Year(v)
                DataCalcola = DateSerial(ANoTredice, MMeseTredice, 1)
            Else
                DataCalcola = DaxcaloTredic
            End If

            Dim CodiDipde As String
            CodiDipde = C_Anagrafe.CodiceDipende
            Do
                Dim impEffetiv As Decimal = 0
                Dim ImpBase As Decimal = 0
                Dim ImpoAgg As Decimal = 0


                ' For months before 31 Dec 2001, ValIniEuro is 1936, so ValoreMensilita below
                ' becomes 1/(12 × 1936). It is reset to 1 on each pass of the outer loop.
                If DaxcaloTredic < #12/31/2001# Then
                    ValIniEuro = 1936
                End If

                DrImp = DsCalcoli.ImportiStipendiMensili.NewRow()
                DrCalcoli = vv.Item(imdCor)

                DrImp.Item("CodiceLavoratore") = CodiDipde
                DrImp.Item("Anno") = Anno
                DrImp.Item("Mese") = MeseScorrev

                ' Summary amounts are annual, so with a factor of 1 an annual 24000 becomes a
                ' monthly 2000.
                ValoreMensilita = 1 / (12 * ValIniEuro)

                ImpBase = DrCalcoli.Item("stipendio")
                ImpBase += DrCalcoli.Item("ImportoFisso")
                If Not IsDBNull(DrCalcoli.Item("Vacanza")) Then
                    ImpBase += DrCalcoli.Item("Vacanza")
                End If
                ' Up to 1995 Funzione is part of the base salary; afterwards it goes into the
                ' additional amounts.
                If DaxcaloTredic < #12/31/1995# Then
                    ImpBase = ImpBase + DrCalcoli.Item("Funzione")
                Else
                    ImpoAgg = ImpoAgg + DrCalcoli.Item("Funzione")
                End If

                ImpBase = ImpBase + DrCalcoli.Item("Adpersonam")
                ImpBase = ImpBase + DrCalcoli.Item("Aumento")

                impEffetiv = ImpBase + DrCalcoli.Item("CompensoOreinPiu")

                MedeBox = DrCalcoli.Item("RapportoOre")
                DrImp.Item("Rapportoore") = MedeBox

                DrImp.Item("stipendio") = impEffetiv * ValoreMensilita
                DrImp.Item("stipendiobase") = ImpBase * ValoreMensilita
                DrImp.Item("Contingenza") = (DrCalcoli.Item("Contingenza")) * ValoreMensilita
                If ValoreMensilita < 1 Then
                    DrImp.Item("Contingenzaeffettiva") = ((DrCalcoli.Item("Contingenza") * ValoreMensilita)) * MedeBox
                Else
                    DrImp.Item("ContingenzaEffettiva") = ((DrCalcoli.Item("Contingenza") * ValoreMensilita))
                End If

                If Not IsDBNull(DrCalcoli.Item("CompensoOreAggiuntive")) Then
                    ImpoAgg += DrCalcoli.Item("CompensoOreAggiuntive")
                End If
                ' In month 13 after 1995, Funzione is left out of Aggiuntivi.
                If MeseScorrev = 13 And DaxcaloTredic > #12/31/1995# Then
                    DrImp.Item("Aggiuntivi") = (ImpoAgg - DrCalcoli.Item("Funzione")) * ValoreMensilita
                Else
                    DrImp.Item("Aggiuntivi") = ImpoAgg * ValoreMensilita
                End If
                DsCalcoli.ImportiStipendiMensili.Rows.Add(DrImp)

                MeseScorrev = MeseScorrev + 1
                ' After month 12 comes month 13, dated 1 Dec of the same year; after month 13 the
                ' counter wraps to January of the next year. The inner loop ends once this date
                ' reaches DataCalcola.
                If MeseScorrev = 13 Then
                    DaxcaloTredic = DateSerial(Anno, 12, 1)
                ElseIf MeseScorrev > 13 Then

                    MeseScorrev = 1
                    Anno += 1
                    DaxcaloTredic = DateSerial(Anno, MeseScorrev, 1)
                Else
                    DaxcaloTredic = DateSerial(Anno, MeseScorrev, 1)
                End If


            Loop While DaxcaloTredic < DataCalcola
            ' Stops once the next row's month reaches the last summary date; otherwise the next
            ' summary row becomes the one in force.
            If DataCalcola >= DatamaxTredice Then
                Exit Do
            End If
            imdCor += 1
        Loop While imdCor < vv.Count - 1

        Return True
' Error numbers 1 and 5 continue after the failing statement, 5 after showing the error. Any other
' error is shown and ends the function with False.
L0:     Select Case Err.Number
            Case 1
                Resume Next
            Case 5
                ShowError()
                Resume Next
            Case Else
                ShowError()
                Return False
        End Select

    End Function
#End Region

    ''' <summary>
    ''' Computes one month's pay for DataCalcoloStipendio into a single StipendioMese row. Returns
    ''' False without summary rows, without a valid date, or without a row on or before that date.
    ''' </summary>
    Friend Function CalcolaStipendio() As Boolean
        If DsCalcoli.StipendioMese.Count <> 0 Then DsCalcoli.StipendioMese.Clear()
        If DsCalcoli.RiepilogoImportiStipendi.Count = 0 Then Return False

        Dim OreSetimana As Integer
        Dim OrarioSttimanale As Integer
        Dim OreTurno As Integer
        Dim RapportoOre As Single

        Dim ImpTredic As Decimal
        Dim StipendioBase As Decimal
        Dim OreAggiuntive As Decimal
        Dim RetribProfess As Decimal
        Dim ImpoFunz As Decimal
        Dim AdPers As Decimal

        Dim Voci14a As Decimal
        Dim ContingenzaBase As Decimal
        Dim ImpoFisso As Decimal
        Dim ImptoTot As Decimal
        Dim NoTaxArea As Decimal
        Dim NoFamiliArea As Decimal
        Dim AltreDedue As Decimal
        Dim ImpIrpef As Decimal
        Dim Vacanz As Decimal
        Dim TotImptButto As Decimal
        Dim ImpoAgiun As Decimal
        Dim NumMese As Integer
        Dim Anno As Integer
        Dim CodiDipende As String
        Dim CodMans As Integer
        Dim DataRif As Date
        Dim MeseSucc As Integer
        Dim AnnoSucc As Integer
        Dim ImpodAumen As Decimal
        Dim RitenvCon As Decimal = 0
        Dim TotRit As Decimal
        Dim ContToc As Decimal

        Dim ImpoIrpef As Decimal
        Dim TotRiduz13 As Decimal

        Dim MediaPerc As Single
        Dim TotRitenu As Decimal
        Dim NumTot As Integer
        Dim RedoGene As Decimal

        Dim ImpoRed As Decimal
        Dim ImpConting As Decimal
        Dim NamBo As String
        Dim CodiceRe As Integer

        Dim imptredott As Decimal
        Dim ImponibileAnnuo As Decimal
        Dim IrpefMese As Decimal
        Dim IrpefRegionale As Decimal
        Dim ImptoNetto As Decimal
        Dim IRpef As Single
        Dim PercScontIRPEF As Single
        Dim DeducoNOIRPEF As Decimal
        Dim DETconiuge As Decimal
        Dim DETfigli As Decimal
        Dim DETAltriFamiliari As Decimal
        Dim DETLavDip As Decimal

        Dim datamenos As Date
        Dim DataMenoGen As Date
        Dim Datapiugenn As Date
        Dim Datapiugenn0212 As Date
        Dim DataCal As Date
        Dim ShowFine As String
        Dim OneDayDA As Integer

        Dim DrInserimento As DataRow
        Dim DrDataCorre() As DataRow
        Dim DrCalcola As DataRow
        Dim datacomposta As Date

        ' The calculation date is compared with C_Anagrafe.DataErrata, which marks it as missing.
        If C_Anagrafe.DataCalcoloStipendio = C_Anagrafe.DataErrata Then
            MsgBar("Manca Data Stipendio", 0)
            Return False
        End If
        datamenos = DateSerial(1995, 8, 31)
        DataMenoGen = DateSerial(1995, 11, 30)
        Datapiugenn = DateSerial(2004, 1, 1)
        Datapiugenn0212 = DateSerial(2007, 1, 1)
        DataCal = C_Anagrafe.DataCalcoloStipendio
        OrarioSttimanale = C_Anagrafe.OrarioSvolto
        CodMans = C_Anagrafe.Carriera.CodiceMansioneImmissione
        CodiDipende = C_Anagrafe.CodiceDipende

        'Calcola in base a quanto effettivamente lavora
        OreSetimana = 0
        ' OreSetimana is passed ByRef to TrovaNomeMansione; it is then the divisor of RapportoOre
        ' and the cap on the hours counted below.
        TrovaNomeMansione(CodMans, OreSetimana)
        Dim DifferenzaOre As Integer = 0
        OreTurno = OrarioSttimanale

        ' Hours above the contract are capped and the excess kept in DifferenzaOre, while zero or
        ' negative hours count as full time. For example, with a contract of 18, working 24 gives
        ' OreTurno 18, DifferenzaOre 6 and RapportoOre 1; working 12 gives RapportoOre 12/18,
        ' about 0.67.
        If OrarioSttimanale > OreSetimana Then
            DifferenzaOre = OrarioSttimanale - OreSetimana
            OreTurno = OreSetimana
        ElseIf OrarioSttimanale <= 0 Then
            OreTurno = OreSetimana
        End If

        RapportoOre = OreTurno / OreSetimana
        datacomposta = DataCal
        ' Invariant month/day/year formatting matches the DataTable literal syntax, and the
        ' descending sort puts the latest qualifying row at index 0.
        ShowFine = "DataCorrente <= #" & datacomposta.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        DrDataCorre = DsCalcoli.RiepilogoImportiStipendi.Select(ShowFine, "DataCorrente DESC")
        If DrDataCorre.Length = 0 Then
            MsgBar("ERRORE: Impossibile calcolare lo stipendio mensile ", 0)
            Return False
        End If
        ' Gli importi sono quelli della riga in vigore nel mese (l'ultima con data non successiva);
        ' mese, tabelle fiscali e tredicesima seguono il mese del calcolo.
        DataRif = DataCal
        'Inserisce una riga in stipendio mese
        DrInserimento = DsCalcoli.StipendioMese.NewRow
        DrInserimento.Item("CodiceMansione") = CodMans
        DrInserimento.Item("CodiceLavoratore") = CodiDipende
        DrInserimento.Item("DataCalcolo") = DataCal
        ' La riga si aggiunge alla tabella a calcolo finito: Mono non riporta sulle etichette
        ' collegate (scheda Stipendio dei resoconti) i valori scritti dopo l'aggiunta.
        DrCalcola = DrInserimento


        AggiornaFormatoStampa(DataRif)

        Anno = DataRif.Year
        NumMese = DataRif.Month

        ' Annual amounts are scaled by the hours ratio and divided by 12, so stipendio 24000 at
        ' RapportoOre 0.5 gives 1000 a month.
        StipendioBase = (DrDataCorre(0).Item("stipendio") * RapportoOre) / 12
        ContingenzaBase = (DrDataCorre(0).Item("Contingenza") * RapportoOre) / 12

        DrCalcola.Item("StipendioBase") = StipendioBase
        DrCalcola.Item("ContingenzaBase") = ContingenzaBase
        ' The extra-hours compensation is taken only when worked hours exceed the contract, and it
        ' is not scaled by RapportoOre.
        If DifferenzaOre > 0 Then
            OreAggiuntive = DrDataCorre(0).Item("CompensoOreAggiuntive") / 12
            DrCalcola.Item("OreAggiuntive") = OreAggiuntive
        End If
        ' Up to 1995 Funzione is shown as imp07 and counted in ImptoTot. From 1 Jul 1999 it
        ' becomes RetribuzioneProfessionale, which is added to the gross separately; between those
        ' dates both stay 0.
        Select Case DataRif
            Case Is <= #12/31/1995#
                ' Calcola Funzione
                ImpoFunz = (DrDataCorre(0).Item("Funzione") * RapportoOre) / 12
                DrCalcola.Item("etiimp07") = "Funzione"
                DrCalcola.Item("imp07") = ImpoFunz
            Case Is >= DateSerial(1999, 7, 1)
                ' Calcola RetribuzioneProfessionale
                RetribProfess = (DrDataCorre(0).Item("Funzione") * RapportoOre) / 12
                DrCalcola.Item("RetribuzioneProfessionale") = RetribProfess

        End Select
        ImpoFisso = (DrDataCorre(0).Item("ImportoFisso") * RapportoOre) / 12

        ' The fixed amount gets a label only in the two cases below, but it enters ImptoTot in
        ' every case.
        If ImpoFisso > 0 Then
            If DataRif >= DateSerial(1994, 1, 1) And DataRif <= DateSerial(2000, 1, 1) Then
                DrCalcola.Item("etiimp06") = "Assegno L. 438"
                DrCalcola.Item("imp06") = ImpoFisso
            ElseIf DataRif >= DateSerial(2002, 12, 31) And CodMans = 12 Then
                DrCalcola.Item("etiimp06") = "Recupero 30%"
                DrCalcola.Item("imp06") = ImpoFisso
            End If
        End If

        AdPers = (DrDataCorre(0).Item("AdPersonam") * RapportoOre) / 12

        If AdPers > 0 Then
            DrCalcola.Item("Adpersonam") = AdPers
        End If

        If DrDataCorre(0).Item("Aumento") > 0 Then
            ImpodAumen = (DrDataCorre(0).Item("Aumento") * RapportoOre) / 12
            DrCalcola.Item("AumentoContratto") = ImpodAumen
        End If
        If DrDataCorre(0).Item("Vacanza") > 0 Then
            Vacanz = (DrDataCorre(0).Item("Vacanza") * RapportoOre) / 12
            DrCalcola.Item("VacanzaContratto") = Vacanz

        End If
        ' ImptoTot excludes contingency, professional retribution and extra hours; it is the base
        ' of the thirteenth month.
        ImptoTot = StipendioBase + ImpoFunz + ImpoFisso + Vacanz + ImpodAumen + AdPers

        ImpTredic = ImptoTot
        Voci14a = ContingenzaBase
        Dim Ore13 As Decimal = 0
        ' In December the thirteenth month is ImptoTot plus the monthly contingency, and it is
        ' added once to the gross total; for example, 1500 + 500 gives 2000.
        If NumMese = 12 Then
            Ore13 = ImpTredic + Voci14a
            DrCalcola.Item("ImpTredicesima") = Ore13
        End If
        TotImptButto = ImptoTot + ContingenzaBase + RetribProfess + OreAggiuntive


        DrCalcola.Item("TotaleImpStipendio") = TotImptButto + Ore13

        TotRiduz13 = 0
        imptredott = ImptoTot
        ImpConting = ContingenzaBase
        ImpoAgiun = OreAggiuntive
        Dim Maggiora As New Collection
        ' The values read after this call are passed by reference to CalcoloRiduzioni: the items
        ' of Maggiora, TotRiduz13, AltreDedue and RitenvCon.
        CalcoloRiduzioni(imptredott, ImpConting, RetribProfess, ImpoAgiun, CodMans, DataRif, Maggiora, TotRiduz13, AltreDedue, RitenvCon)

        ' TotRit is the yearly withholding: twelve times TotRiduz13 plus RitenvCon once. TotRitenu
        ' is the monthly figure, with RitenvCon added only in December.
        TotRit = (TotRiduz13 * 12) + RitenvCon
        TotRitenu = TotRiduz13 + AltreDedue
        If NumMese = 12 Then
            TotRitenu += RitenvCon
        End If

        OneDayDA = 0
        NumTot = 16


        ' Collection indices start at 1, so OneDayDA is raised before each read. Items are grouped
        ' by TipoRiduzione into four label slots, and a later item of the same group overwrites an
        ' earlier one. In December each amount includes its RiduzioneStip13.
        Do Until OneDayDA = Maggiora.Count
            OneDayDA = OneDayDA + 1
            NumTot = NumTot + 1
            ImpoRed = Maggiora.Item(OneDayDA).TotaleRiduz
            If NumMese = 12 Then
                ImpoRed = ImpoRed + Maggiora.Item(OneDayDA).RiduzioneStip13
            End If
            Select Case Maggiora.Item(OneDayDA).TipoRiduzione
                Case "TES", "OPR"
                    DrCalcola.Item("EtiRiduz01") = Maggiora.Item(OneDayDA).NomeRiduzione & " Stip"
                    DrCalcola.Item("EtiDiRiduz01") = Maggiora.Item(OneDayDA).PercentDiStipendio
                    DrCalcola.Item("EtiSuRiduz01") = Maggiora.Item(OneDayDA).PercentSuStipendio
                    DrCalcola.Item("ImpRiduz01") = ImpoRed
                Case "INP"
                    DrCalcola.Item("EtiRiduz02") = Maggiora.Item(OneDayDA).NomeRiduzione
                    DrCalcola.Item("EtiDiRiduz02") = Maggiora.Item(OneDayDA).PercentDiStipendio
                    DrCalcola.Item("EtiSuRiduz02") = Maggiora.Item(OneDayDA).PercentSuStipendio
                    DrCalcola.Item("ImpRiduz02") = ImpoRed
                Case "FCR"
                    DrCalcola.Item("EtiRiduz03") = Maggiora.Item(OneDayDA).NomeRiduzione
                    DrCalcola.Item("EtiDiRiduz03") = Maggiora.Item(OneDayDA).PercentDiStipendio
                    DrCalcola.Item("EtiSuRiduz03") = Maggiora.Item(OneDayDA).PercentSuStipendio
                    DrCalcola.Item("ImpRiduz03") = ImpoRed
                Case Else
                    DrCalcola.Item("EtiRiduz04") = Maggiora.Item(OneDayDA).NomeRiduzione & " Stip"
                    DrCalcola.Item("EtiDiRiduz04") = Maggiora.Item(OneDayDA).PercentDiStipendio
                    DrCalcola.Item("EtiSuRiduz04") = Maggiora.Item(OneDayDA).PercentSuStipendio
                    DrCalcola.Item("ImpRiduz04") = ImpoRed
            End Select
        Loop
        DrCalcola.Item("Totaleritenute") = TotRitenu

        ' conversione mensile annua
        TotImptButto = (TotImptButto - TotRitenu) * 12

        ' TotImptButto is now the yearly gross net of withholdings. ImponibileAnnuo is twelve
        ' months of ImptoTot, contingency and professional retribution, plus the thirteenth-month
        ' amount.
        ImponibileAnnuo = ((ImptoTot + ContingenzaBase + RetribProfess) * 12) + ImpTredic + Voci14a

        ' Detractions are computed up to 2003 and from 2007, each on a different taxable base. For
        ' 2004 to 2006 none are computed, and the DET values stay 0.
        Select Case DataRif
            Case Is <= DateSerial(2003, 12, 31)
                Call ImpDetrazioni(DataRif, CLng(((ImptoTot + ContingenzaBase + RetribProfess) * 12) + Ore13), DETconiuge, DETfigli, DETAltriFamiliari, DETLavDip)
            Case DateSerial(2004, 1, 1) To DateSerial(2004, 12, 31)
                'calcolo detrazzione sonano le stesse
            Case DateSerial(2005, 1, 1) To DateSerial(2006, 12, 31)
                'calcolo detrazzione sonano le stesse
            Case Is > DateSerial(2006, 12, 31)
                ImpDetrazioni2007(DataRif, CLng(ImponibileAnnuo - TotRit), DETconiuge, DETfigli, DETAltriFamiliari, DETLavDip, "")

        End Select

        ' The no-tax area is computed on income less withholdings, and the family area on income
        ' less that area.
        NoTaxArea = CalcoloNoTaxArea(ImponibileAnnuo - TotRit, DataRif, MeseSucc, AnnoSucc, CodiceRe)
        NoFamiliArea = CalcoloNoFamiliArea(ImponibileAnnuo - NoTaxArea, TotRit, DataRif, MeseSucc, AnnoSucc, CodiceRe)

        ' From 2001 to 2006 the row shows the two deductions as a thirteenth of their yearly
        ' amount; otherwise it shows the detractions.
        Select Case DataRif
            Case DateSerial(2001, 1, 1) To DateSerial(2006, 12, 31)
                DrCalcola.Item("DeduzBase") = NoTaxArea / 13
                DrCalcola.Item("DeduzFam") = NoFamiliArea / 13
            Case Else
                DrCalcola.Item("DetLavDip") = DETLavDip
                DrCalcola.Item("Detconiuge") = DETconiuge
                DrCalcola.Item("Detfigli") = DETfigli
                DrCalcola.Item("DetAltriFamiliari") = DETAltriFamiliari
        End Select

        RedoGene = 0
        ' Gross IRPEF is computed per period: up to 2003 on the yearly net gross, afterwards on
        ' income less deductions and withholdings. A date of 31 Dec 2003 goes to the first case,
        ' because Select Case takes the first match. In 2004 to 2006 IRpef is derived as a
        ' percentage, so 3000 on 15000 gives 20.
        Select Case DataRif
            Case Is <= DateSerial(2003, 12, 31)
                ImpoIrpef = TotImptButto - (MediaPerc * 12)
                RedoGene = CalcoloIrpef(ImpoIrpef, IRpef, DataRif)
            Case DateSerial(2003, 12, 31) To DateSerial(2004, 12, 31)
                ImpoIrpef = ImponibileAnnuo - NoTaxArea - TotRit
                RedoGene = CalcoloIrpef(ImpoIrpef, PercScontIRPEF, DataRif)
                IRpef = CSng(RedoGene * 100 / ImpoIrpef)
            Case DateSerial(2005, 1, 1) To DateSerial(2006, 12, 31)
                ImpoIrpef = ImponibileAnnuo - NoTaxArea - NoFamiliArea - TotRit
                RedoGene = CalcoloIrpef(ImpoIrpef, PercScontIRPEF, DataRif)
                IRpef = CSng(RedoGene * 100 / ImpoIrpef)
            Case Is >= DateSerial(2007, 1, 1)
                ImpoIrpef = ImponibileAnnuo - TotRit
                RedoGene = CalcoloIrpef(ImpoIrpef, IRpef, DataRif)
        End Select
        ' Regional IRPEF is charged only in months 2 to 11, each carrying an eleventh of the
        ' yearly amount; January and December get 0.
        Select Case NumMese
            Case 2 To 11
                NamBo = CodiceRegione
                IrpefRegionale = CalcoloIrpefRegionale(NamBo, ImpoIrpef, DataRif)
                IrpefRegionale = IrpefRegionale / 11
            Case Else
                IrpefRegionale = 0
        End Select

        DrCalcola.Item("IrpefRegionale") = IrpefRegionale
        DrCalcola.Item("ImponibileIrpef") = TotImptButto / 12
        DrCalcola.Item("IrpefLordo") = RedoGene / 12

        ' In December the thirteenth month is taxed at the IRpef percentage, so 2000 at 23 gives
        ' 460. In other months both the tax and Ore13 are 0, so the net below adds nothing for it.
        If NumMese = 12 Then
            ImpIrpef = ((Ore13 - (DeducoNOIRPEF / 12)) * IRpef) / 100
            Ore13 = Ore13 - (DeducoNOIRPEF / 12)
        Else
            ImpIrpef = 0
            Ore13 = 0
        End If

        ' Outside 2005 and 2006, the monthly detractions are subtracted as a yearly sum; in those
        ' two years the deductions have already lowered the taxable income.
        If DataRif < DateSerial(2005, 1, 1) Or DataRif > DateSerial(2006, 12, 31) Then
            IrpefMese = RedoGene - ((DETconiuge + DETfigli + DETLavDip + DETAltriFamiliari) * 12)
        Else
            IrpefMese = RedoGene
        End If

        IrpefMese = IrpefMese + (ContToc * 12)

        ' From 2004 the yearly amounts are spread over 13 payments; before that, over 12.
        If DataRif >= Datapiugenn Then ' Inizio tredicesima
            DrCalcola.Item("ImponibileIrpef") = TotImptButto / 13
            DrCalcola.Item("IrpefLordo") = RedoGene / 13
            IrpefMese = IrpefMese / 13
            DrCalcola.Item("irpef") = IrpefMese + ImpIrpef

        Else
            IrpefMese = IrpefMese / 12
            DrCalcola.Item("irpef") = IrpefMese + ImpIrpef

        End If

        ' Net pay is the monthly gross after withholdings, minus monthly and regional IRPEF, plus
        ' the thirteenth month after its tax in December.
        ImptoNetto = (TotImptButto - MediaPerc * 12) / 12 - (IrpefMese + IrpefRegionale) + Ore13 - ImpIrpef
        DrCalcola.Item("stipendionetto") = ImptoNetto
        DsCalcoli.StipendioMese.Rows.Add(DrInserimento)

        ' FlagCalcolaStipendio is set only after the row has been added.
        FlagCalcolaStipendio = 1
        Return True

    End Function

End Module
