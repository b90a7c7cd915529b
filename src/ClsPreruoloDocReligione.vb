' Turns one worker's pre-tenure religion-teaching services into day and hour totals per school
' year, held in the DsCalcoli tables. ValutaAnniPreruoloReligione drives the flow in three steps.
' AggiornaDateServizi turns each service into IN/FIN boundary dates in DateServizi and tags each
' date with its school year. AggiornaPeriodiAnno pairs those dates into period rows in
' AnniPreruoloReligione, each with days, hours and title possession, and the driver then sums the
' days per year into AnniPreruoloReligioneTotale. All methods share the DsArchivi and DsCalcoli
' tables on VbAvvioCarriera, and the Bak methods are an alternative route over the same tables.
Imports CarDocRel.VBGenerali
Imports VB = Microsoft.VisualBasic
Public Class ClsPreruoloDocReligione
    Friend CalcoloEffettuato As Boolean = False
    ''' <summary>
    ''' Returns False when the code is empty or an error escapes the outer Try. Otherwise it returns
    ''' True, even if single years failed inside the loop, because those errors are shown and
    ''' skipped per row.
    ''' </summary>
    Friend Function ValutaAnniPreruoloReligione(ByRef CodiceDipende As String) As Boolean
        Dim giorni As Integer
        Dim OreSvolte As Integer
        Try
            ' Clearing the result tables first means each call rebuilds the results for one
            ' worker. DateServizi must be empty before AggiornaDateServizi adds its dates, or
            ' boundaries left from an earlier call would be paired in.
            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Clear()
            'rinfresco la vista
            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.Clear()
            VbAvvioCarriera.DsCalcoli.DateServizi.Clear()
            ' The clears run before this check, so an empty code still leaves the result tables
            ' empty.
            If CodiceDipende = "" Then
                Return False
            End If
            Dim d As DataTable = VbAvvioCarriera.DsArchivi.AnniScolastici.Clone

            'rimuovo in caso ci siano gia delle date
            VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione.DefaultView.RowFilter = "codicelavoratore like '" & CodiceDipende & "'"
            ' ToTable copies the filtered default view, so AggiornaDateServizi sees only this
            ' worker's services. The RowFilter stays set on the archive table's DefaultView after
            ' the call.
            AggiornaDateServizi(VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione.DefaultView.ToTable)
            Dim Filtro As String
            Filtro = "codicelavoratore like '" & CodiceDipende & "'"
            ' A separate view keeps the same worker filter. It feeds the period builder and
            ' supplies the mansione columns for the totals below.
            Dim ViewPreruolo As New DataView(VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione)
            ViewPreruolo.RowFilter = Filtro

            Dim ViewDateServizi As New DataView(VbAvvioCarriera.DsCalcoli.DateServizi)
            ViewDateServizi.Sort = "Datacorrente ASC , Tipo DESC"

            'imposto la sort: deve essere decrescente. altrimenti come gestisco i servizi che cominciano e finiscono nello stesso punto?
            'in modo che il fin venga prima dell'in
            AggiornaPeriodiAnno(ViewPreruolo.ToTable, ViewDateServizi)
            ' ToTable takes a sorted snapshot, so the rows of one year come together with the
            ' shortest period first, and later additions to the tables do not disturb the loop.
            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.DefaultView.Sort = "CodiceAnno ASC, Giorni ASC"
            For Each RigaPreruolo As DataRow In VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.DefaultView.ToTable.Rows
                Try 'aggiungo una rowy ai periodi e calcolo i giorni nell'anno

                    Dim CodiceAnno As Integer = RigaPreruolo("CodiceAnno")
                    Dim CodiceLavoratore As String = RigaPreruolo("CodiceLavoratore")

                    giorni = RigaPreruolo("Giorni")
                    OreSvolte = 0
                    Filtro = "codicelavoratore like '" & CodiceLavoratore & "' and CodiceAnno = '" & CodiceAnno & "'"

                    ' The day count is the sum over all of the worker's period rows in that year,
                    ' not just this row. For example, periods of 100 and 90 days give 190.
                    giorni = VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloreligione").Compute("Sum (giorni)", Filtro)
                    ' Hours are carried to the total only when the days summed over the year are
                    ' more than 180. Otherwise the year shows 0 hours.
                    If giorni > 180 Then
                        ' Hours come from the current row only. With the Giorni ASC sort, the
                        ' first pass over a year reads its shortest period, which is the 90-day
                        ' row in the 100 + 90 case.
                        OreSvolte = RigaPreruolo("OrarioSvolto")
                    End If
                    ' Each period row of a year with a positive sum tries to add a total row
                    ' carrying the same year sum. When the total table's constraints reject a
                    ' repeat, the ConstraintException handler reports it and the loop goes on.
                    If giorni > 0 Then
                        Dim RiTotale As DataRow = VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloreligioneTotale").NewRow
                        RiTotale.Item("CodiceLavoratore") = CodiceDipende
                        RiTotale.Item("CodiceAnno") = RigaPreruolo("CodiceAnno")
                        RiTotale.Item("C_AnnoScolastico") = RigaPreruolo("C_AnnoScolastico")
                        RiTotale.Item("Giorni") = giorni
                        RiTotale.Item("OrarioSvolto") = OreSvolte
                        ' The mansione columns are read from the first row of the worker's service
                        ' view, in table order, and so are the same for every year.
                        RiTotale.Item("Codicemansione") = ViewPreruolo.Item(0)("CodiceMansione")
                        RiTotale.Item("C_mansione") = ViewPreruolo.Item(0)("C_Mansione")
                        VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloReligionetotale").Rows.Add(RiTotale)
                    End If

                Catch ex As ConstraintException
                    MsgBar("Dato Duplicato non inserito", 0)
                Catch Err As Exception
                    MostraErrore(Err, "Calcolo Periodi Preruolo")
                End Try
            Next
            For Each RigaTotale As DataRow In VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale
                Dim Anno As Integer = RigaTotale.Item("CodiceAnno")
                ' A year's total is flagged when any of its period rows has the title. Years
                ' without a match keep the value the new row started with.
                Dim PossiedeTitolo() As DataRow = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Select("Possessotitolo = 'True' and CodiceAnno = '" & Anno & "'")
                If PossiedeTitolo.Length > 0 Then
                    RigaTotale.Item("Possessotitolo") = True
                End If
            Next


            Return True
        Catch Err As Exception
            MostraErrore(Err, "Calcolo Periodo Anni")
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Builds the boundary list in DateServizi from the given services, then inserts dates so that
    ''' starts and ends alternate, and tags every boundary with its school year. Errors on single
    ''' services are shown and skipped.
    ''' </summary>
    Private Function AggiornaDateServizi(ByVal TabellaServizi As DataTable) As Boolean
        Dim DateServizi As DataTable = VbAvvioCarriera.DsCalcoli.DateServizi

        Dim ViewDate As New DataView(DateServizi)
        ViewDate.Sort = "Datacorrente ASC"
        For Each Riga As DataRow In TabellaServizi.Rows
            Try
                ' Each service adds a start and an end boundary. A date the table's constraints
                ' reject is left as it is through the empty ConstraintException handlers.
                Dim InizioServizio As Date = Riga.Item("DataInizio")
                Dim FineServizio As Date = Riga.Item("DataFine")

                Try
                    Dim daterow As DataRow = DateServizi.NewRow
                    daterow.Item("Datacorrente") = InizioServizio
                    daterow.Item("Tipo") = "IN"
                    DateServizi.Rows.Add(daterow)
                Catch ex As ConstraintException 'SE LA CHIAVE ESISTE NON DEVO FARE NIENTE

                End Try
                Try
                    Dim daterow As DataRow = DateServizi.NewRow
                    daterow.Item("Datacorrente") = FineServizio
                    daterow.Item("Tipo") = "FIN"
                    DateServizi.Rows.Add(daterow)
                Catch ex As ConstraintException 'SE LA CHIAVE ESISTE NON DEVO FARE NIENTE

                End Try


            Catch Err As Exception
                MostraErrore(Err, "Date Servizi")
            End Try
        Next
        ' Tipo ASC puts FIN before IN on equal dates, which is the reverse of the order in the
        ' caller's view.
        ViewDate.Sort = "Datacorrente ASC, Tipo ASC"
        ' New boundaries are gathered in a clone and added afterwards. Adding them to DateServizi
        ' during the walk would reorder the sorted view and shift the indices being read.
        Dim TabellaIntermedia As DataTable = VbAvvioCarriera.DsCalcoli.DateServizi.Clone
        For i = 0 To ViewDate.Count - 2
            Dim Tipo As String = ViewDate(i)("Tipo")
            Dim TipoSucc As String
            TipoSucc = ViewDate(i + 1)("Tipo")
            ' Two starts or two ends in a row mean overlapping services, so an extra boundary
            ' splits the overlap. For example, services 1 Sep–30 Jun and 1 Jan–31 Mar sort as IN,
            ' IN, FIN, FIN. This step adds FIN 31 Dec and IN 1 Apr, giving the segments Sep–Dec,
            ' Jan–Mar and Apr–Jun.
            If Tipo = TipoSucc Then
                If Tipo = "IN" Then


                    Dim NuDataRow As DataRow = TabellaIntermedia.NewRow
                    Dim data As Date = ViewDate.Item(i + 1)("DataCorrente")
                    ' The earlier segment is closed the day before the next start, so the two
                    ' segments share no day.
                    NuDataRow.Item("Datacorrente") = data.AddDays(-1)
                    NuDataRow.Item("Tipo") = "FIN"
                    TabellaIntermedia.Rows.Add(NuDataRow)
                ElseIf Tipo = "FIN" Then
                    Dim NuDataRow As DataRow = TabellaIntermedia.NewRow
                    Dim data As Date = ViewDate.Item(i)("DataCorrente")
                    ' The next segment opens the day after the earlier end.
                    NuDataRow.Item("Datacorrente") = data.AddDays(1)
                    NuDataRow.Item("Tipo") = "IN"
                    TabellaIntermedia.Rows.Add(NuDataRow)
                End If
            End If
        Next

        For Each Riga As DataRow In TabellaIntermedia.Rows
            Dim NuDataRow As DataRow = DateServizi.NewRow
            NuDataRow.Item("Datacorrente") = Riga("Datacorrente")
            NuDataRow.Item("Tipo") = Riga("Tipo")
            ' The school-year label copied here is replaced for every row by the loop below.
            NuDataRow.Item("AnnoScolastico") = Riga("AnnoScolastico")
            DateServizi.Rows.Add(NuDataRow)
        Next

        For Each Riga As DataRow In DateServizi.Rows
            Dim DataCor As Date = Riga.Item("Datacorrente")
            Dim CodiceAnno As Integer
            Dim AnnoScol As String
            ' AggiornaPeriodiAnno reads the year code and label from the start boundary of each
            ' pair, so a period takes the year of its first day.
            TrovaAnnoPerData(DataCor, Date.MinValue, Date.MinValue, CodiceAnno, AnnoScol)
            Riga.Item("CodiceAnno") = CodiceAnno
            Riga.Item("AnnoScolastico") = AnnoScol

        Next
        Return True
    End Function
    ''' <summary>
    ''' Turns each consecutive pair in the sorted boundary view into one period row, then fills each
    ''' period's hours and title flag from the services in force on its first day. It returns True
    ''' when there are no services and False when a pair fails.
    ''' </summary>
    Private Function AggiornaPeriodiAnno(ByVal TabellaServizi As DataTable, ByVal DvDateServizi As DataView) As Boolean
        ' Period rows carry the worker code and mansione from C_Anagrafe rather than the driver's
        ' argument. The driver later filters those rows by this stored code.
        Dim CodiceDipende As String = VbAvvioCarriera.C_Anagrafe.CodiceDipende
        Dim CodiceMansione As Integer = VbAvvioCarriera.C_Anagrafe.Carriera.CodiceMansioneImmissione
        If TabellaServizi.Rows.Count = 0 Then Return True
        Dim DataInizioTotale As Date = TabellaServizi.Compute("MIN(DataInizio)", "")
        Dim DataFineTotale As Date = TabellaServizi.Compute("MAX(DataFine)", "")

        Dim CodiceAnno As Integer = 0
        Dim i As Integer
        ' Step 2 reads the entries as start/end pairs, so the view must alternate IN and FIN. With
        ' an odd count, the last DvDateServizi(i + 1) throws; the error is shown and the method
        ' returns False, leaving the earlier rows in place.
        For i = 0 To DvDateServizi.Count - 1 Step 2
            Try
                Dim DataCor As Date = DvDateServizi(i)("Datacorrente")
                Dim DataProx As Date = DvDateServizi(i + 1)("Datacorrente")
                CodiceAnno = DvDateServizi(i)("CodiceAnno")
                Dim AnnoSco As String = DvDateServizi(i)("AnnoScolastico")

                Dim Giorni As Integer
                Dim Mesi As Integer
                Dim Anni As Integer
                Dim GiorniTotali As Integer
                ' The end is moved one day forward so that the final day is counted too. For
                ' example, 1 Sep to 31 Dec is measured against 1 Jan, and GiorniTotali becomes the
                ' period's days.
                CalcDiffDate(DataCor, DataProx.AddDays(1), Anni, Mesi, Giorni, GiorniTotali)
                Dim NuovaRiga As DataRow = VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloreligione").NewRow
                NuovaRiga.Item("CodiceLavoratore") = CodiceDipende
                NuovaRiga.Item("CodiceAnno") = CodiceAnno
                NuovaRiga.Item("C_AnnoScolastico") = AnnoSco
                NuovaRiga.Item("DataInizio") = DataCor
                NuovaRiga.Item("DataFine") = DataProx
                NuovaRiga.Item("Giorni") = GiorniTotali
                ' Hours start at 0 and the title at False, and the next loop overwrites them from
                ' the services.
                NuovaRiga.Item("OrarioSvolto") = 0
                NuovaRiga.Item("Codicemansione") = CodiceMansione
                NuovaRiga.Item("PossessoTitolo") = False
                NuovaRiga.Item("C_Mansione") = TrovaNomeMansione(CodiceMansione, 0)
                VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloReligione").Rows.Add(NuovaRiga)
            Catch Err As Exception
                MostraErrore(Err, "Calcola Anno" & CodiceAnno.ToString)
                Return False
            End Try
        Next
        For Each Riga As DataRow In VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione
            ' Errors on a single row are swallowed by the empty Catch, so that row keeps its
            ' default hours and title.
            Try

                Dim DataInizioSede As Date = Riga.Item("DataInizio")
                Dim DataFineSede As Date = Riga.Item("DataFine")
                ' DataTable filter date literals sit between # in month/day/year form, hence the
                ' invariant format. The filter keeps the services whose range contains the
                ' period's first day.
                Dim Filtro As String = "DataInizio <= #" & DataInizioSede.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                Filtro &= " and DataFine >= #" & DataInizioSede.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                Dim Possesso As Boolean = False
                Dim OreSvolteAnno As Integer = 0
                ' The hours of all services covering that day add up, so overlapping services of 6
                ' and 4 hours give 10. The title flag is set if any of them has it.
                For Each rigaServ As DataRow In TabellaServizi.Select(Filtro)
                    OreSvolteAnno += rigaServ("orarioSvolto")
                    If rigaServ("PossessoTitolo") = True Then
                        Possesso = True
                    End If
                Next
                ' A sum of 0 keeps the 0 set when the row was created.
                If OreSvolteAnno > 0 Then
                    Riga.Item("OrarioSvolto") = OreSvolteAnno
                End If
                Riga.Item("PossessoTitolo") = Possesso
            Catch

            End Try
        Next
        Return True
    End Function
    ''' <summary>
    ''' Alternative calculation that walks the school years in AnniScolastici. For each year with
    ''' services lying fully inside its dates, it writes a total row whose days are summed from
    ''' AnniPreruoloReligione and whose hours stay at 0. Only AnniPreruoloReligione is cleared here.
    ''' </summary>
    Friend Function BakValutaAnniPreruoloReligione() As Boolean
        'Calcola gli anni valutabili (scolastici - in base anche ai soli giorni di servizio ma anche a blocco, se necessario)
        VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Clear()
        Dim CodiceDipende As String = VbAvvioCarriera.C_Anagrafe.CodiceDipende
        If CodiceDipende = "" Then Return False
        Dim d As DataTable = VbAvvioCarriera.DsArchivi.AnniScolastici.Clone

        'rimuovo in caso ci siano gia delle date
        VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione.DefaultView.RowFilter = "codicelavoratore like '" & CodiceDipende & "'"
        AggiornaDateServizi(VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione.DefaultView.ToTable)
        For Each Riga As DataRow In VbAvvioCarriera.DsArchivi.Tables("AnniScolastici").Rows
            Try
                Dim DataIniz As Date = Riga.Item("DataInizio")
                Dim DataFine As Date = Riga.Item("DataFine")
                ' Only services that start and end inside the school year match, so a service
                ' crossing a year boundary matches neither year.
                Dim Filtro As String = "codicelavoratore like '" & CodiceDipende & "' and DataInizio >= #" & DataIniz.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and DataFine <= #" & DataFine.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                Dim ViewPreruolo As New DataView(VbAvvioCarriera.DsArchivi.ServiziPreruoloReligione)
                ViewPreruolo.RowFilter = Filtro
                If ViewPreruolo.Count > 0 Then
                    ViewPreruolo.Sort = "DataInizio ASC"
                    Dim CodiceMansione As String
                    CodiceMansione = ViewPreruolo.Item(0).Item("C_mansione")

                    Dim NuovaRiga As DataRow


                    Try
                        ' The same worker-and-dates filter is applied to the period table, so only
                        ' period rows lying inside the school year are summed.
                        Dim giorni As Integer = VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloreligione").Compute("Sum (giorni)", Filtro)
                        If giorni > 0 Then
                            NuovaRiga = VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloreligioneTotale").NewRow
                            NuovaRiga.Item("CodiceLavoratore") = CodiceDipende
                            NuovaRiga.Item("CodiceAnno") = Riga.Item("CodiceAnno")
                            NuovaRiga.Item("C_AnnoScolastico") = Riga.Item("AnnoScolastico")
                            NuovaRiga.Item("Giorni") = giorni
                            NuovaRiga.Item("OrarioSvolto") = 0
                            NuovaRiga.Item("Codicemansione") = ViewPreruolo.Item(0)("CodiceMansione")
                            NuovaRiga.Item("C_mansione") = ViewPreruolo.Item(0)("C_Mansione")
                            VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloReligionetotale").Rows.Add(NuovaRiga)
                        End If
                    Catch ex As Exception
                        ShowError()
                    End Try

                End If

                ' The title propagation runs inside the loop over school years, so it repeats over
                ' all period rows for each year and sets the same flags again.
                Dim AnniPossTitolo() As DataRow = VbAvvioCarriera.DsCalcoli.Tables.Item("AnniPreruoloreligione").Select("PossessoTitolo ='True'")
                For i As Integer = 0 To AnniPossTitolo.Length - 1
                    Dim CodiceAnno As String = AnniPossTitolo(i).Item("CodiceAnno")
                    Dim RigheAnni() As DataRow = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.Select("CodiceAnno ='" & CodiceAnno & "'")
                    For Each Riga2 As DataRow In RigheAnni
                        Riga2.Item("PossessoTitolo") = True
                    Next
                Next

            Catch Err As Exception
                MostraErrore(Err, "Calcolo Periodi Preruolo")
            End Try
        Next
        Return True
    End Function
    ''' <summary>
    ''' Splits the services into segments between consecutive distinct boundary dates. It writes a
    ''' period row for each segment that has hours, all under the given year code and label.
    ''' </summary>
    Private Function BakAggiornaPeriodiAnno(ByVal TabellaServizi As DataTable, ByVal CodiceAnno As String, ByVal AnnoCor As String) As Boolean
        Try
            '  PICCOLO ALGORITMO NON TROPPO INTUITIVO PER SPEZZARE I PERIODI PER ANNO
            Dim TabFittizia As DataTable = New DataTable
            With TabFittizia
                .Columns.Add("DataCorrente", Type.GetType("System.DateTime"))
                .Columns.Add("Tipo", Type.GetType("System.String", True))
            End With
            Dim Dv As New DataView(TabFittizia)
            Dv.Sort = "Datacorrente ASC"
            For Each Riga As DataRow In TabellaServizi.Rows
                Dim DataInizio As Date = Riga.Item("DataInizio")
                Dim DataFine As Date = Riga.Item("DataFine")
                ' Find searches the Datacorrente sort key, so a date already present as a start or
                ' an end is not added twice. The end type here is written Fin.
                Dim indice As Integer = Dv.Find(DataInizio)
                If indice < 0 Then
                    Dim R As DataRow = TabFittizia.NewRow
                    R("Datacorrente") = DataInizio
                    R("Tipo") = "IN"
                    TabFittizia.Rows.Add(R)
                End If
                Dim indiceFin As Integer = Dv.Find(DataFine)
                If indiceFin < 0 Then
                    Dim R As DataRow = TabFittizia.NewRow
                    R("Datacorrente") = DataFine
                    R("Tipo") = "Fin"
                    TabFittizia.Rows.Add(R)
                End If
            Next
            Dim CodiceDipende As String = VbAvvioCarriera.C_Anagrafe.CodiceDipende
            Dim CodiceMansione As Integer = VbAvvioCarriera.C_Anagrafe.Carriera.CodiceMansioneImmissione
            Dim DataInizioTotale As Date = TabellaServizi.Compute("MIN(DataInizio)", "")
            Dim DataFineTotale As Date = TabellaServizi.Compute("MAX(DataFine)", "")


            Dim i As Integer = 0
            ' This walks every adjacent pair with step 1, so each gap between two dates is a
            ' candidate segment. From the second segment on, the start moves one day later so that
            ' it does not repeat the previous end.
            While i < Dv.Count
                Dim PossessoTitoloAnno As Boolean = False
                Dim dataCor As Date = Dv.Item(i).Item("DataCorrente")
                ' With a single boundary this index is out of range, so the outer Catch shows the
                ' error and returns False.
                Dim dataProx As Date = Dv.Item(i + 1).Item("Datacorrente")

                Dim filtroServ As String = "Datainizio <= #" & dataCor & "# and Datafine >= #" & dataProx & "#"
                Dim OreSvolteAnno As Integer = 0
                If i > 0 Then dataCor = dataCor.AddDays(1)
                ' Hours are summed over services that cover the whole segment. The title flag is
                ' set if any service in the table has it, whatever its dates.
                For Each Riga As DataRow In TabellaServizi.Rows
                    If Riga.Item("PossessoTitolo") = True Then
                        PossessoTitoloAnno = True
                    End If
                    Dim OreServizio As Integer = Riga.Item("OrarioSvolto")
                    Dim DataInizio As Date = Riga.Item("DataInizio")
                    Dim DataFine As Date = Riga.Item("DataFine")
                    If dataCor >= DataInizio And dataProx <= DataFine Then
                        OreSvolteAnno += OreServizio
                    End If
                Next
                If OreSvolteAnno > 0 Then
                    Dim Giorni As Integer
                    Dim Mesi As Integer
                    Dim Anni As Integer
                    CalcDiffDate(dataCor, dataProx.AddDays(1), Anni, Mesi, Giorni, 0)
                    Dim NuovaRiga As DataRow = VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloreligione").NewRow
                    NuovaRiga.Item("CodiceLavoratore") = CodiceDipende
                    NuovaRiga.Item("CodiceAnno") = CodiceAnno
                    NuovaRiga.Item("C_AnnoScolastico") = AnnoCor
                    NuovaRiga.Item("DataInizio") = dataCor
                    NuovaRiga.Item("DataFine") = dataProx
                    ' Days use a 360-day year and a 30-day month, so 1 year, 2 months and 5 days
                    ' gives 360 + 60 + 5 = 425.
                    NuovaRiga.Item("Giorni") = Anni * 360 + Mesi * 30 + Giorni
                    NuovaRiga.Item("OrarioSvolto") = OreSvolteAnno
                    NuovaRiga.Item("Codicemansione") = CodiceMansione
                    NuovaRiga.Item("PossessoTitolo") = PossessoTitoloAnno

                    NuovaRiga.Item("C_Mansione") = TrovaNomeMansione(CodiceMansione, 0)
                    VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloReligione").Rows.Add(NuovaRiga)
                End If
                ' The walk stops once a segment reaches the latest service end, so no later dates
                ' are paired.
                If dataProx >= DataFineTotale Then Exit While
                i += 1
            End While
            Return True
        Catch Err As Exception
            MostraErrore(Err, "Calcola Anno" & AnnoCor)
            Return False
        End Try
    End Function

End Class
