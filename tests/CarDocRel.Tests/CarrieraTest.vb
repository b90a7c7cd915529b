''' <summary>
''' Checks the career of a docente who is saved and then chosen the way the program does it. The
''' request-date and study-title forms must save and delete their DateCarriera rows. The pre-role
''' biennial steps and the full career must follow the three flags. Reconstructions before and after
''' 1995 must give the expected years, classes and ad personam amounts. Each test starts from
''' NuovoDocente, which builds new archives, writes the useful years and the optional request date
''' through the adapters, and reloads through RiavviaESceglie. Every test runs inside Messaggi and
''' checks at the end that no message text appeared.
''' </summary>
Public Class CarrieraTest

    ''' <summary>
    ''' Docente di religione (mansione 25) salvato in archivio e scelto come fa il programma, con un
    ''' anno utile valido (12 mesi, 18 ore) per ogni anno scolastico da PrimoAnno a UltimoAnno e, se
    ''' data, la data di richiesta della ricostruzione (DateCarriera 170).
    ''' </summary>
    Private Sub NuovoDocente(ByVal Codice As String, ByVal PrimoAnno As Integer, ByVal UltimoAnno As Integer, Optional ByVal DataRichiesta As Date = Nothing)
        ' Each call starts from brand-new archives, so RC007, built twice with different years,
        ' does not see its earlier rows.
        AvviaSuArchivi()
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = Codice
        C_Anagrafe.Cognome = "Bianchi"
        C_Anagrafe.Nome = "Luca"
        C_Anagrafe.Sesso = "M"
        C_Anagrafe.DataNascita = #5/2/1965#
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        Assert.True(SalvaDipende(Codice, "", 0))
        ' When UltimoAnno is less than PrimoAnno, as with RC009 (1999 to 1998), the loop adds no
        ' year.
        For Anno As Integer = PrimoAnno To UltimoAnno
            AnnoUtileValido(Codice, Anno)
        Next
        ' A Date that is Nothing equals its default value, so leaving out DataRichiesta writes no
        ' row with motivazione 170.
        If DataRichiesta <> Nothing Then DsArchivi.DateCarriera.Rows.Add(Codice, DataRichiesta, 170, True)
        CnArcDip.Open()
        DaDatiUtiliPreruolo.Update(DsArchivi, "DatiUtiliPreruoloReligione")
        DaDateCarriera.Update(DsArchivi, "DateCarriera")
        CnArcDip.Close()
        ' Reloading makes the calculations read what was stored in the file, not the rows just
        ' added in memory.
        RiavviaESceglie(Codice)
    End Sub

    ''' <summary>Rilegge gli archivi come all'avvio e sceglie di nuovo il docente</summary>
    Private Sub RiavviaESceglie(ByVal Codice As String)
        ' Mirrors startup: a new DsArchivi, the fixed data, the load, and then LeggeDipende, which
        ' chooses the docente. Clearing DsCalcoli removes results left by earlier calculations.
        DsArchivi = New DtsArchivi
        InserisciDati()
        Assert.True(CaricaDsArchivi())
        Assert.True(LeggeDipende(Codice))
        DsCalcoli.Clear()
    End Sub

    Private Function Righe(ByVal Tabella As DataTable, ByVal Motivazione As Integer) As DataRow()
        ' The integer is joined into the filter text, so 150 gives "CodiceMotivazione = 150". The
        ' rows come back in ascending DataCorrente order.
        Return Tabella.Select("CodiceMotivazione = " & Motivazione, "DataCorrente ASC")
    End Function

    <Fact>
    Public Sub DataRichiestaRicostruzioneSalvataEliminata()
        NuovoDocente("RC001", 1999, 2004)
        Using Risposte As New Messaggi
            Using F As New FrmDataRicostruzioneCarriera
                F.Show()
                ' The mask is month/day/year, so "10/01/2004" is saved and read back as 1 October
                ' 2004.
                F.MtxtDataRichiestaRicostruzioneCarriera.Text = "10/01/2004"
                F.CmdSalva.PerformClick()
            End Using
            Assert.Equal(#10/1/2004#, CDate(C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera))
            ' The check after reloading shows the date reached the file, not only C_Anagrafe.
            RiavviaESceglie("RC001")
            Assert.Equal(#10/1/2004#, CDate(C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera))
            Using F As New FrmDataRicostruzioneCarriera
                F.Show()
                Assert.Equal("10/01/2004", F.MtxtDataRichiestaRicostruzioneCarriera.Text)
                ' Elimina resets the value to DataErrata and removes the DateCarriera row, as the
                ' reload below confirms.
                F.CmdElimina.PerformClick()
            End Using
            ' i calcoli non usano piu' la data eliminata
            Assert.Equal(ClsCarrieraDocentiReligione.DataErrata, CDate(C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera))
            RiavviaESceglie("RC001")
            Assert.Empty(DsArchivi.DateCarriera.Select("CodiceLavoratore = 'RC001'"))
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub DateTitoliDiStudioSalvateEliminate()
        ' This docente already has a request-date row, which must survive when the title dates are
        ' deleted.
        NuovoDocente("RC002", 1999, 2004, #10/1/2004#)
        Using Risposte As New Messaggi
            Using F As New FrmDataTitoloStudi
                F.Show()
                F.CkSiPossessoTitolo.Checked = True
                F.MtxtDataConseguimentoTitoloElementare.Text = "06/15/1990"
                F.MtxtDataConseguimentoTitoloMedia.Text = "07/10/1998"
                F.CmdSalva.PerformClick()
            End Using
            ' riaperta subito, la maschera mostra le date appena salvate
            Using F As New FrmDataTitoloStudi
                F.Show()
                Assert.Equal("06/15/1990", F.MtxtDataConseguimentoTitoloElementare.Text)
                Assert.Equal("07/10/1998", F.MtxtDataConseguimentoTitoloMedia.Text)
            End Using
            RiavviaESceglie("RC002")
            Assert.Equal(#6/15/1990#, C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare)
            Assert.Equal(#7/10/1998#, C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore)
            Using F As New FrmDataTitoloStudi
                F.Show()
                F.CmdElimina.PerformClick()
            End Using
            Assert.Equal(ClsCarrieraDocentiReligione.DataErrataTitolo, C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore)
            RiavviaESceglie("RC002")
            ' After Elimina, no row above motivazione 170 is left for this docente, and the only
            ' remaining row is the request date.
            Assert.Empty(DsArchivi.DateCarriera.Select("CodiceLavoratore = 'RC002' and CodiceMotivazione > 170"))
            Assert.Single(DsArchivi.DateCarriera.Select("CodiceLavoratore = 'RC002'"))
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub ScattiBiennaliPreruoloUnoOgniDueAnniCompiuti()
        NuovoDocente("RC003", 1999, 2005, #10/1/2004#)
        Using Risposte As New Messaggi
            Using F As New FrmScattiStipendiPreruolo
                F.Show()
                Dim Tabella As DataTable = F.GrdCarrieraPreruolo.DataSource
                ' una riga per anno valido fino a quello della richiesta; gli scatti contano i
                ' bienni compiuti prima dell'anno
                Assert.Equal({#9/1/1999#, #9/1/2000#, #9/1/2001#, #9/1/2002#, #9/1/2003#, #9/1/2004#},
                             Tabella.Rows.Cast(Of DataRow).Select(Function(R) CDate(R("DataCorrente"))))
                ' Worked example: the steps are whole bienni completed before each year, which is
                ' (AnniGiuridici - 1) \ 2. Years 1 to 6 give 0, 0, 1, 1, 2, 2; for instance, 2001
                ' is year 3, with two years completed, giving 1 step.
                Assert.Equal({0, 0, 1, 1, 2, 2}, Tabella.Rows.Cast(Of DataRow).Select(Function(R) CInt(R("ScattoStip"))))
                Assert.Equal({1, 2, 3, 4, 5, 6}, Tabella.Rows.Cast(Of DataRow).Select(Function(R) CInt(R("AnniGiuridici"))))
                Assert.True(F.CkFlagScattiBiennali.Checked)
            End Using
            ' Clearing the flag on the career object and then opening a new form gives an
            ' unchecked box and zero steps in every row.
            C_Anagrafe.Carriera.FlagCalcoloScattiBiennali = False
            Using F As New FrmScattiStipendiPreruolo
                F.Show()
                Assert.False(F.CkFlagScattiBiennali.Checked)
                Dim Tabella As DataTable = F.GrdCarrieraPreruolo.DataSource
                Assert.All(Tabella.Rows.Cast(Of DataRow), Sub(R) Assert.Equal(0, CInt(R("ScattoStip"))))
            End Using
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub CarrieraPreruoloCompletaSecondoITreFlag()
        NuovoDocente("RC004", 1999, 2004, #10/1/2004#)
        Using Risposte As New Messaggi
            Using F As New FrmCarrieraCompletaSenzaRuolo
                F.Show()
                ' There are six useful years, 1999 to 2004, with the request in 2004. The form
                ' shows five pre-role years and six rows with motivazione 150. There is one
                ' request row in class 3-8, then five class changes (137) up to "da 35".
                Assert.Equal("5", F.EtiAnniPreruolo.Text)
                Assert.True(F.CkFlagPreruolo.Checked And F.CkFlagRicostruzioneCarriera.Checked And F.CkFlagScattiBiennali.Checked)
                Dim Tabella As DataTable = F.GrdCarriera.DataSource
                Assert.Equal(6, Righe(Tabella, 150).Length)
                Assert.Equal("Anno di preruolo", Righe(Tabella, 150)(0)("C_Motivazione"))
                Dim Richiesta As DataRow = Righe(Tabella, 170).Single
                Assert.Equal(#10/1/2004#, Richiesta("DataCorrente"))
                Assert.Equal("3-8", Richiesta("NomeClasseStip"))
                Assert.Equal({"9-14", "15-20", "21-27", "28-34", "da 35"}, Righe(Tabella, 137).Select(Function(R) CStr(R("NomeClasseStip"))))
                Assert.Equal(2, Righe(Tabella, 150).Last()("ScattoStip"))
            End Using
            With C_Anagrafe.Carriera
                .FlagCalcoloScattiBiennali = False
                ' Each assert reads DsCalcoli right after a flag changes, with no button pressed.
                ' Turning steps off zeroes the 150 rows. Turning reconstruction off drops the 170
                ' row and leaves the six 150 rows. Turning pre-role off drops the 150 rows but
                ' keeps the 170 row.
                Assert.Equal(0, Righe(DsCalcoli.CarrieraRuoloReligione, 150).Sum(Function(R) CInt(R("ScattoStip"))))
                .FlagRicostruzioneCarriera = False
                Assert.Empty(Righe(DsCalcoli.CarrieraRuoloReligione, 170))
                Assert.Equal(6, DsCalcoli.CarrieraRuoloReligione.Rows.Count)
                .FlagRicostruzioneCarriera = True
                .FlagPreruolo = False
                Assert.Empty(Righe(DsCalcoli.CarrieraRuoloReligione, 150))
                Assert.Single(Righe(DsCalcoli.CarrieraRuoloReligione, 170))
            End With
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub RicostruzioneDopo1995DagliAnniUtiliEDalleTabelle()
        NuovoDocente("RC005", 1999, 2004, #10/1/2004#)
        Using Risposte As New Messaggi
            Using F As New FrmRicostruzioneCarrieraReligione
                F.Show()
                ' The combo holds a Short, so 25 is converted with CShort for Assert.Equal to
                ' match both type and value.
                Assert.Equal(CShort(25), F.CmbMansione.SelectedValue)
                F.CmdValutaPreruolo.PerformClick()
                ' l'anno della richiesta non conta: 5 anni, 4 anni e 8 mesi giuridici e 4 mesi economici
                Assert.Equal("5", F.TxtAnniPreruolo.Text)
                Assert.Equal("4", F.EtiAnniPreRuoloGiur.Text)
                Assert.Equal("8", F.EtiMesiPreRuoloGiur.Text)
                Assert.Equal("4", F.EtiMesiPreRuoloEcon.Text)
                Assert.Equal("3-8", F.EtiClasseAssegnataRicostruzione.Text)
                Assert.Equal("3", F.EtiAnniAssegnatiRicostruzione.Text)
                ' ad personam: classe 0 con 2 scatti del 2,5% meno classe 3, stipendi dal 2003-07-01
                Dim Prima As DataGridViewRow = F.GrdCarrieraRicostruzionePreruolo.Rows(0)
                Assert.Equal(170, Prima.Cells("CodiceMotivazione").Value)
                ' Worked number: 18381 raised by 5% is 19300.05, and subtracting 18784.98 gives
                ' 515.07, the ad personam amount of the first row (motivazione 170).
                Assert.Equal(18381D * 1.05D - 18784.98D, Prima.Cells("ADpersonam").Value)
                Dim Tabella As DataTable = F.GrdCarrieraRicostruzionePreruolo.DataSource
                ' il primo cambio di classe dopo il 2013 e' rinviato di un anno
                Assert.Equal({#2/1/2009#, #2/1/2016#, #2/1/2022#, #10/1/2028#, #10/1/2035#}, Righe(Tabella, 137).Select(Function(R) CDate(R("DataCorrente"))))

                ' Moving the request back a year, to 1 October 2003, and recalculating gives 4
                ' legal years with no leftover legal or economic months.
                C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = "10/01/2003"
                F.CmdCalcola.PerformClick()
                Assert.Equal("4", F.EtiAnniPreRuoloGiur.Text)
                Assert.Equal("0", F.EtiMesiPreRuoloGiur.Text)
                Assert.Equal("0", F.EtiMesiPreRuoloEcon.Text)

                ' Find uses the table's two-part key of code and year. Marking 1999 as not valid
                ' and revaluing lowers both the pre-role years and the legal years from 5 and 4 to
                ' 3.
                DsArchivi.DatiUtiliPreruoloReligione.Rows.Find({"RC005", 1999})("ValidoCarriera") = False
                F.CmdValutaPreruolo.PerformClick()
                Assert.Equal("3", F.TxtAnniPreruolo.Text)
                Assert.Equal("3", F.EtiAnniPreRuoloGiur.Text)
            End Using
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub RicostruzionePrima1995PassaPerIlReinquadramento1996()
        NuovoDocente("RC006", 1985, 1994, #10/1/1994#)
        Using Risposte As New Messaggi
            Dim Anni, Mesi As Integer
            ' Called directly, the method returns its results through the ByRef Anni and Mesi. The
            ' ten years from 1985 to 1994, with the request in 1994, give 9 years.
            ValutaMesiValidiPreruolo("RC006", Anni, Mesi, ClsCarrieraDocentiReligione.DataErrata, #10/1/1994#)
            C_Anagrafe.Carriera.AnniPreruolo = Anni
            Assert.Equal(9, Anni)
            ' Clone gives an empty table with the schema of CarrieraRuoloReligione, so the
            ' calculation writes into a scratch table instead of DsCalcoli.
            Dim Tabella As DataTable = DsCalcoli.CarrieraRuoloReligione.Clone
            Assert.True(C_Anagrafe.Carriera.CalcolaRicostruzioneCarrieraSenzaRuolo(Tabella))
            Dim R() As DataRow = Tabella.Select("", "DataCorrente ASC")
            ' richiesta, fine 1995 con il servizio maturato dalla richiesta, reinquadramento e rateo 1996
            Assert.Equal({#10/1/1994#, #12/31/1995#, #1/1/1996#, #7/1/1996#}, R.Take(4).Select(Function(X) CDate(X("DataCorrente"))))
            Assert.Equal({170, 109, 110, 139}, R.Take(4).Select(Function(X) CInt(X("CodiceMotivazione"))))
            Assert.Equal("3-8/1", R(0)("NomeClasseStip"))
            Assert.Equal(840000D, R(0)("ImportoAdPersonam"))
            ' 9 anni di preruolo (7a4m giuridici, 1a8m economici) piu' 15 mesi fino al 31/12/1995
            Assert.Equal({8, 7, 1, 8}, {R(1)("AnniGiuridici"), R(1)("MesiGiuridici"), R(1)("AnniEconomici"), R(1)("MesiEconomici")}.Select(Function(X) CInt(X)))
            ' The 1 January 1996 row (110) is in class year 9, the 1996 rateo row (139) has a
            ' positive ad personam, and the last row reaches class year 35.
            Assert.Equal(9, R(2)("AnnoClasseStip"))
            Assert.True(R(3)("ImportoAdPersonam") > 0)
            Assert.Equal(35, R.Last()("AnnoClasseStip"))
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub NessunaRicostruzioneSenzaQuattroAnniValidiEOrarioPieno()
        Using Risposte As New Messaggi
            ' quattro anni validi prima di quello della richiesta bastano, tre no
            NuovoDocente("RC007", 2000, 2004, #10/1/2004#)
            Assert.True(C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo(""))
            Assert.Single(Righe(DsCalcoli.CarrieraRuoloReligione, 170))
            NuovoDocente("RC007", 2001, 2004, #10/1/2004#)
            Assert.True(C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo(""))
            Assert.Empty(Righe(DsCalcoli.CarrieraRuoloReligione, 170))
            ' The four 150 rows are the years 2001 to 2004, the request year included.
            Assert.Equal(4, Righe(DsCalcoli.CarrieraRuoloReligione, 150).Length)

            ' l'anno della richiesta sotto le 18 ore vale solo per ragioni strutturali, da 12 ore
            NuovoDocente("RC008", 1999, 2004, #10/1/2004#)
            ' The row is changed only in memory, and no adapter update runs before the
            ' recalculation, so CalcolaCarrieraSenzaRuolo uses DsArchivi as it is.
            Dim Anno As DataRow = DsArchivi.DatiUtiliPreruoloReligione.Rows.Find({"RC008", 2004})
            Anno("OrarioSvolto") = 12
            Assert.True(C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo(""))
            Assert.Empty(Righe(DsCalcoli.CarrieraRuoloReligione, 170))
            ' The method still returns True; the reason the 170 row is missing is reported only
            ' through DatoErrore.
            Assert.Contains("Orario di lavoro inferiore a 18", C_Anagrafe.Carriera.DatoErrore)
            Anno("RagioniStrutturali") = True
            Assert.True(C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo(""))
            Assert.Single(Righe(DsCalcoli.CarrieraRuoloReligione, 170))

            ' senza anni utili validi non c'e' nessuna carriera
            NuovoDocente("RC009", 1999, 1998, #10/1/2004#)
            ' With no useful year added, the calculation returns False and leaves
            ' CarrieraRuoloReligione empty.
            Assert.False(C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo(""))
            Assert.Equal(0, DsCalcoli.CarrieraRuoloReligione.Rows.Count)
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

End Class
