''' <summary>
''' Rebuilds an employee's initial pay placement from pre-role and military service days,
''' CodiceMansione, weekly hours and a request date. It splits the pre-role days into legal and
''' economic shares, picks a pay class, and compares old and new pay components to get
''' ImpAdpersonam. Every property setter stores its value and reruns CalcolaRicostruzione. The plain
''' Friend fields (ClassePrecedentePosseduta, CodiceMansionePrecedentePosseduta,
''' ScattiPrecedentiPosseduti) trigger nothing, so they must be assigned before the last property
''' set. The request date selects the class rule: class -1 for the oldest dates,
''' CalcolaPosizStipGiorni through 1995, or CalcolaClasseDopo95 with TrovaClasseDopo95's year bands
''' afterwards.
''' </summary>
Public Class ClsInquadramentoIniziale

    ''' <summary>
    ''' Sentinel stored by the date setters when ControllaData rejects a value; CalcolaRicostruzione
    ''' refuses to run while the request date equals it.
    ''' </summary>
    Friend DataErrata As Date = DateSerial(1900, 1, 1)
    Friend CalcoloEffettuato As Boolean = False
    Friend ValoreErrato As Integer = -2300
    Friend DatoErrore As String = ""
    Private _DatoErrore As String = "Calcolo Inquadramento Iniziale: "
    ''' <summary>
    ''' These three fields feed only the previous-position side of the ad personam comparison.
    ''' Setting them does not recalculate.
    ''' </summary>
    Friend ClassePrecedentePosseduta As Integer = 0
    Friend CodiceMansionePrecedentePosseduta As Integer = 0
    Friend ScattiPrecedentiPosseduti As Integer
    Private _DataPresentazioneDomandaRiscatto As Date = DataErrata
    Private _DataImmissioneEconomica As Date = DataErrata
    Private _DataImmissioneGiuridica As Date = DataErrata
    Private _DataConfermaInRuolo As Date = DataErrata
    Private _DataRichiestaRicostruzioneCarriera As Date = DataErrata
    ''' <summary>
    ''' Starting at -2300 keeps every recalculation failing the mansion check until a code of 25 or
    ''' 26 is assigned.
    ''' </summary>
    Private _CodiceMansione As Integer = ValoreErrato
    ''' <summary>
    ''' Raw day totals; CalcolaRicostruzione rounds both to whole 30-day months before using them.
    ''' </summary>
    Private _GiorniTotPreruolo As Integer = 0, _GiorniTotMilitare As Integer = 0
    Private _AnniPreruolo As Integer = 0, _MesiPreruolo As Integer = 0, _GiorniPreruolo As Integer = 0
    Private _AnniMilitare As Integer = 0, _MesiMilitare As Integer = 0, _GiorniMilitare As Integer = 0
    Private _OrarioSvolto As Integer = 0
    ''' <summary>
    ''' When True, this flag lets positions under 18 weekly hours through validation.
    ''' </summary>
    Private _CKRagiorniStrutturali As Boolean = False

    Friend Property DataRichiestaRicostruzioneCarriera As Date
        Get
            Return _DataRichiestaRicostruzioneCarriera
        End Get

        Set(value As Date)
            ' A rejected value becomes the sentinel, which makes the following recalculation stop
            ' at the request-date check.
            If ControllaData(value, #1/1/1900#, #1/1/1900#) Then
                _DataRichiestaRicostruzioneCarriera = value
                ' Refreshes the private Anni/Mesi/Giorni span between the legal and economic entry
                ' dates; CalcolaRicostruzione does not read it.
                CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, 0)
            Else
                _DataRichiestaRicostruzioneCarriera = DataErrata
            End If

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

#Region "Date Anzianità"
    Friend Property DataImmissioneEconomica As Date
        Get
            Return _DataImmissioneEconomica
        End Get

        Set(value As Date)
            ' Unlike the request date, a sentinel here is not checked by CalcolaRicostruzione, so
            ' the recalculation still runs.
            If ControllaData(value, #1/1/1900#, #1/1/1900#) Then
                _DataImmissioneEconomica = value
                CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, 0)
            Else
                _DataImmissioneEconomica = DataErrata
            End If

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

    Friend Property DataImmissioneGiuridica As Date
        Get
            Return _DataImmissioneGiuridica
        End Get

        Set(value As Date)
            If ControllaData(value, #1/1/1900#, #1/1/1900#) Then
                _DataImmissioneGiuridica = value
                CalcDiffDate(_DataImmissioneGiuridica, _DataImmissioneEconomica, Anni, Mesi, Giorni, 0)
            Else
                _DataImmissioneGiuridica = DataErrata
            End If

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

    Friend Property DataConfermaInRuolo As Date
        Get
            Return _DataConfermaInRuolo
        End Get

        Set(value As Date)
            Try
                _DataConfermaInRuolo = value
            Catch ex As Exception
                _DataConfermaInRuolo = DataErrata
            End Try

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property
#End Region

    Friend Property CodiceMansione As Integer
        Get
            Return _CodiceMansione
        End Get

        Set(value As Integer)

            _CodiceMansione = value

            CalcoloEffettuato = CalcolaRicostruzione()
        End Set

    End Property

    Friend Property GiorniTotPreruolo As Integer
        Get
            Return _GiorniTotPreruolo
        End Get

        Set(value As Integer)
            Try
                _GiorniTotPreruolo = value
            Catch ex As Exception
                _GiorniTotPreruolo = 0
            End Try

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

    Friend Property GiorniTotMilitare As Integer
        Get
            Return _GiorniTotMilitare
        End Get

        Set(value As Integer)
            Try
                _GiorniTotMilitare = value
            Catch ex As Exception
                _GiorniTotMilitare = 0
            End Try

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

    ''' <summary>
    ''' Weekly hours; CalcolaRicostruzione rejects values below 18 unless CKRagioniStrutturali is
    ''' True.
    ''' </summary>
    Friend Property OrarioSvolto As Integer
        Get
            Return _OrarioSvolto
        End Get

        Set(value As Integer)
            Try
                _OrarioSvolto = value
            Catch ex As Exception
                _OrarioSvolto = 0
            End Try

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

    Friend Property CKRagioniStrutturali As Boolean
        Get
            Return _CKRagiorniStrutturali
        End Get

        Set(value As Boolean)
            Try
                _CKRagiorniStrutturali = value
            Catch ex As Exception
                _CKRagiorniStrutturali = False
            End Try

            CalcoloEffettuato = CalcolaRicostruzione()

        End Set
    End Property

    ''' <summary>
    ''' Legal and economic pre-role shares, each split by DividiGiorni into years, months and days.
    ''' </summary>
    Friend AnniPreRuoloGiur As Integer = 0, MesiPreRuoloGiur As Integer = 0, GiorniPreRuoloGiur As Integer = 0
    Friend AnniPreRuoloEcon As Integer = 0, MesiPreRuoloEcon As Integer = 0, GiorniPreRuoloEcon As Integer = 0
    ''' <summary>
    ''' Filled from the rounded military days, not from pre-role time.
    ''' </summary>
    Friend AnniRuolo As Integer = 0, MesiRuolo As Integer = 0, GiorniRuolo As Integer = 0
    ''' <summary>
    ''' Split of the days that count toward the class: pre-role plus military, minus the economic
    ''' share.
    ''' </summary>
    Friend AnniTotale As Integer = 0, MesiTotale As Integer = 0, GiorniTotale As Integer
    Friend GiorniPreruoloGiuridici As Integer = 0, GiorniPreruoloEconomici As Integer = 0
    ''' <summary>
    ''' Set to -1 for the oldest request dates. Otherwise it is set by the dated path chosen, and
    ''' after 1995 it is the lower year bound of the band found.
    ''' </summary>
    Friend ClasseAssegnataRicostruzione As Integer = 0
    Friend NomeClasseAssegnataRicostruzione As String = ""
    Friend AnniAssegnatiRicostruzione As Integer = 0

    ''' <summary>
    ''' Only the up-to-1995 path writes this and MesiMancTot/MesiMancEcon. The post-1995 path writes
    ''' ClasseSuccessiva and MesiMancanti instead.
    ''' </summary>
    Friend DataProssimoCambioClasse As Date = DataErrata
    Friend ClasseSuccessiva As Integer = 0
    Friend Scatti As Integer = 0
    Friend MesiMancTot As Integer = 0, MesiMancEcon As Integer = 0
    Friend MesiMancanti As Integer = 0
    Friend AnniNellaClasse As Integer = 0
    ''' <summary>
    ''' Pay of the previous position minus pay of the new class, floored at zero.
    ''' </summary>
    Friend ImpAdpersonam As Decimal = 0
    Private Anni As Integer, Mesi As Integer, Giorni As Integer

    ''' <summary>
    ''' Returns True only when validation passes and no exception escapes. Class, band and month
    ''' fields are cleared first. The day splits, totals and ImpAdpersonam are not cleared, so on an
    ''' early exit they keep the values of the last successful run.
    ''' </summary>
    Private Function CalcolaRicostruzione() As Boolean

        CalcolaRicostruzione = False

        Try

            ClasseAssegnataRicostruzione = 0
            AnniAssegnatiRicostruzione = 0
            NomeClasseAssegnataRicostruzione = ""
            DataProssimoCambioClasse = DataErrata
            AnniNellaClasse = 0
            ClasseSuccessiva = 0
            Scatti = 0
            MesiMancTot = 0 : MesiMancEcon = 0
            MesiMancanti = 0

            ' Only codes 25 and 26 get past this check.
            If _CodiceMansione < 25 Or _CodiceMansione > 26 Then
                DatoErrore = _DatoErrore & "Non è stato indicata la mansione"
                Exit Function
            End If

            If _DataRichiestaRicostruzioneCarriera = DataErrata Then
                DatoErrore = _DatoErrore & "La data di calcolo ricostruzione di carriera sembra errata"
                Exit Function
            End If

            If _CodiceMansione <= 0 Then
                DatoErrore = _DatoErrore & "La Mansione sembra errata"
                Exit Function
            End If

            ' Both conditions are always evaluated; there is no short-circuit with And.
            If _OrarioSvolto < 18 And _CKRagiorniStrutturali = False Then
                DatoErrore = _DatoErrore & "L'orario è inferiore a 18 ore settimanali"
                Exit Function
            End If

            Dim DatoPreruolo As Integer
            Dim DatoMilitare As Integer
            Dim DataCalcoloRicos As Date
            Dim TotaleDopo As Integer
            Dim TotaleEcon As Integer
            Dim TotaleClassi As Integer
            Dim Modulo As Integer

            With Me
                'aggiusto all'unità di un mese i periodi inf. a 15 g ed eccedenti derivanti da dop. sist.

                DatoPreruolo = ._GiorniTotPreruolo
                ' Rounds to the nearest 30-day month, with a remainder of exactly 15 rounding
                ' down. For example, 200 days has remainder 20 and becomes 210, while 195 has
                ' remainder 15 and becomes 180.
                Modulo = DatoPreruolo Mod 30
                If Modulo > 15 Then
                    DatoPreruolo = DatoPreruolo + (30 - Modulo)
                Else
                    DatoPreruolo = DatoPreruolo - Modulo
                End If

                DatoMilitare = GiorniTotMilitare
                Modulo = DatoMilitare Mod 30
                If Modulo > 15 Then
                    DatoMilitare = DatoMilitare + (30 - Modulo)
                Else
                    DatoMilitare = DatoMilitare - Modulo
                End If

                ' Only the rounded pre-role total is range checked. The check shows a message box
                ' and returns False without setting DatoErrore.
                If DatoPreruolo < 0 Or DatoPreruolo > 45000 Then
                    MsgBox("Possibili errori nel preruolo", MsgBoxStyle.Critical, "Attenzione")
                    Exit Function
                End If

                DataCalcoloRicos = ._DataRichiestaRicostruzioneCarriera
                Dim DestA As Integer
                Dim DestB As String = ""
                Dim DestC As String = ""

                DatiMansione(.CodiceMansione, DestB, DestA, DestC)

                GiorniPreruoloGiuridici = 0
                ' ValutaPeriodoPreruolo fills the legal share. If that share reaches
                ' GiorniCompletaAnzianita for the mansion, the whole rounded pre-role period
                ' counts as legal.
                ValutaPeriodoPreruolo(DatoPreruolo, GiorniPreruoloGiuridici)

                If GiorniPreruoloGiuridici >= GiorniCompletaAnzianita(.CodiceMansione) Then GiorniPreruoloGiuridici = DatoPreruolo

                Modulo = GiorniPreruoloGiuridici Mod 30
                If Modulo > 15 Then
                    GiorniPreruoloGiuridici = GiorniPreruoloGiuridici + (30 - Modulo)
                Else
                    GiorniPreruoloGiuridici = GiorniPreruoloGiuridici - Modulo
                End If

                ' The economic share is whatever pre-role time is not legal, clamped at zero. For
                ' example, 600 pre-role days with a legal share of 420 leaves 180 economic days.
                GiorniPreruoloEconomici = DatoPreruolo - GiorniPreruoloGiuridici
                If GiorniPreruoloEconomici < 0 Then GiorniPreruoloEconomici = 0

                Call DividiGiorni(GiorniPreruoloGiuridici, .AnniPreRuoloGiur, .MesiPreRuoloGiur, .GiorniPreRuoloGiur, 0)
                Call DividiGiorni(GiorniPreruoloEconomici, .AnniPreRuoloEcon, .MesiPreRuoloEcon, .GiorniPreRuoloEcon, 0)
                Call DividiGiorni(DatoMilitare, .AnniRuolo, .MesiRuolo, .GiorniRuolo, 0)

                Modulo = GiorniPreruoloGiuridici Mod 30
                If Modulo > 15 Then
                    GiorniPreruoloGiuridici = GiorniPreruoloGiuridici + (30 - Modulo)
                Else
                    GiorniPreruoloGiuridici = GiorniPreruoloGiuridici - Modulo
                End If

                ' Example: 600 pre-role days plus 360 military days gives TotaleDopo 960. With 180
                ' economic days, TotaleClassi is 780.
                TotaleDopo = DatoPreruolo + DatoMilitare

                TotaleEcon = GiorniPreruoloEconomici
                TotaleClassi = TotaleDopo - TotaleEcon
                Call DividiGiorni(TotaleClassi, .AnniTotale, .MesiTotale, .GiorniTotale, 0)

                ' The request date chooses which of the three class rules applies.
                If DataCalcoloRicos < DateSerial(1981, 1, 1) Then
                    NomeClasseAssegnataRicostruzione = "Anteriore 1981"
                    ClasseAssegnataRicostruzione = -1

                ElseIf DataCalcoloRicos <= #12/31/1995# Then

                    ' This routine fills the class, its name, Scatti, the missing-month counts and
                    ' the next class-change date through its arguments.
                    CalcolaPosizStipGiorni(DataCalcoloRicos, TotaleDopo, TotaleEcon, .CodiceMansione, ClasseAssegnataRicostruzione, .NomeClasseAssegnataRicostruzione, .Scatti, .MesiMancTot, .MesiMancEcon, .DataProssimoCambioClasse, 0)

                Else
                    Try

                        ' If the post-1995 calculation throws, ShowError reports it and the class
                        ' stays 0 from the reset above, and the method still goes on to the ad
                        ' personam step.
                        ClasseAssegnataRicostruzione = CalcolaClasseDopo95(DataCalcoloRicos, TotaleDopo, TotaleEcon)

                    Catch ex As Exception
                        ShowError()
                    End Try

                End If

                'assegnazione corretta dell'eventuale A.d.personam
                Dim DataRif As Date
                ' The previous position is priced at class 0 of the current mansion, plus 2.5% of
                ' that base per previous step. For example, a base of 10000 with 3 steps adds 750.
                DataRif = ._DataRichiestaRicostruzioneCarriera
                Dim StipendioBase As Decimal
                Dim ADPersVEra As Decimal
                StipendioBase = ImpStipendi(0, .CodiceMansione, DataRif)
                ADPersVEra = (StipendioBase * .ScattiPrecedentiPosseduti) * 2.5 / 100

                Dim ContAdPers As Integer
                ' Past the cutoff tested below, contingency is taken out of the base and added
                ' back in the total, so it counts once. Before the cutoff it is added on top of
                ' the base.
                ContAdPers = ImpContingenza(.CodiceMansionePrecedentePosseduta, ._DataRichiestaRicostruzioneCarriera, 0)

                If DataRif > DateSerial(2003, 7, 1) Then
                    StipendioBase -= ContAdPers
                End If
                Dim FunzDaAggiun As Decimal

                ' The supplementary component is multiplied by 12 to make it yearly. On older
                ' dates it is replaced by function pay plus step-based increases.
                FunzDaAggiun = ImpCompAggiuntivo(DataRif, .ClassePrecedentePosseduta, .CodiceMansionePrecedentePosseduta, .ClassePrecedentePosseduta)

                FunzDaAggiun = FunzDaAggiun * 12

                ' AddDays(2) extends the older rule two days past the end of 1995.
                If DataRif <= #12/31/1995#.AddDays(2) Then
                    FunzDaAggiun = ImpFunzione(.ClassePrecedentePosseduta, .CodiceMansione, DataRif)
                    FunzDaAggiun = FunzDaAggiun + ImpAumentiFunz(DataRif, .CodiceMansione, .ScattiPrecedentiPosseduti)
                End If
                Dim ImportiFissiAPers As Decimal
                ImportiFissiAPers = 0
                ImportiFissiAPers = ImportiFissi(.CodiceMansione, DataRif)

                Dim ImpVacanzaAPers As Decimal
                Dim CausVac As String = ""

                ImpVacanzaAPers = VacanzAumento(DataRif, .ClassePrecedentePosseduta, .CodiceMansionePrecedentePosseduta, CausVac)

                Dim ADPersonamPrec As Decimal

                ' Previous-position total; it is the only total that includes the step-based
                ' ADPersVEra share.
                ADPersonamPrec = StipendioBase + ADPersVEra + ContAdPers + FunzDaAggiun + ImportiFissiAPers + ImpVacanzaAPers

                ' Zeroing ADPersVEra here keeps the previous steps out of the new total built
                ' below.
                StipendioBase = 0 : ContAdPers = 0 : FunzDaAggiun = 0 : ImportiFissiAPers = 0 : ImpVacanzaAPers = 0 : ADPersVEra = 0

                'calcolo la parte corrispondente alla classe individuata:

                StipendioBase = ImpStipendi(ClasseAssegnataRicostruzione, .CodiceMansione, DataRif)

                ContAdPers = ImpContingenza(.CodiceMansione, ._DataRichiestaRicostruzioneCarriera, 0)
                If DataRif > DateSerial(2003, 7, 1) Then
                    StipendioBase -= ContAdPers
                End If

                FunzDaAggiun = ImpCompAggiuntivo(DataRif, ClasseAssegnataRicostruzione, .CodiceMansione, ClasseAssegnataRicostruzione)

                FunzDaAggiun = FunzDaAggiun * 12

                If DataRif <= #12/31/1995#.AddDays(2) Then
                    ' The new class is priced with zero previous steps.
                    FunzDaAggiun = ImpFunzione(ClasseAssegnataRicostruzione, .CodiceMansione, DataRif) + ImpAumentiFunz(DataRif, .CodiceMansione, 0)
                End If

                ImportiFissiAPers = ImportiFissi(.CodiceMansione, DataRif)

                ImpVacanzaAPers = VacanzAumento(DataRif, ClasseAssegnataRicostruzione, .CodiceMansione, CausVac)

                Dim ADPersonamNuova As Decimal

                ADPersonamNuova = StipendioBase + ADPersVEra + ContAdPers + FunzDaAggiun + ImportiFissiAPers + ImpVacanzaAPers

                ' A positive difference means the new class pays less, and the gap becomes the ad
                ' personam amount; otherwise it is zero.
                ImpAdpersonam = ADPersonamPrec - ADPersonamNuova

                If ImpAdpersonam < 0 Then
                    ImpAdpersonam = 0
                End If


            End With

        Catch ex As Exception
            ' Any exception is reported through MostraErrore, and the method returns False.
            MostraErrore(ex, "Calcolo ricostruzione Carriera")
            Exit Function
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Converts day totals to months, drops the economic months, splits the rest into years and
    ''' spare months, then looks up the band. Example: 780 total and 180 economic days give 26 - 6 =
    ''' 20 months, which is 1 year and 8 months. That falls in band 0-2 with next band at 3, so
    ''' MesiMancanti = 36 - 20 = 16.
    ''' </summary>
    Private Function CalcolaClasseDopo95(ByVal DataCalcolo As Date, ByVal GiorniTotali As Integer, ByVal GiorniEconomici As Integer) As Integer

        Dim AnniEconomici As Integer
        Dim AnniFasciaRic As Integer, AnniFasciaSuc As Integer
        Dim OriginaleAnni As Integer = 0, MesiTOT As Integer
        Dim AnniNellaFascia As Integer

        CalcolaClasseDopo95 = 0

        ' Returns class 0 for dates before the end of 1995.
        If DataCalcolo < #12/31/1995# Then Exit Function

        If DataCalcolo <> #12/31/1995# Then

            OriginaleAnni = DataCalcolo.Month - 1

        End If

        ' When ControllaAnzianita returns True, economic days are ignored and all days count
        ' toward the class.
        If ControllaAnzianita(DataCalcolo, CodiceMansione, GiorniTotali - GiorniEconomici) Then
            GiorniEconomici = 0
        End If

        Dim AnniTotali As Integer
        ' Total days round up to whole months while economic days round down, so 785 total days
        ' count as 27 months.
        AnniTotali = GiorniTotali \ 30
        If GiorniTotali Mod 30 > 0 Then AnniTotali = AnniTotali + 1

        AnniEconomici = GiorniEconomici \ 30
        OriginaleAnni = AnniTotali - AnniEconomici

        MesiTOT = OriginaleAnni Mod 12
        OriginaleAnni = OriginaleAnni \ 12

        ' Only on the first day of 1996, six or more spare months round up to a full year; spare
        ' months are dropped on that date either way.
        If DataCalcolo = #12/31/1995#.AddDays(1) Then
            If MesiTOT >= 6 Then
                OriginaleAnni = OriginaleAnni + 1
                MesiTOT = 0
            End If
            MesiTOT = 0
        End If

        AnniFasciaRic = 0
        AnniFasciaSuc = 0
        TrovaClasseDopo95(DataCalcolo, OriginaleAnni, NomeClasseAssegnataRicostruzione, AnniFasciaRic, AnniFasciaSuc)

        ' Holds the year count where the next band starts, not a class index; the top band uses
        ' 100.
        ClasseSuccessiva = AnniFasciaSuc

        AnniNellaFascia = OriginaleAnni - AnniFasciaRic

        ' Months still needed to reach the next band; AnniNellaFascia plus AnniFasciaRic is simply
        ' OriginaleAnni.
        MesiMancanti = (ClasseSuccessiva * 12) - ((AnniNellaFascia + AnniFasciaRic) * 12 + MesiTOT)

        If MesiMancanti < 0 Then MesiMancanti = 0

        ' The lower year bound of the band becomes the class assigned by CalcolaRicostruzione.
        CalcolaClasseDopo95 = AnniFasciaRic

    End Function
    ''' <summary>
    ''' Maps whole years of service to a pay band name, the band's first year and the next band's
    ''' first year. The later date rule merges the 0-2 and 3-8 bands into 0-8. Negative years match
    ''' no case and return False, leaving the outputs as the caller set them; CalcolaClasseDopo95
    ''' ignores the return value.
    ''' </summary>
    Private Function TrovaClasseDopo95(ByVal DataCalcolo As Date, ByVal AnniStipendio As Integer, ByRef Classe As String, ByRef AnnoRif As Integer, ByRef AnnoSuc As Integer) As Boolean

        TrovaClasseDopo95 = False

        If DataCalcolo < DateSerial(2009, 9, 1) Then

            Select Case AnniStipendio
                Case 0 To 2
                    Classe = "0-2" : AnnoRif = 0 : AnnoSuc = 3
                Case 3 To 8
                    Classe = "3-8" : AnnoRif = 3 : AnnoSuc = 9
                Case 9 To 14
                    Classe = "9-14" : AnnoRif = 9 : AnnoSuc = 15
                Case 15 To 20
                    Classe = "15-20" : AnnoRif = 15 : AnnoSuc = 21
                Case 21 To 27
                    Classe = "21-27" : AnnoRif = 21 : AnnoSuc = 28
                Case 28 To 34
                    Classe = "28-34" : AnnoRif = 28 : AnnoSuc = 35
                Case Is > 34
                    Classe = "da 35" : AnnoRif = 35 : AnnoSuc = 100
                Case Else
                    Exit Function
            End Select

        Else

            Select Case AnniStipendio
                Case 0 To 8
                    Classe = "0-8" : AnnoRif = 0 : AnnoSuc = 9
                Case 9 To 14
                    Classe = "9-14" : AnnoRif = 9 : AnnoSuc = 15
                Case 15 To 20
                    Classe = "15-20" : AnnoRif = 15 : AnnoSuc = 21
                Case 21 To 27
                    Classe = "21-27" : AnnoRif = 21 : AnnoSuc = 28
                Case 28 To 34
                    Classe = "28-34" : AnnoRif = 28 : AnnoSuc = 35
                Case Is > 34
                    Classe = "da 35" : AnnoRif = 35 : AnnoSuc = 100
                Case Else
                    Exit Function
            End Select

        End If

        TrovaClasseDopo95 = True

    End Function
End Class
