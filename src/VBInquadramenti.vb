''' <summary>
''' Works out salary classes and seniority positions from counts of service days, and fills DataRow
''' objects with the figures for the 1996 reclassification and for the move into the DSGA role.
''' Service is mostly counted in 30-day months and 360-day years. CalcolaPosizStipGiorni and
''' FasciaStipendio read band rows from the shared DsStipendi tables, while ClasseStipendioGiorni
''' maps a day count to fixed year bands without reading any table. Inquadramento96 and
''' InquadramentoDSGA chain these helpers with amount functions such as ImpStipendi, ImpFunzione and
''' VacanzAumento to derive old and new pay, the personal allowance covering any surplus, and
''' pro-rata increments. CalcolaPosizStipGiorni leaves a filter and sort on the Stipendi table's
''' DefaultView, and any later code reading that view sees them.
''' </summary>
Module VbInquadramenti

    ''' <summary>
    ''' Module-wide results table. AbakCreaTabellaInquadro96 only adds columns to it, so a DataTable
    ''' must be assigned here first.
    ''' </summary>
    Friend TBInquadro96 As DataTable
    ''' <summary>
    ''' Adds the 36 typed result columns. With acts on whatever TBInquadro96 holds, so a Nothing
    ''' field raises NullReferenceException. A second call on the same table raises
    ''' DuplicateNameException, because column names must be unique.
    ''' </summary>
    Friend Sub AbakCreaTabellaInquadro96()
        With TBInquadro96
            .Columns.Add("DataCorrente", Type.GetType("System.DateTime"))
            .Columns.Add("Mansione", Type.GetType("System.String"))
            .Columns.Add("AnniGiuridEcon", Type.GetType("System.Int16"))
            .Columns.Add("MesiGiuridEcon", Type.GetType("System.Single"))
            .Columns.Add("AnniSoloEcon", Type.GetType("System.Int16"))
            .Columns.Add("MesiSoloEcon", Type.GetType("System.Int16"))
            .Columns.Add("AnniComplessivi", Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi", Type.GetType("System.Int16"))
            .Columns.Add("Anni95", Type.GetType("System.Int16"))
            .Columns.Add("Posiz95", Type.GetType("System.Int16"))
            .Columns.Add("Classe96", Type.GetType("System.Int16"))
            .Columns.Add("Classe96Assegnata", Type.GetType("System.String"))
            .Columns.Add("AnniNellaClasse", Type.GetType("System.Int16"))
            .Columns.Add("AnniMancanti", Type.GetType("System.Int16"))
            .Columns.Add("OreAggiornamento", Type.GetType("System.Int16"))
            .Columns.Add("DataProssimoCambio", Type.GetType("System.DateTime"))
            .Columns.Add("ClasseSuccessiva", Type.GetType("System.Int16"))
            .Columns.Add("ClasseSuccessivaAssegnata", Type.GetType("System.String"))
            .Columns.Add("Stip95", Type.GetType("System.Decimal"))
            .Columns.Add("Funz95", Type.GetType("System.Decimal"))
            .Columns.Add("Aumenti95", Type.GetType("System.Decimal"))
            .Columns.Add("StipTot95", Type.GetType("System.Decimal"))
            .Columns.Add("Stip96", Type.GetType("System.Decimal"))
            .Columns.Add("StipTot96", Type.GetType("System.Decimal"))
            .Columns.Add("Adpersona", Type.GetType("System.Decimal"))
            .Columns.Add("AdpersonaMensile", Type.GetType("System.Decimal"))
            .Columns.Add("Incremento96", Type.GetType("System.Decimal"))
            .Columns.Add("MesiMaturati96", Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi96", Type.GetType("System.Int16"))
            .Columns.Add("Rateo96", Type.GetType("System.Decimal"))
            .Columns.Add("Rateo96Mensile", Type.GetType("System.Decimal"))
            .Columns.Add("Incremento97", Type.GetType("System.Decimal"))
            .Columns.Add("MesiMaturati97", Type.GetType("System.Int16"))
            .Columns.Add("MesiComplessivi97", Type.GetType("System.Int16"))
            .Columns.Add("Rateo97", Type.GetType("System.Decimal"))
            .Columns.Add("Rateo97Mensile", Type.GetType("System.Decimal"))

        End With


    End Sub

    ''' <summary>
    ''' Reclassifies one person as of 1996-01-01. It splits 1995 service into juridical and economic
    ''' months, places the 1995 salary and function, and finds the new class. It compares old total
    ''' pay with the new class salary to get the personal allowance. When enough time remains before
    ''' the next class, it also projects pro-rata increments for 1996 and 1997. Results are written
    ''' into RigaInquadro96 by column name, so the row must already carry every column named here.
    ''' </summary>
    Public Sub Inquadramento96(ByVal MansioneStipendio95 As Byte, ByVal MansioneFunzione95 As Integer, ByVal Mesitotali95 As Integer, ByVal MesiEconomici95 As Integer, ByVal MesiFunzione95 As Integer, ByRef RigaInquadro96 As DataRow)
        ' Any runtime error jumps to the handler at the end, and the columns already written stay
        ' as they are.
        On Error GoTo gestioneerrori
        Dim AnnoStipendio As Integer
        Dim AnnoFunzione As Integer
        Dim AnnoStipendio96 As Integer
        Dim AnnoStipendio97 As Integer

        Dim AnniEcon As Integer
        Dim CorrLiv As Integer
        Dim Classe95 As Integer
        Dim PosizFunzFin95 As Integer
        Dim AnniRuolo96 As Integer
        Dim MesiMancanti As Integer
        Dim MesiRuolo As Integer
        Dim MesiRuolo96 As Integer
        Dim MesiGiurEcon95 As Integer
        Dim MesiDebito95 As Integer
        Dim RestoMancAbs As Integer  'Resto aggiuntivo da togliere
        Dim MesiEconomici As Integer
        Dim MesiEconomiciDa95 As Integer
        Dim MesiDebito As Integer
        Dim MesiDebitoTot As Integer
        Dim MesiDebito97 As Integer
        Dim MesiDebitoRuolo As Integer
        Dim MesiFunzione96 As Integer
        Dim MesiMancTot96 As Integer
        Dim MesiMancGiur96 As Integer
        Dim MesiMancanti970 As Integer
        Dim MesiMancanti971 As Integer
        Dim MottoAnzGiKkComFin96 As Integer
        Dim MesiFermoNelLiv1 As Integer
        Dim VecchioStipendioLiv1 As Integer
        Dim FunzCorrenteSuccessivo96 As Integer
        Dim StipCorrenteSuccessivo As Integer
        Dim StipCorrenteSuccessivo96 As Integer
        Dim StipCorrenteSuccessivo97 As Integer
        Dim Stipendioadpersonazeroauto As Integer
        Dim StatoPosiz As Integer
        Dim giorniruolo96 As Integer
        Dim giorniruolo971 As Integer
        Dim GiorniEconomici As Integer
        Dim Giorniruolomesi As Integer
        Dim RestoMancAbs96 As Integer
        Dim RestoMancAbs97 As Integer
        Dim Errore96 As Integer
        Dim Errore97 As Integer
        Dim IncPercPreced As Single

        Dim VecchioStipendio96 As Decimal
        Dim VecchioStipendio97 As Decimal
        Dim VecchioStipendio98 As Decimal
        Dim StipComplessivoBase95 As Decimal
        Dim FunzBase95 As Decimal
        Dim VacStip95 As Decimal
        Dim AdpersonaInqua96 As Decimal
        Dim AdPersonaAnnuale As Decimal
        Dim Stipendio96 As Decimal
        Dim StipInquadroIniziale96 As Decimal
        Dim IncrementoMensile96 As Decimal
        Dim IncrementoAnnuale96 As Decimal
        Dim IncrementoMeseTotale96 As Decimal
        Dim IncrementoMessofferta As Decimal
        Dim ImpStipComp As Decimal
        Dim Incremento96 As Decimal
        Dim IncrementoTot96 As Decimal
        Dim IncrementoTot97 As Decimal
        Dim DifferenzaComplessiva97 As Decimal
        Dim Stinquadrandelevo As Decimal
        Dim Fnsimulandelevo As Decimal
        Dim Gieff As Decimal
        Dim GSimulandelevo As Decimal
        Dim TotLire970 As Decimal
        Dim TotLire971 As Decimal

        Dim DataProssima As Date
        Dim DataProssimoCambio As Date
        Dim DataProssimoCambio96 As Date
        Dim DataProssimoCambio96TemG As Date

        Dim ErrAumento95 As String
        Dim Nomeclasse96 As String = ""
        Dim errnomeclasse95 As String = ""
        ' The empty branch for codes 10 to 13 sends those roles straight to Exit Sub with the row
        ' untouched.
        Select Case MansioneStipendio95
            Case 10, 11, 12, 13
            Case Else
                ' Negative total months (role entry after 1996-01-01) and 1 to 12 months leave
                ' with a message. Zero months, and any count above 12, carry on.
                Select Case Mesitotali95
                    Case Is < 0
                        MsgBar("L'immissione in ruolo è successiva al 01.01.1996", 1)
                        Exit Sub
                    Case 1 To 12
                        MsgBar("L'immissione in ruolo è inferiore ad un anno, si è nell'anno di straordinariato", 1)
                        Exit Sub
                End Select

                VecchioStipendio96 = 0
                ImpStipComp = 0
                IncrementoMessofferta = 0
                Classe95 = 0
                MesiDebito95 = 0
                ' Months that count both juridically and economically: for example, 150 total with
                ' 30 economic-only months gives 120, stored as 10 years 0 months.
                MesiGiurEcon95 = Mesitotali95 - MesiEconomici95
                RestoMancAbs = 0

                RigaInquadro96.Item("CodiceMansione") = MansioneStipendio95.ToString

                ' 1995-12-31 plus one day, so the row is dated 1996-01-01.
                RigaInquadro96.Item("DataCorrente") = #12/31/1995#.AddDays(1)
                RigaInquadro96.Item("AnniGiuridEcon") = MesiGiurEcon95 \ 12
                RigaInquadro96.Item("MesiGiuridEcon") = MesiGiurEcon95 Mod 12
                RigaInquadro96.Item("AnniSoloEcon") = MesiEconomici95 \ 12
                RigaInquadro96.Item("MesiSoloEcon") = MesiEconomici95 Mod 12

                RigaInquadro96.Item("AnniComplessivi") = Mesitotali95 \ 12
                RigaInquadro96.Item("MesiComplessivi") = Mesitotali95 Mod 12

                ' Months become days at 30 per month, the unit the day-based helpers expect. The
                ' function call gets its own variables because GiorniEconomici is ByRef and the
                ' callee may zero it once the seniority threshold is met.
                Dim GiorniTot As Integer = Mesitotali95 * 30
                Dim GiorniEco As Integer = MesiEconomici95 * 30

                Dim GiornitotFunz As Integer = Mesitotali95 * 30
                Dim GiorniEcoFunz As Integer = MesiEconomici95 * 30

                ' The first call places the function, the second the salary. Both write
                ' DataProssima and StatoPosiz, so only the second call's values remain.
                ' MesiDebitoTot and MesiDebito are the months left to the next band on the full
                ' count and on the juridical count. They drive the projections below. If the
                ' salary call zeroed GiorniEco, the class lookup below sees only the added day.
                CalcolaPosizStipGiorni(#12/31/1995#, GiornitotFunz, GiorniEcoFunz, MansioneFunzione95, AnnoFunzione, errnomeclasse95, FunzCorrenteSuccessivo96, MesiMancTot96, MesiFunzione96, DataProssima, StatoPosiz)
                CalcolaPosizStipGiorni(#12/31/1995#, GiorniTot, GiorniEco, MansioneStipendio95, AnnoStipendio, errnomeclasse95, StipCorrenteSuccessivo96, MesiDebitoTot, MesiDebito, DataProssima, StatoPosiz)

                RigaInquadro96.Item("Anni95") = AnnoStipendio
                RigaInquadro96.Item("Scatti95") = StipCorrenteSuccessivo96

                Dim Mansione As Byte
                Mansione = MansioneStipendio95
                Dim Mesieco95 As Integer = Mesitotali95

                MesiMancanti = 0
                AnniEcon = 0
                ' Adding one day rounds the total up by exactly one month and leaves the economic
                ' months unchanged. For example, 100 months gives 3001 days, read as 101 months,
                ' while 20 economic months give 601 days, still read as 20. GiorniEco+1 is an
                ' expression, so zeroing inside the callee cannot reach GiorniEco. On 1996-01-01,
                ' a leftover of six or more months becomes a whole year.
                Classe95 = ClasseStipendioGiorni(#12/31/1995#.AddDays(1), GiorniTot + 1, GiorniEco + 1, Mansione, MesiMancanti, CorrLiv, AnniEcon, Nomeclasse96)

                ' Width of the class band in years: class 9 with next class 15 gives 6.
                ' AnniRuolo96 is the number of whole years still missing to the next class.
                PosizFunzFin95 = AnniEcon - Classe95
                AnniRuolo96 = MesiMancanti \ 12

                ' Below class 35 the figure is 60 (roles below 3) or 100, divided by the band
                ' width; class 0 uses the fixed values 10 and 16.666666. For example, role 5 in
                ' band 9-15 gets 100/6 ≈ 16.67, and with 5 missing years OreAggiornamento becomes
                ' 83 after Single-to-Integer rounding. From class 35 there is no next step, so the
                ' change date goes to 2100 and the figure is zero.
                If Classe95 < 35 Then
                    If MansioneStipendio95 < 3 Then
                        If Classe95 = 0 Then
                            IncPercPreced = 10
                        Else
                            IncPercPreced = 60 / PosizFunzFin95
                        End If
                    Else
                        If Classe95 = 0 Then
                            IncPercPreced = 16.666666
                        Else
                            IncPercPreced = 100 / PosizFunzFin95
                        End If
                    End If
                    If AnniRuolo96 > 0 Then
                        MesiFermoNelLiv1 = IncPercPreced * AnniRuolo96
                    End If
                    ' The next change falls on 1 January after the missing whole years, so 5
                    ' missing years give 2001-01-01.
                    DataProssimoCambio96 = DateSerial(1996 + AnniRuolo96, 1, 1)
                Else
                    DataProssimoCambio96 = DateSerial(2100, 1, 1)
                    MesiFermoNelLiv1 = 0
                End If


                RigaInquadro96.Item("Classe96") = Classe95.ToString
                RigaInquadro96.Item("AnniNellaClasse") = CorrLiv
                RigaInquadro96.Item("AnniMancanti") = AnniRuolo96
                RigaInquadro96.Item("OreAggiornamento") = MesiFermoNelLiv1
                RigaInquadro96.Item("DataProssimoCambio") = DataProssimoCambio96
                RigaInquadro96.Item("ClasseSuccessiva") = AnniEcon

                RigaInquadro96.Item("AnnoClasse96Assegnata") = Classe95
                RigaInquadro96.Item("NomeClasse96Assegnata") = Nomeclasse96
                RigaInquadro96.Item("AnnoClasseSuccessivaAssegnata") = AnniEcon
                ' Nomeclasse95 is a separate member from the local Nomeclasse96; it receives the
                ' change date and the next class year.
                RigaInquadro96.Item("NomeClasseSuccessivaAssegnata") = Nomeclasse95(DataProssimoCambio96, AnniEcon)

                Dim TotLireSupstip As Decimal

                ErrAumento95 = ""
                ' Stipendioadpersonazeroauto has not been assigned at this point, so it enters
                ' ImpAdPersona as zero.
                AdpersonaInqua96 = ImpAdPersona(#12/31/1995#, Stipendioadpersonazeroauto)
                ' The 1995 salary is the amount for the year reached plus the increase for the
                ' scatti count of the salary position. The function amount is built the same way
                ' from the function position.
                StipComplessivoBase95 = ImpStipendi(AnnoStipendio, MansioneStipendio95, #12/31/1995#) + ImpAumentiStip(#12/31/1995#, MansioneStipendio95, StipCorrenteSuccessivo96, 1)
                FunzBase95 = ImpFunzione(AnnoFunzione, MansioneFunzione95, #12/31/1995#) + ImpAumentiFunz(#12/31/1995#, MansioneFunzione95, FunzCorrenteSuccessivo96)
                VacStip95 = VacanzAumento(#12/31/1995#, AnnoStipendio, MansioneStipendio95, ErrAumento95)

                ' Old total pay adds a fixed 240000 to the salary, then the function amount, the
                ' VacanzAumento amount and the personal allowance. Stip95 shows the salary plus
                ' the same 240000.
                TotLireSupstip = FunzBase95 + StipComplessivoBase95 + 240000 + VacStip95 + AdpersonaInqua96
                RigaInquadro96.Item("Stip95") = StipComplessivoBase95 + 240000
                RigaInquadro96.Item("Funz95") = FunzBase95

                RigaInquadro96.Item("Aumenti95") = VacStip95
                RigaInquadro96.Item("StipTot95") = TotLireSupstip

                ' The new salary is the 1996-01-01 amount for the class found above, with nothing
                ' added.
                Stipendio96 = ImpStipendi(Classe95, Mansione, #12/31/1995#.AddDays(1))
                RigaInquadro96.Item("Stip96") = Stipendio96
                RigaInquadro96.Item("StipTot96") = Stipendio96

                ' Any surplus of old pay over the new salary is kept as a yearly personal
                ' allowance. For example, 20,500,000 against 20,000,000 gives 500,000. A surplus
                ' under 1000, including a negative one, is stored as zero.
                AdPersonaAnnuale = TotLireSupstip - Stipendio96
                If AdPersonaAnnuale < 1000 Then
                    AdPersonaAnnuale = 0
                End If
                RigaInquadro96.Item("AdPersonaAnnuale") = AdPersonaAnnuale
                ' With two or fewer missing years, the row keeps only the 1995 and 1996 figures.
                If AnniRuolo96 <= 2 Then Exit Sub
                ' Months to the next class are the next class year times 12 minus the months
                ' served, for example 15*12 - 170 = 10. Six months or fewer accepts the row and
                ' stops without projections.
                MesiRuolo = AnniEcon * 12 - Mesieco95
                If MesiRuolo <= 6 Then RigaInquadro96.AcceptChanges() : Exit Sub
                ' Per-role monthly increment, used below to price each scatto. Codes not listed
                ' leave both values at zero.
                Select Case MansioneStipendio95
                    Case 1
                        IncrementoMensile96 = 228000
                        VecchioStipendioLiv1 = 240
                    Case 2
                        IncrementoMensile96 = 288000
                        VecchioStipendioLiv1 = 240
                    Case 3
                        IncrementoMensile96 = 360000
                        VecchioStipendioLiv1 = 216
                    Case 4, 5
                        IncrementoMensile96 = 360000
                        VecchioStipendioLiv1 = 216
                    Case 6
                        IncrementoMensile96 = 360000
                        VecchioStipendioLiv1 = 216
                    Case 7
                        IncrementoMensile96 = 432000
                        VecchioStipendioLiv1 = 216
                    Case 8
                        IncrementoMensile96 = 432000
                        VecchioStipendioLiv1 = 192
                    Case 9
                        IncrementoMensile96 = 528000
                        VecchioStipendioLiv1 = 288
                    Case 10, 11
                        IncrementoMensile96 = 600000
                        VecchioStipendioLiv1 = 1200
                End Select

                ' First projection: the salary position is moved forward by MesiDebito, the months
                ' the juridical count needs to reach its next band, and the gain is priced against
                ' the current position.
                StipInquadroIniziale96 = ImpStipendi(AnnoStipendio, Mansione, #12/31/1995#)
                MesiEconomici = MesiEconomici95
                giorniruolo971 = MesiEconomici95 * 30
                MesiDebito97 = Mesitotali95 + MesiDebito
                Dim GiorniTot97 As Integer = (Mesitotali95 + MesiDebito) * 30 'Mesi Ruolo + Debito

                CalcolaPosizStipGiorni(#12/31/1995#, GiorniTot97, giorniruolo971, MansioneStipendio95, AnnoStipendio97, errnomeclasse95, StipCorrenteSuccessivo97, MesiMancanti970, MesiMancanti971, DataProssima, StatoPosiz)
                ' Salary gain from the current year to the projected year, minus the scatti that
                ' disappear times IncrementoMensile96; for example, 3 scatti now and 1 later at
                ' 360000 removes 720000. Fnsimulandelevo is the matching gain for the function,
                ' and the two together form the increase over the band.
                Stinquadrandelevo = ImpStipendi(AnnoStipendio97, Mansione, #12/31/1995#) - StipInquadroIniziale96 - ((StipCorrenteSuccessivo96 - StipCorrenteSuccessivo97) * IncrementoMensile96)

                Fnsimulandelevo = ImpFunzione(AnnoStipendio97, MansioneFunzione95, #12/31/1995#) - ImpFunzione(AnnoStipendio, MansioneFunzione95, #12/31/1995#)
                DifferenzaComplessiva97 = Stinquadrandelevo + Fnsimulandelevo   'prima differenza complessiva 97

                ' The projected year is overwritten by MesiDebito97/12, rounded to the nearest
                ' integer with halves going to even: 126/12 = 10.5 gives 10.
                AnnoStipendio97 = MesiDebito97 / 12

                ' Gieff is the juridical months already served within the current year position,
                ' and GSimulandelevo is the span in months to the projected position. The 18s
                ' cancel, so the yearly figure is the increase times Gieff over the span:
                ' 1,200,000 × 24 / 72 = 400,000.
                Gieff = MesiGiurEcon95 - (AnnoStipendio * 12)
                GSimulandelevo = ((AnnoStipendio97 - AnnoStipendio) * 12)

                ' When Gieff exceeds the span, it is reduced by the span once.
                If Gieff > GSimulandelevo Then Gieff = Gieff - GSimulandelevo
                IncrementoAnnuale96 = 18.0 * DifferenzaComplessiva97 * Gieff / (GSimulandelevo * 18)

                ' Each change date is 1995-12-31 plus the months minus one. For example,
                ' MesiDebito 13 gives 1996-12-31, which the checks below count as 1996.
                DataProssimoCambio = DateAdd("m", MesiDebito - 1, #12/31/1995#)

                ' Second projection: the same pricing, but moving forward by MesiDebitoTot, the
                ' months the full day count needs to reach its next band.
                MesiEconomiciDa95 = MesiEconomici95
                GiorniEconomici = MesiEconomiciDa95 * 30
                MesiDebitoRuolo = Mesitotali95 + MesiDebitoTot
                giorniruolo96 = MesiDebitoRuolo * 30
                CalcolaPosizStipGiorni(#12/31/1995#, giorniruolo96, GiorniEconomici, MansioneStipendio95, AnnoStipendio96, errnomeclasse95, StipCorrenteSuccessivo, MottoAnzGiKkComFin96, MesiMancGiur96, DataProssima, StatoPosiz)
                MesiRuolo96 = Mesitotali95 - (AnnoStipendio * 12)
                Stinquadrandelevo = ImpStipendi(AnnoStipendio96, Mansione, #12/31/1995#) - ImpStipendi(AnnoStipendio, Mansione, #12/31/1995#) - ((StipCorrenteSuccessivo96 - StipCorrenteSuccessivo) * IncrementoMensile96)
                Fnsimulandelevo = ImpFunzione(AnnoStipendio96, MansioneFunzione95, #12/31/1995#) - ImpFunzione(AnnoStipendio, MansioneFunzione95, #12/31/1995#)
                IncrementoMeseTotale96 = Stinquadrandelevo + Fnsimulandelevo
                ' Span in months between the projected and current year positions; a zero span
                ' leaves Incremento96 at 0. Otherwise the increase is scaled by the months served
                ' over the span and by 18/12: 1,200,000 × 24 × 18 / (72 × 12) = 600,000.
                Giorniruolomesi = ((AnnoStipendio96 - AnnoStipendio) * 12)
                Incremento96 = 0

                If Giorniruolomesi > 0 Then

                    Incremento96 = 18.0 * IncrementoMeseTotale96 * MesiRuolo96 / (Giorniruolomesi * 12)

                End If

                DataProssimoCambio96TemG = DateAdd("m", MesiDebitoTot - 1, #12/31/1995#)

                ' The order of the two change dates decides which projection feeds 1996 and which
                ' feeds 1997. If the dates are equal, the first projection feeds whichever year it
                ' falls in. If one projection comes first, it feeds its own year, and if the other
                ' falls in 1997, the difference between the two increases goes to 1997. Dates
                ' after 1997-12-31 feed neither year.
                If DataProssimoCambio = DataProssimoCambio96TemG Then
                    If DataProssimoCambio <= DateSerial(1996, 12, 31) Then
                        TotLire970 = IncrementoAnnuale96
                        IncrementoTot96 = DifferenzaComplessiva97
                        Errore96 = GSimulandelevo
                        RestoMancAbs96 = Gieff
                    ElseIf (DataProssimoCambio > DateSerial(1996, 12, 31) And DataProssimoCambio96TemG <= DateSerial(1997, 12, 31)) Then
                        TotLire971 = IncrementoAnnuale96
                        IncrementoTot97 = DifferenzaComplessiva97
                        Errore97 = GSimulandelevo
                        RestoMancAbs97 = Gieff
                    End If

                ElseIf DataProssimoCambio > DataProssimoCambio96TemG Then
                    If DataProssimoCambio96TemG <= DateSerial(1996, 12, 31) Then
                        TotLire970 = Incremento96
                        IncrementoTot96 = IncrementoMeseTotale96
                        Errore96 = Giorniruolomesi
                        RestoMancAbs96 = MesiRuolo96
                        If DataProssimoCambio >= DateSerial(1996, 12, 31) And DataProssimoCambio <= DateSerial(1997, 12, 31) Then
                            IncrementoTot97 = DifferenzaComplessiva97 - IncrementoMeseTotale96
                            Errore97 = Giorniruolomesi
                            RestoMancAbs97 = Gieff
                            ' A zero span leaves the 1997 amount at zero here.
                            If Errore97 > 0 Then TotLire971 = 18.0 * IncrementoTot97 * RestoMancAbs97 / (Errore97 * 12)
                        End If

                    ElseIf DataProssimoCambio96TemG > DateSerial(1996, 12, 31) And DataProssimoCambio96TemG <= DateSerial(1997, 12, 31) Then
                        TotLire971 = Incremento96
                        IncrementoTot97 = IncrementoMeseTotale96
                        Errore97 = Giorniruolomesi
                        RestoMancAbs97 = MesiRuolo96
                    End If

                ElseIf DataProssimoCambio < DataProssimoCambio96TemG Then
                    If DataProssimoCambio <= DateSerial(1996, 12, 31) Then
                        TotLire970 = IncrementoAnnuale96
                        IncrementoTot96 = DifferenzaComplessiva97
                        Errore96 = GSimulandelevo
                        RestoMancAbs96 = Gieff

                        If DataProssimoCambio96TemG >= DateSerial(1996, 12, 31) And DataProssimoCambio96TemG <= DateSerial(1997, 12, 31) Then
                            IncrementoTot97 = IncrementoMeseTotale96 - DifferenzaComplessiva97
                            Errore97 = GSimulandelevo
                            RestoMancAbs97 = MesiRuolo96
                            TotLire971 = 18.0 * IncrementoTot97 * RestoMancAbs97 / (Errore97 * 12)
                        End If

                    ElseIf DataProssimoCambio > DateSerial(1996, 12, 31) And DataProssimoCambio <= DateSerial(1997, 12, 31) Then
                        TotLire971 = IncrementoAnnuale96
                        IncrementoTot97 = DifferenzaComplessiva97
                        Errore97 = GSimulandelevo
                        RestoMancAbs97 = Gieff

                    End If

                End If
                ' Each year's rateo is recomputed from the chosen increase, the months accrued and
                ' the span, but only when both the provisional amount and the span are positive.
                ' For 1996 the 18s cancel (1,200,000 × 24 / 72 = 400,000). The 1997 formula
                ' divides by span × 12 and so gives 1.5 times that share.
                If TotLire970 > 0 And Errore96 > 0 Then
                    TotLire970 = 18.0 * IncrementoTot96 * RestoMancAbs96 / (Errore96 * 18)
                    RigaInquadro96.Item("Incremento96") = IncrementoTot96
                    RigaInquadro96.Item("MesiMaturati96") = RestoMancAbs96
                    RigaInquadro96.Item("MesiComplessivi96") = Errore96
                    RigaInquadro96.Item("Rateo96Annuale") = TotLire970
                End If
                If TotLire971 > 0 And Errore97 > 0 Then
                    TotLire971 = 18.0 * IncrementoTot97 * RestoMancAbs97 / (Errore97 * 12)
                    RigaInquadro96.Item("Incremento97") = IncrementoTot97
                    RigaInquadro96.Item("MesiMaturati97") = RestoMancAbs97
                    RigaInquadro96.Item("MesiComplessivi97") = Errore97
                    RigaInquadro96.Item("Rateo97Annuale") = TotLire971
                End If

                ImpStipComp = TotLire970
                IncrementoMessofferta = TotLire971

                VecchioStipendio97 = VecchioStipendio96 + TotLire970
                VecchioStipendio98 = VecchioStipendio96 + TotLire970 + TotLire971

                ' Commits every value written to the row.
                RigaInquadro96.AcceptChanges()

        End Select

        ' Normal exit, so control does not run into the handler.
        Exit Sub


' Error 5 shows the message and leaves. Errors 430 and 91 show it and leave,
' and 3021 leaves without a message. Any other error shows it and falls out of the procedure. In
' no case is the row accepted.
gestioneerrori:
        Select Case Err.Number
            Case 5
                ShowError()
                Exit Sub
            Case 430, 91
                ShowError()
                Exit Sub
            Case 3021
                Exit Sub

            Case Else
                ShowError()

        End Select

    End Sub

    ''' <summary>
    ''' Places a day count on the salary scale of a role as of a date no later than 1995-12-31. It
    ''' returns the band year, the band name with a scatti suffix, the months to the next band and
    ''' the next change date. The juridical part (total minus economic days) is measured first. When
    ''' there are economic days and that part is below the role threshold, the full count is
    ''' measured as well, and scatti are the number of band rows between the two positions.
    ''' </summary>
    Public Sub CalcolaPosizStipGiorni(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByRef GiorniEconomici As Integer, ByVal Mansione As Integer, ByRef AnnoClasseAssegnata As Integer, ByRef ClasseAssegnata As String, ByRef Scatti As Integer, ByRef MesiMancTot As Integer, ByRef MesiMancGiur As Integer, ByRef DataProssima As Date, Optional ByVal Stato As Integer = 0)
        Dim AnnoClasseAttualeGiur As Integer
        Dim ClasseAttualeGiur As Integer
        Dim AnnoClasseSuccGiur As Integer
        Dim AnnoClasseAttualeTot As Integer
        Dim ClasseAttualeTot As Integer
        Dim AnnoClasseSuccTot As Integer
        Dim DataProxClasseGiur As Date
        Dim DataProxMesiGiur As Date
        Dim DataProxClasseTot As Date
        Dim reDataProxClasseGiur As Date
        Dim QueryStip As String
        Dim indice As Integer
        Dim GiorniTot As Integer
        Dim MesiTot As Integer
        Dim AnniTot As Integer
        Dim GiorniGiur As Integer
        Dim MesiGiur As Integer
        Dim AnniGiur As Integer
        Dim AnniEconUsati As Integer
        Dim MesiEconUsati As Integer
        Dim IndiceGiur As Integer
        Dim IndiceTot As Integer
        Dim Lab As String
        Dim ClasseLiv As Integer

        Stato = -1
        ' Scatti starts at zero, so every early exit reports no scatti.
        Scatti = 0

        'La posizione stipendiale viene valutata sulla base del servizio giuridico complessivo derivante dalla 
        '  valutazione anche dell'eventuale preruolo

        If DataCalcolo > #12/31/1995# Then
            Lab = "Attenzione la posizione stipendiale presenta degli errori DataCalcolo > Fine 95"
            MsgBar(Lab, 0)
            Exit Sub
        ElseIf DataCalcolo < DateValue("01 /01/1980") Then
            MsgBox("La data di conferma in ruolo è precedente al 01/01/1981", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        ElseIf GiorniEconomici > GiorniTotali Then
            Lab = "Attenzione la posizione stipendiale presenta degli errori"
            MsgBar(Lab, 0)
            Exit Sub
        End If

        ' Salary level 31 is read from the level 30 rows.
        ClasseLiv = LivelloStipendio(Mansione)
        If ClasseLiv = 31 Then ClasseLiv = 30   ' direttore servizi
        ' Juridical days are the total minus the economic-only days. Once they reach the role
        ' threshold, the whole total counts and the economic days are cleared, in the caller's
        ' variable too since the parameter is ByRef. For example, role 3 with 7000 total and 300
        ' economic days has 6700 ≥ 6480, so indice becomes 7000.
        indice = GiorniTotali - GiorniEconomici
        If GiorniEconomici > 0 Then
            If ControllaAnzianita(DataCalcolo, Mansione, GiorniTotali - GiorniEconomici) Then
                indice = GiorniTotali : GiorniEconomici = 0
            End If
        End If
        ' GiorniTotali fills AnniGiur, MesiGiur and GiorniGiur, while indice fills AnniTot,
        ' MesiTot and GiorniTot.
        DividiGiorni(GiorniTotali, AnniGiur, MesiGiur, GiorniGiur, Stato)
        DividiGiorni(indice, AnniTot, MesiTot, GiorniTot, Stato)
        DividiGiorni(GiorniEconomici, AnniEconUsati, MesiEconUsati, GiorniTot, Stato)
        ' The lookup on the juridical count returns the band year reached, the next band year and
        ' the band name. It also puts in DataProxClasseGiur the start date of the contract table
        ' used, which the scatti lookup below filters on.
        FasciaStipendio(DataCalcolo, Mansione, indice, ClasseAttualeGiur, AnnoClasseAttualeGiur, AnnoClasseSuccGiur, Stato, ClasseAssegnata, DataProxClasseGiur)
        AnnoClasseAssegnata = ClasseAttualeGiur
        ' Months to the next band, from the indice split: with next band 15 and 10 years 4 months,
        ' (15-10)*12 - 4 = 56. The change date is DataCalcolo plus those months.
        MesiMancGiur = ((AnnoClasseSuccGiur - AnniTot) * 12) - (MesiTot)

        reDataProxClasseGiur = DataCalcolo.AddMonths(MesiMancGiur)
        ' With no separate economic part, the name gets "/0", both month counts and the date come
        ' from the juridical count, and no scatti are recorded.
        If indice = GiorniTotali Then
            ClasseAssegnata = ClasseAssegnata.ToString + "/0"
            MesiMancTot = MesiMancGiur
            DataProssima = reDataProxClasseGiur
            AnnoClasseAssegnata = ClasseAttualeGiur
            Scatti = 0
            Lab = ""
            MsgBar(Lab, 0)
            Exit Sub
        End If
        ' A second lookup on the full day count; the earlier of the two change dates is the one
        ' reported.
        FasciaStipendio(DataCalcolo, Mansione, GiorniTotali, ClasseAttualeTot, AnnoClasseAttualeTot, AnnoClasseSuccTot, Stato)
        MesiMancTot = ((AnnoClasseSuccTot - AnniGiur) * 12) - MesiGiur
        DataProxMesiGiur = DataCalcolo.AddMonths(MesiMancGiur)
        DataProxClasseTot = DataCalcolo.AddMonths(MesiMancTot)
        If DataProxMesiGiur < DataProxClasseTot Then
            DataProssima = DataProxMesiGiur
        Else
            DataProssima = DataProxClasseTot
        End If
        Scatti = 0
        ' Scatti are the difference between the positions of the two band years among the Stipendi
        ' rows for this level and contract date, sorted by Anno. For example, band 9 at position 2
        ' and band 15 at position 3 give "/1". Find returns -1 for a year that is not in the view.
        ' The filter and sort stay set on the table's shared DefaultView.
        QueryStip = "livello =" & ClasseLiv & " and datainizio = #" & DataProxClasseGiur.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        DsStipendi.Tables("Stipendi").DefaultView.RowFilter = QueryStip
        DsStipendi.Tables("Stipendi").DefaultView.Sort = "Anno"
        IndiceGiur = DsStipendi.Tables("Stipendi").DefaultView.Find(ClasseAttualeGiur)
        IndiceTot = DsStipendi.Tables("Stipendi").DefaultView.Find(ClasseAttualeTot)
        Scatti = IndiceTot - IndiceGiur
        ClasseAssegnata = ClasseAssegnata & "/" & Scatti.ToString.Trim
        Stato = 0
    End Sub

    ''' <summary>
    ''' Maps a day count to a fixed seniority band without reading any table, and returns the band's
    ''' starting year. Through ByRef it also gives the band name, the next band start, the whole
    ''' years inside the band and the months still missing. Dates before 1995-12-31 return 0 at
    ''' once.
    ''' </summary>
    Friend Function ClasseStipendioGiorni(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByRef Giornieconomici As Integer, ByVal CodiceMansione As Integer, ByRef MesiMancanti As Integer, ByRef AnniFattiNellaClasse As Integer, ByRef ClasseSucc As Integer, Optional ByRef NomeClasse As String = "") As Integer
        Dim AnniEcon As Integer
        Dim AnniEconomici As Integer
        Dim MesiTotali As Integer
        Dim AnniRuolo As Integer
        Dim ClasseNumerica As Integer
        Dim ClasseSuccessiva As Integer
        ClasseStipendioGiorni = 0
        If DataCalcolo < #12/31/1995# Then Exit Function

        If DataCalcolo = #12/31/1995# Then
            ClasseStipendioGiorni = 0
        Else
            ClasseStipendioGiorni = DataCalcolo.Month - 1
        End If
        ' Once the juridical days reach the role threshold, the economic days are cleared, and so
        ' is the caller's variable when one is passed.
        If ControllaAnzianita(DataCalcolo, CodiceMansione, GiorniTotali - Giornieconomici) Then Giornieconomici = 0
        ' Total days round up to whole months (3001 days give 101), while economic days round
        ' down; AnniEconomici holds a month count.
        MesiTotali = GiorniTotali \ 30
        If GiorniTotali Mod 30 > 0 Then MesiTotali = MesiTotali + 1
        AnniEconomici = Giornieconomici \ 30
        AnniRuolo = MesiTotali - AnniEconomici

        ' Juridical months split into whole years and leftover months. Only on 1996-01-01 does a
        ' leftover of six or more add a year, and on that date the leftover is dropped either way.
        AnniEcon = AnniRuolo \ 12
        AnniRuolo = AnniRuolo Mod 12
        If DataCalcolo = #12/31/1995#.AddDays(1) Then
            If AnniRuolo >= 6 Then AnniEcon = AnniEcon + 1 : AnniRuolo = 0
            AnniRuolo = 0
        End If
        ' Before 2009-09-01 the first band is 0-2; from that date it is 0-8. A negative year count
        ' matches no case and leaves both the band start and the next band at 0.
        If DataCalcolo < DateSerial(2009, 9, 1) Then
            Select Case AnniEcon
                Case 0 To 2
                    NomeClasse = "0-2" : ClasseNumerica = 0 : ClasseSuccessiva = 3
                Case 3 To 8
                    NomeClasse = "3-8" : ClasseNumerica = 3 : ClasseSuccessiva = 9
                Case 9 To 14
                    NomeClasse = "9-14" : ClasseNumerica = 9 : ClasseSuccessiva = 15
                Case 15 To 20
                    NomeClasse = "15-20" : ClasseNumerica = 15 : ClasseSuccessiva = 21
                Case 21 To 27
                    NomeClasse = "21-27" : ClasseNumerica = 21 : ClasseSuccessiva = 28
                Case 28 To 34
                    NomeClasse = "28-34" : ClasseNumerica = 28 : ClasseSuccessiva = 35
                Case Is > 34
                    NomeClasse = "da 35" : ClasseNumerica = 35 : ClasseSuccessiva = 100
            End Select
        Else
            Select Case AnniEcon
                Case 0 To 8
                    NomeClasse = "0-8" : ClasseNumerica = 0 : ClasseSuccessiva = 9
                Case 9 To 14
                    NomeClasse = "9-14" : ClasseNumerica = 9 : ClasseSuccessiva = 15
                Case 15 To 20
                    NomeClasse = "15-20" : ClasseNumerica = 15 : ClasseSuccessiva = 21
                Case 21 To 27
                    NomeClasse = "21-27" : ClasseNumerica = 21 : ClasseSuccessiva = 28
                Case 28 To 34
                    NomeClasse = "28-34" : ClasseNumerica = 28 : ClasseSuccessiva = 35
                Case Is > 34
                    NomeClasse = "da 35" : ClasseNumerica = 35 : ClasseSuccessiva = 100
            End Select

        End If
        ' Example: 121 months on 1996-01-01 give 10 years, and the 1-month leftover is dropped.
        ' That is band 9-14 with next band 15, one year inside the band, and 15*12 - (10*12 + 0) =
        ' 60 missing months. A negative result is clamped to 0.
        ClasseSucc = ClasseSuccessiva
        AnniFattiNellaClasse = AnniEcon - ClasseNumerica
        MesiMancanti = ClasseSuccessiva * 12 - ((AnniFattiNellaClasse + ClasseNumerica) * 12 + AnniRuolo)
        If MesiMancanti < 0 Then MesiMancanti = 0
        Return CType(ClasseNumerica.ToString(), System.Int32)
    End Function

    ''' <summary>
    ''' Finds the highest band year in the Stipendi table that does not exceed the whole years of a
    ''' day count, plus the neighbouring band years and the band name. Dates up to 1995-12-31 use
    ''' the latest contract start in QDateStipendi on or before that date; later dates use the
    ''' 1996-01-01 rows. Returns False for a year before 1970 or when no contract date qualifies,
    ''' and True otherwise.
    ''' </summary>
    Public Function FasciaStipendio(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal GiorniCorrenti As Integer, ByRef AnnoFasciaCorrente As Integer, ByRef AnnoFasciaPrecedente As Integer, ByRef AnnoFasciaSuccessiva As Integer, ByRef Stato As Integer, Optional ByRef ClasseCorrente As String = "", Optional ByRef DataContratto As Date = #12:00:00 AM#) As Boolean

        Dim DataPerRicerca As Date
        Dim ClasseLiv As Integer
        Dim hAnniEcon As Integer
        Dim GiorniEconomici As Integer
        Dim AnniEconomici As Integer
        Dim GiorniGiuridici As Integer
        Dim Criterio As String
        Dim Ordinamento As String
        Dim RecordStipendio() As DataRow
        Dim DescrErr As String
        Dim VistaStipendi As DataView

        If Not IsDate(DataCalcolo) Then
            DescrErr = "TrovaFasciaStip: Data errata "
            MsgBar(DescrErr, 0)
            Return False
        End If
        If Year(DataCalcolo) < 1970 Then
            DescrErr = "TrovaFasciaStip: Anno non valido "
            MsgBar(DescrErr, 0)
            Return False
        End If

        ' From here on, errors show a message and resume at the next statement, so the function
        ' can return True with partial outputs.
        On Error GoTo ErrFasciaStipendio
        ' Only the whole years from DividiGiorni are used in the band search.
        DividiGiorni(GiorniCorrenti, AnniEconomici, GiorniEconomici, GiorniGiuridici, Stato)
        ClasseLiv = LivelloStipendio(Mansione)
        If ClasseLiv = 31 Then ClasseLiv = 30
        ' Dates go into filters as #M/dd/yyyy#, written with the invariant culture, which is the
        ' form DataTable expressions require for date literals.
        If DataCalcolo <= #12/31/1995# Then
            Ordinamento = "DataInizio ASC"
            Criterio = "DataInizio <= #" & DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
            RecordStipendio = DsStipendi.Tables("QDateStipendi").Select(Criterio, Ordinamento)
            If RecordStipendio.Length <= 0 Then Exit Function
            DataPerRicerca = CDate(RecordStipendio.Last()("DataInizio"))
        Else
            DataPerRicerca = DateValue("1/1/1996")
        End If
        DataContratto = DataPerRicerca
        ' A new DataView leaves the table's DefaultView untouched.
        VistaStipendi = New DataView(DsStipendi.Tables("Stipendi"))
        VistaStipendi.RowFilter = Nothing
        VistaStipendi.RowFilter = "livello = " & ClasseLiv & " and DataInizio = #" & DataPerRicerca.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        VistaStipendi.Sort = "Anno"
        Dim jx As Integer
        '#################CICLO PER TROVARE L'ANNO CON DATA ANTERIORE
        For jx = VistaStipendi.Count - 1 To 0 Step -1
            ' The scan runs from the highest year down and stops at the first year not above the
            ' years served. With rows 0, 3, 9, 15, 21, 28, 35 and 10 years, it picks 9, with
            ' neighbours 3 and 15.
            hAnniEcon = VistaStipendi(jx).Item("anno")
            If hAnniEcon <= AnniEconomici Then
                AnnoFasciaCorrente = hAnniEcon
                ClasseCorrente = VistaStipendi(jx).Item("Classe")
                Exit For
            End If
        Next
        ' At either end of the list, the missing neighbour repeats the band year found. If no row
        ' qualifies, jx ends at -1, AnnoFasciaCorrente keeps its incoming value and both
        ' neighbours come from the lowest row. An empty view gives 0 for both.
        If jx > 0 Then
            AnnoFasciaPrecedente = VistaStipendi(jx - 1).Item("anno")
        Else
            AnnoFasciaPrecedente = hAnniEcon
        End If
        If jx < VistaStipendi.Count - 1 Then
            AnnoFasciaSuccessiva = VistaStipendi(jx + 1).Item("anno")
        Else
            AnnoFasciaSuccessiva = hAnniEcon
        End If
        Return True

ErrFasciaStipendio:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Returns the band name for a role and band year, taken from the most recent Stipendi row
    ''' dated on or before DataCalcolo. With no matching row, indexing the empty view raises an
    ''' exception to the caller.
    ''' </summary>
    Public Function NomeFascia(ByVal DataCalcolo As Date, ByVal Codicemansione As Integer, ByVal AnnoFascia As Integer) As String
        Dim VistaStipendi As DataView

        Dim ClasseLiv As Integer
        ClasseLiv = LivelloStipendio(Codicemansione)
        If ClasseLiv = 31 Then ClasseLiv = 30
        VistaStipendi = New DataView(DsStipendi.Tables("Stipendi"))
        VistaStipendi.RowFilter = Nothing
        VistaStipendi.RowFilter = "livello = " & ClasseLiv & " and anno = " & AnnoFascia & " and datainizio <=  #" & DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        VistaStipendi.Sort = "datainizio DESC"
        NomeFascia = VistaStipendi(0).Item("Classe")


    End Function

    ''' <summary>
    ''' Counts the role days from DataGiur to DataCalcolo through DiffDate, in 360-day years and
    ''' 30-day months, and adds the pre-role days to get the total. Under 1440 pre-role days, the
    ''' juridical days equal the total. Otherwise they are the role days plus 1440 plus two thirds
    ''' of the excess, unless that figure already meets the role threshold, in which case the full
    ''' total counts.
    ''' </summary>
    Public Function InquadramentoDopoConfermaRuolo(ByVal DataCalcolo As Date, ByVal DataGiur As Date, ByVal GiorniPreruolo As Integer, ByVal Mansione As Byte, ByRef GiorniTotali As Integer, ByRef GiorniGiuridici As Integer) As Boolean

        Dim AnniGesGiur As Integer
        Dim MesiGesGiur As Integer
        Dim GiorniGesGiur As Integer
        Dim GiorniServizioGiuridico As Integer
        Dim GiorniValutati As Integer
        Dim GiorniAggiunti As Integer

        AnniGesGiur = 0
        MesiGesGiur = 0
        GiorniGesGiur = 0
        DiffDate(DataGiur, DataCalcolo, AnniGesGiur, MesiGesGiur, GiorniGesGiur, False)
        GiorniServizioGiuridico = (AnniGesGiur * 360) + (MesiGesGiur * 30) + GiorniGesGiur
        GiorniTotali = GiorniServizioGiuridico + GiorniPreruolo


        If GiorniPreruolo < 1440 Then
            GiorniGiuridici = GiorniTotali
        Else
            ' For example, 2000 pre-role days give 1440 + 560 × 2 / 3 = 1813.33, stored as 1813 in
            ' the Integer.
            GiorniValutati = 1440 + ((GiorniPreruolo - 1440) * 2 / 3)
            GiorniAggiunti = GiorniValutati + GiorniServizioGiuridico

            If ControllaAnzianita(DataCalcolo, Mansione, GiorniAggiunti) = True Then
                GiorniGiuridici = GiorniTotali
            Else
                GiorniGiuridici = GiorniAggiunti
            End If

        End If
        Return True

    End Function

    ''' <summary>
    ''' True when the days reach the role's requirement of 240, 216, 192 or 288 thirty-day months;
    ''' role 3 needs 216 × 30 = 6480 days. Codes 10-14 and 16, and any code not listed, require 0,
    ''' so every non-negative count passes.
    ''' </summary>
    Public Function ControllaAnzianita(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer) As Boolean
        Dim AnniRichiesti As Integer
        Dim GiorniRichiesti As Integer

        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                AnniRichiesti = 240
            Case 3, 4, 5, 6, 7, 26
                AnniRichiesti = 216
            Case 8, 25
                AnniRichiesti = 192
            Case 9
                AnniRichiesti = 288
            Case 10, 11, 12, 13, 14, 16
                AnniRichiesti = 0
        End Select
        GiorniRichiesti = AnniRichiesti * 30
        If GiorniGiuridici >= GiorniRichiesti Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Up to 1440 days count in full, and beyond that at two thirds, rounded by CInt: 2000 days
    ''' give 1440 + 1120/3 = 1813.33, so 1813.
    ''' </summary>
    Public Sub ValutaPeriodoPreruolo(ByVal GiorniPreruolo As Integer, ByRef GiorniGiuridici As Integer)

        If GiorniPreruolo <= 1440 Then
            GiorniGiuridici = GiorniPreruolo
        Else
            GiorniGiuridici = CInt(1440 + ((2 * (GiorniPreruolo - 1440) / 3)))
        End If

    End Sub

    ''' <summary>
    ''' Moves the juridical start date forward by the weighted days, counted as whole months. The
    ''' date comes back unchanged for 1440 days or fewer, or for more days than the role threshold.
    ''' For roles not listed, the threshold stays 0, so any count above 1440 leaves the date
    ''' unchanged.
    ''' </summary>
    Friend Function FDataRecuperoAnzianita(ByVal DataImGiuridica As Date, ByVal Mansione As Integer, ByVal GiorniGiuridici As Integer) As Date
        'Determina le nuove decorrenze economiche dopo la valutazione dell'anzianità preruolo
        Dim AnniAnzianita As Integer
        Dim AnniRichiesti As Integer = 0
        Dim MesiAnzianita As Integer
        Dim GiorniAnzianita As Integer

        If GiorniGiuridici <= 1440 Then
            Return DataImGiuridica
        End If

        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21
                AnniRichiesti = 240
            Case 3, 4, 5, 6, 7
                AnniRichiesti = 216
            Case 8
                AnniRichiesti = 192
            Case 9
                AnniRichiesti = 288
        End Select

        If GiorniGiuridici > AnniRichiesti * 30 Then
            Return DataImGiuridica
        End If

        AnniAnzianita = 0
        MesiAnzianita = 0
        GiorniAnzianita = 0
        DividiGiorni(GiorniGiuridici, AnniAnzianita, MesiAnzianita, GiorniAnzianita, 0)
        ' More than 15 leftover days count as a month, so 5 years 2 months 20 days move the date
        ' by 63 months.
        If GiorniAnzianita > 15 Then MesiAnzianita = MesiAnzianita + 1
        MesiAnzianita = MesiAnzianita + (AnniAnzianita * 12)
        Return DateAdd(DateInterval.Month, MesiAnzianita, DataImGiuridica)

    End Function

    ''' <summary>
    ''' Days needed to complete seniority, in 360-day years: 7200, 6480, 5760 or 8640 depending on
    ''' the role, and 100000 for any other code.
    ''' </summary>
    Public Function GiorniCompletaAnzianita(ByVal Mansione As Integer) As Integer
        Dim AnniRichiesti As Integer
        Select Case Mansione
            Case 1, 2, 17, 18, 19, 20, 21 'a 20
                Return 20 * 360
            Case 3, 4, 5, 6, 7 'a 18
                Return 18 * 360
            Case 8 'a 16
                Return 16 * 360
            Case 9
                Return 24 * 360
            Case Else
                Return 100000

        End Select

    End Function
    'In DSGA
    Public Sub InquadramentoDSGA(ByVal MesiRuoloForniti As Integer, ByVal GiorniRuolo As Integer,
                                 ByVal MesiEconomici As Integer, ByRef Giornieconomici As Integer, ByRef MansioneVecchia As Integer,
                                 ByRef MansioneNuova As Integer, ByVal DataCalcolo As Date, ByRef RigaInquadroDSGA As DataRow, Optional ByRef Stato As Integer = 0)
        ' Moves a role-3 person into MansioneNuova as of 2000-09-01. Old pay is rebuilt from the
        ' role-3 class, the seniority part and a pro-rata share toward the next class, and 70% of
        ' the gap between the two roles' starting salaries is added. The new role's class just
        ' below that total is then found, and the excess is turned into days of seniority inside
        ' it. The resulting position, next class and change date go into RigaInquadroDSGA.
        Dim ClasseVecchiaMansione As Integer
        Dim Giorniruolomesi As Integer
        Dim ClasseAlMomento As Byte
        Dim ClasseSucc As Byte
        Dim ClasseAttuale As Integer
        Dim ClasseTemp As Integer
        Dim GiorniClasse As Integer

        Dim DataUltimo96 As Date
        Dim DataConfermaImmRuolo As Date
        Dim DataProsCambioClasse As Date
        Dim DataCorrente As Date
        Dim StipInquadroClasseInfDir As Decimal
        Dim StipInquadroClasseSupDir As Decimal

        Dim MesiMaturati As Integer
        Dim MesiClasse As Integer
        Dim DifStipClasRes As Decimal
        Dim DifStipDir As Decimal
        Dim AdpersonaInquadramentoDsga As Decimal
        Dim DifStipTemporizza As Decimal
        Dim StipRateoMaturRes As Decimal
        Dim StipTotAssegn As Decimal
        Dim StipClasseSuccRes As Decimal
        Dim StipInizRespprimu As Decimal
        Dim StipInizDirsecumm As Decimal
        Dim differzainidrittoamm As Decimal
        Dim differenzainidrittoamm70 As Decimal
        Dim stipdicmcc As Decimal
        Dim StipInquadroIniziRespPrimu As Decimal
        Dim stipgodimresprammiprimi As Decimal
        Dim stipgodimresprammi As Decimal
        Dim AnniTemp As Integer
        Dim MesiTemp As Integer
        Dim GiorniTemp As Integer
        Dim GCDirezionali As Integer
        Dim AnniTot As Integer
        Dim MesiTot As Integer
        Dim GiorniTot As Integer
        Dim Gifinoa96 As Integer
        Dim RestoMesiFinoa96 As Integer
        Dim Anni96 As Integer

        ' Every error shows a message and resumes at the next statement.
        On Error GoTo ERRORE
        If MesiRuoloForniti < 0 Then Exit Sub

        ' Only role 3 and dates from 2000-09-01 on are accepted; otherwise the ByRef Stato is set
        ' to -1.
        If MansioneVecchia <> 3 Then
            MsgBar("Errore: le Mansioni sono errate", 0)
            Stato = -1
            Exit Sub
        End If
        If DataCalcolo < DateSerial(2000, 9, 1) Then
            MsgBar("Errore: le date sono errate", 0)
            Stato = -1
            Exit Sub
        End If
        DataUltimo96 = DateSerial(2000, 9, 1)
        DataConfermaImmRuolo = DateSerial(2001, 3, 1)
        AdpersonaInquadramentoDsga = 0
        'Determino quanti mesi ha di ruolo
        Gifinoa96 = DateDiff("m", DataUltimo96, DataCalcolo)
        RestoMesiFinoa96 = MesiRuoloForniti - Gifinoa96
        If GiorniRuolo > 15 Then RestoMesiFinoa96 = RestoMesiFinoa96 + 1
        Anni96 = RestoMesiFinoa96 \ 12
        GiorniRuolo = RestoMesiFinoa96 * 30
        Giornieconomici = MesiEconomici * 30
        ' On 2000-09-01, ClasseStipendioGiorni keeps the leftover months, so 125 months give band
        ' 9 with next band 15. ClasseAlMomento gets the years inside the band and Giorniruolomesi
        ' the months still missing.
        ClasseVecchiaMansione = ClasseStipendioGiorni(DataUltimo96, GiorniRuolo, Giornieconomici, MansioneVecchia, Giorniruolomesi, ClasseAlMomento, ClasseSucc)
        ' Starting salaries (class 0) of both roles, each with its VacanzAumento amount; only 70%
        ' of their difference is carried into the new pay.
        StipInizRespprimu = ImpStipendi(0, MansioneVecchia, DataUltimo96) + VacanzAumento(DataUltimo96, 0, MansioneVecchia, "AuNo")
        StipInizDirsecumm = ImpStipendi(0, MansioneNuova, DataUltimo96) + VacanzAumento(DataUltimo96, 0, MansioneNuova, "AuNo")
        differzainidrittoamm = StipInizDirsecumm - StipInizRespprimu
        differenzainidrittoamm70 = differzainidrittoamm * 0.7
        ' Current old-role pay is the class salary plus the VacanzAumento amount for Anni96, plus
        ' ImpAdPersona read for a date ten days before 2000-09-01.
        stipdicmcc = ImpStipendi(ClasseVecchiaMansione, MansioneVecchia, DataUltimo96) + VacanzAumento(DataUltimo96, Anni96, MansioneVecchia, "AuNo")
        stipdicmcc = stipdicmcc + ImpAdPersona(DataUltimo96.AddDays(-10), Stato)
        StipInquadroIniziRespPrimu = differenzainidrittoamm70 + StipInizRespprimu

        RigaInquadroDSGA.Item("StipInizDirettAmm") = StipInizDirsecumm
        RigaInquadroDSGA.Item("StipInizRespAmm") = StipInizRespprimu
        RigaInquadroDSGA.Item("DiffStipIn") = differzainidrittoamm
        RigaInquadroDSGA.Item("DiffStipIn70") = differenzainidrittoamm70
        RigaInquadroDSGA.Item("StipInquadroInizDirAmm") = StipInquadroIniziRespPrimu

        ' The seniority part is the current pay minus the old starting salary.
        stipgodimresprammiprimi = stipdicmcc - StipInizRespprimu
        stipgodimresprammi = StipInizRespprimu + stipgodimresprammiprimi
        RigaInquadroDSGA.Item("StipGodimRespAmm") = stipdicmcc
        RigaInquadroDSGA.Item("StipAnzianMatRes") = stipgodimresprammiprimi

        'Calcolo stipendio classe successiva
        ClasseAttuale = ClasseStipendioGiorni(DataUltimo96, GiorniRuolo, Giornieconomici, MansioneVecchia, Giorniruolomesi, ClasseAlMomento, ClasseSucc)
        StipClasseSuccRes = ImpStipendi(ClasseSucc, MansioneVecchia, DataUltimo96) + VacanzAumento(DataUltimo96, ClasseSucc, MansioneVecchia, "AuNo")
        ' The pro-rata share is the gap to the next class salary times the months served inside
        ' the band, divided by the band length. With 125 months in band 9-15, that is 17 of 72
        ' months.
        DifStipClasRes = StipClasseSuccRes - stipdicmcc
        MesiClasse = ((ClasseSucc - ClasseAttuale) * 12)
        MesiMaturati = RestoMesiFinoa96 - (ClasseAttuale * 12)
        StipRateoMaturRes = (DifStipClasRes * MesiMaturati) / MesiClasse

        RigaInquadroDSGA.Item("StipClasseSuccRes") = StipClasseSuccRes
        RigaInquadroDSGA.Item("DifStipClasRes") = DifStipClasRes
        RigaInquadroDSGA.Item("MesiClasse") = MesiClasse
        RigaInquadroDSGA.Item("MesiMaturati") = MesiMaturati
        RigaInquadroDSGA.Item("StipRateoMaturatoRes") = StipRateoMaturRes
        ' The total assigned pay is the old starting salary plus 70% of the start gap, the
        ' seniority part and the pro-rata share.
        StipTotAssegn = (StipInizRespprimu + differenzainidrittoamm70 + stipgodimresprammiprimi + StipRateoMaturRes)
        RigaInquadroDSGA.Item("StipTotAssegn") = StipTotAssegn
        Dim pos As Integer = 0
        ' Counts are reset to zero so the search starts at the new role's first class.
        RestoMesiFinoa96 = 0
        MesiEconomici = 0
        Giornieconomici = 0
        GiorniRuolo = 0
        ClasseAttuale = ClasseStipendioGiorni(DataUltimo96, GiorniRuolo, Giornieconomici, MansioneNuova, Giorniruolomesi, ClasseAlMomento, ClasseSucc)
        ' Steps up the new role's classes until the next class salary exceeds the assigned total
        ' or class 35 is reached. Each step sets the count 10 months past the next band's start;
        ' next class 3 gives 46 months, which lands in band 3-8. Economic days are zero, so the
        ' role passed to ClasseStipendioGiorni does not change the bands.
        Do Until StipInquadroClasseSupDir > StipTotAssegn Or ClasseAttuale >= 35
            StipInquadroClasseSupDir = ImpStipendi(ClasseSucc, MansioneNuova, DataUltimo96) + VacanzAumento(DataUltimo96, ClasseSucc, MansioneNuova, "AuNo")
            If StipInquadroClasseSupDir > StipTotAssegn Then
                'stipendio Inferiore x il dir.amm
                StipInquadroClasseInfDir = ImpStipendi(ClasseAttuale, MansioneNuova, DataUltimo96) + VacanzAumento(DataUltimo96, ClasseAttuale, MansioneNuova, "AuNo")
                Exit Do
            End If
            RestoMesiFinoa96 = ClasseSucc * 12 + 10
            GiorniRuolo = RestoMesiFinoa96 * 30
            ClasseAttuale = ClasseStipendioGiorni(DataUltimo96, GiorniRuolo, Giornieconomici, MansioneVecchia, Giorniruolomesi, ClasseAlMomento, ClasseSucc)
        Loop

        ' Band length in 360-day years, so band 9-15 gives 2160 days.
        ClasseTemp = ClasseSucc - ClasseAttuale
        GiorniClasse = ClasseTemp * 360
        DifStipDir = StipInquadroClasseSupDir - StipInquadroClasseInfDir
        RigaInquadroDSGA.Item("StipInfDir") = StipInquadroClasseInfDir
        RigaInquadroDSGA.Item("ClasseDirInf") = ClasseAttuale
        RigaInquadroDSGA.Item("StipSupDir") = StipInquadroClasseSupDir
        RigaInquadroDSGA.Item("ClasseDirSup") = ClasseSucc
        RigaInquadroDSGA.Item("DifStipDir") = DifStipDir
        RigaInquadroDSGA.Item("GiorniDellaClasse") = GiorniClasse
        DifStipTemporizza = StipTotAssegn - StipInquadroClasseInfDir
        RigaInquadroDSGA.Item("DiffStipTemporizza") = DifStipTemporizza
        If DifStipTemporizza > 0 Then
            ' The excess over the lower class salary becomes days of the band in proportion to the
            ' salary gap. For example, 300,000 over a 1,200,000 gap in a 2160-day band gives 540
            ' days, which is 1 year 6 months 0 days.
            GCDirezionali = CInt((DifStipTemporizza * GiorniClasse) / DifStipDir)
            AnniTemp = GCDirezionali \ 360 : MesiTemp = (GCDirezionali - (AnniTemp * 360)) \ 30
            GiorniTemp = GCDirezionali - (AnniTemp * 360) - (MesiTemp * 30)
            '  Temporizzazione
            RigaInquadroDSGA.Item("GiorniMaturati") = GCDirezionali
            RigaInquadroDSGA.Item("AnniTemp") = AnniTemp
            RigaInquadroDSGA.Item("MesiTemp") = MesiTemp
            RigaInquadroDSGA.Item("GiorniTemp") = GiorniTemp
            ' The position is the lower class plus the converted years. More than 15 days add a
            ' month, and a twelfth month rolls into a year. With no excess, AnniTot and MesiTot
            ' stay 0.
            AnniTot = AnniTemp + ClasseAttuale
            MesiTot = MesiTemp
            GiorniTot = GiorniTemp
            If GiorniTot > 15 Then MesiTot = MesiTot + 1
            GiorniTot = 0
            If MesiTot = 12 Then AnniTot = AnniTot + 1 : MesiTot = 0
            RigaInquadroDSGA.Item("AnniTot") = AnniTot
            RigaInquadroDSGA.Item("MesiTot") = MesiTot
            RigaInquadroDSGA.Item("GiorniTot") = GiorniTot
            MesiRuoloForniti = Gifinoa96 + AnniTot * 12 + MesiTot
        End If

        ' The same excess, integer-divided by 12, is stored as the monthly personal allowance.
        AdpersonaInquadramentoDsga = (StipTotAssegn - StipInquadroClasseInfDir) \ 12
        RigaInquadroDSGA.Item("AdPersona") = AdpersonaInquadramentoDsga

        DataCorrente = DataCalcolo
        ' The final position is recomputed on 2000-09-01 from AnniTot years and MesiTot months.
        ' The change date is 2000-09-01 plus the months still missing to the next band, and the
        ' row is dated 2000-09-01 rather than DataCalcolo.
        RestoMesiFinoa96 = MesiTot + AnniTot * 12
        If GiorniTot > 15 Then RestoMesiFinoa96 = RestoMesiFinoa96 + 1
        MesiEconomici = 0
        GiorniRuolo = RestoMesiFinoa96 * 30
        ClasseAttuale = ClasseStipendioGiorni(DataUltimo96, GiorniRuolo, Giornieconomici, MansioneVecchia, Giorniruolomesi, ClasseAlMomento, ClasseSucc)

        DataProsCambioClasse = DateAdd("m", Giorniruolomesi, DataUltimo96)
        DataCorrente = DataUltimo96
        RigaInquadroDSGA.Item("DataCalcolo") = DataCorrente
        RigaInquadroDSGA.Item("ClasseAssegnata") = ClasseAttuale
        RigaInquadroDSGA.Item("ClasseSucc") = ClasseSucc
        RigaInquadroDSGA.Item("DataProssimocambio") = DataProsCambioClasse

        Exit Sub
ERRORE:
        Select Case Err.Number
            Case Else
                ShowError()
                Resume Next
        End Select

    End Sub

End Module
