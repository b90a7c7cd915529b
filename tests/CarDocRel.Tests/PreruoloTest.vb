''' <summary>
''' Servizi preruolo, periodi e anni, dati utili: le maschere del menu Preruolo e i calcoli che
''' le reggono, sugli archivi di prova.
''' </summary>
Public Class PreruoloTest

    ''' <summary>
    ''' Every test works on this teacher, and DatiUtili filters its rows by this code.
    ''' </summary>
    Private Const Codice As String = "PR001"

    Private Sub NuovoDocente()
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = Codice
        C_Anagrafe.Cognome = "Bianchi"
        C_Anagrafe.Nome = "Anna"
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        Assert.True(SalvaDipende(Codice, "", 0))
    End Sub

    ''' <summary>Un secondo docente in Anagrafe, i cui servizi devono restare fuori dai conti</summary>
    Private Sub AltroDocente()
        ' Saves the current C_Anagrafe data a second time under ALTRO, then restores the code so
        ' later calls act on PR001 again.
        C_Anagrafe.CodiceDipende = "ALTRO"
        Assert.True(SalvaDipende("ALTRO", "", 0))
        C_Anagrafe.CodiceDipende = Codice
    End Sub

    Private Function Griglia(ByVal Maschera As Form, ByVal Nome As String) As DataGridView
        ' Find searches nested containers. Single fails the test if the name is missing or used
        ' twice.
        Return CType(Maschera.Controls.Find(Nome, True).Single, DataGridView)
    End Function

    ''' <summary>Un servizio di 18 ore, come lo scrive la maschera, salvato in ArcDip</summary>
    Private Sub Servizio(ByVal Inizio As Date, ByVal Fine As Date, Optional ByVal Scuola As String = "ScuSu",
                         Optional ByVal Titolo As Boolean = True, Optional ByVal Lavoratore As String = Codice)
        ' By default each service is at ScuSu with the title held, so tests change only the value
        ' they are about.
        Dim Riga As DataRow = DsArchivi.ServiziPreruoloReligione.NewRow
        Riga("CodiceLavoratore") = Lavoratore
        Riga("CodiceTipoNomina") = "SupFA"
        Riga("CodiceTipoScuola") = Scuola
        Riga("CodiceMansione") = 25
        Riga("DataInizio") = Inizio
        Riga("DataFine") = Fine
        Riga("OrarioSvolto") = 18
        Riga("PossessoTitolo") = Titolo
        DsArchivi.ServiziPreruoloReligione.Rows.Add(Riga)
        ' Each service is written to ArcDip at once, so forms and calculations that read the
        ' archive find it.
        CnArcDip.Open()
        DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreruoloReligione")
        CnArcDip.Close()
        DsArchivi.ServiziPreruoloReligione.AcceptChanges()
    End Sub

    ''' <summary>Cinque anni scolastici, due dei quali in due periodi in scuole diverse</summary>
    Private Sub CinqueAnni()
        ' Seven periods in the school years 2015 to 2019. 2016 and 2018 are each split between
        ' ScuSu and ScuMe.
        Servizio(#9/15/2015#, #6/30/2016#)
        Servizio(#9/14/2016#, #1/31/2017#)
        Servizio(#2/1/2017#, #6/30/2017#, "ScuMe")
        Servizio(#9/12/2017#, #6/30/2018#)
        Servizio(#10/1/2018#, #12/31/2018#)
        Servizio(#1/15/2019#, #6/30/2019#, "ScuMe")
        Servizio(#9/12/2019#, #2/28/2020#)
    End Sub

    ''' <summary>Ricarica DsArchivi dall'archivio, come all'avvio</summary>
    Private Sub RicaricaArchivio()
        DsArchivi = New DtsArchivi
        Assert.True(CaricaDsArchivi())
    End Sub

    Private Function Periodi() As String()
        ' Periods sorted by start date, each as year, start-end, days and hours, so whole tables
        ' compare as one array.
        Return DsCalcoli.AnniPreruoloReligione.Select("", "DataInizio").Select(Function(R) String.Format("{0} {1:MM/dd/yyyy}-{2:MM/dd/yyyy} {3} {4}", R("CodiceAnno"), R("DataInizio"), R("DataFine"), R("Giorni"), R("OrarioSvolto"))).ToArray
    End Function

    Private Function Totali() As String()
        ' One line per school year, sorted by CodiceAnno.
        Return DsCalcoli.AnniPreruoloReligioneTotale.Select("", "CodiceAnno").Select(Function(R) String.Format("{0} {1} {2}", R("CodiceAnno"), R("Giorni"), R("OrarioSvolto"))).ToArray
    End Function

    Private Function DatiUtili() As String()
        ' Only PR001's rows, so rows loaded for ALTRO never appear in the comparison.
        Return DsArchivi.DatiUtiliPreruoloReligione.Select("CodiceLavoratore = '" & Codice & "'", "CodiceAnno").Select(Function(R) String.Format("{0} {1} {2} {3}", R("CodiceAnno"), R("Giorni"), R("ValidoCarriera"), R("CodiceMotivazione"))).ToArray
    End Function

    Private Sub Scrive(ByVal Campo As Control, ByVal Testo As String)
        ' Focus comes first, so the field gets its focus events as if a user were typing. DoEvents
        ' lets queued handlers run before the next step.
        Campo.Focus()
        Campo.Text = Testo
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub MascheraServiziSalvaUnNuovoPeriodoEDaIGiorniDelPeriodo()
        AvviaSuArchivi()
        NuovoDocente()
        ' con la data del titolo nota, AggiungiNuovo spunta il titolo sul nuovo periodo
        C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore = #9/1/2010#
        ' An existing 2015/16 period, so the new one is added next to it.
        Servizio(#9/15/2015#, #6/30/2016#)
        Using Risposte As New Messaggi, Maschera As New FrmServiziPreuroloReligione
            Maschera.Show()
            Application.DoEvents()
            Maschera.CmdNuovo.PerformClick()
            Scrive(Maschera.MtxtDataIniziale, "09/14/2016")
            Scrive(Maschera.MtxtDataFinale, "01/31/2017")
            Scrive(Maschera.MTxtOrarioSvolto, "18")
            ' Focusing the button first moves focus off the hours field, as a real click would.
            Maschera.CmdSalva.Focus()
            Maschera.CmdSalva.PerformClick()
            Assert.Empty(Risposte.Testi)
            Assert.Equal("01/31/2017", Maschera.MtxtDataFinale.Text)
            Dim RigaServizio As DataRowView = Griglia(Maschera, "GrdServiziPreruoloReligione").CurrentRow.DataBoundItem
            ' Worked example: 9/14/2016 to 1/14/2017 is 4 months, and 1/14 to 1/31 counted
            ' inclusively is 18 days. 4×30+18 = 138, which is the figure the period grid must
            ' show.
            Assert.Equal({"0", "4", "18"}, {RigaServizio("Anni").ToString, RigaServizio("Mesi").ToString, RigaServizio("Giorni").ToString})
            Assert.Equal({"2016 09/14/2016-01/31/2017 138 18"}, Griglia(Maschera, "GrdAnniPreruoloReligione").Rows.Cast(Of DataGridViewRow).Select(Function(R) String.Format("{0} {1:MM/dd/yyyy}-{2:MM/dd/yyyy} {3} {4}", R.DataBoundItem("CodiceAnno"), R.DataBoundItem("DataInizio"), R.DataBoundItem("DataFine"), R.DataBoundItem("Giorni"), R.DataBoundItem("OrarioSvolto"))).ToArray)
            Maschera.Close()
        End Using
        RicaricaArchivio()
        ' After reloading, the new service is found by its start date. It must carry the nomina,
        ' the school and the ticked title.
        Dim Salvato As DataRow = DsArchivi.ServiziPreruoloReligione.Select("DataInizio = #9/14/2016#").Single
        Assert.Equal({Codice, "SupFA", "ScuSu", "01/31/2017", "18", "True"},
                     {Salvato("CodiceLavoratore"), Salvato("CodiceTipoNomina"), Salvato("CodiceTipoScuola"), CDate(Salvato("DataFine")).ToString("MM/dd/yyyy"),
                      Salvato("OrarioSvolto").ToString, Salvato("PossessoTitolo").ToString})
    End Sub

    <Fact>
    Public Sub MascheraServiziControllaLaDataFinaleSullAnnoDellaRigaScelta()
        AvviaSuArchivi()
        NuovoDocente()
        Servizio(#9/15/2015#, #6/30/2016#)
        Servizio(#9/12/2017#, #6/30/2018#)
        Using Risposte As New Messaggi, Maschera As New FrmServiziPreuroloReligione
            Maschera.Show()
            Application.DoEvents()
            ' inizio ritoccato sul periodo 2017/18, poi la fine del periodo 2015/16
            Scrive(Maschera.MtxtDataIniziale, "09/13/2017")
            Dim Servizi As DataGridView = Griglia(Maschera, "GrdServiziPreruoloReligione")
            Servizi.Focus()
            ' Row 0 is the 2015/16 period. The first visible cell is used because DataGridView
            ' will not make a hidden cell current.
            Servizi.CurrentCell = Servizi.Rows(0).Cells.Cast(Of DataGridViewCell).First(Function(C) C.Visible)
            Application.DoEvents()
            ' 6/29/2016 lies in the year of the chosen row. No message is expected, so the end
            ' date must be checked against that row and not against the 2017 start typed earlier.
            Scrive(Maschera.MtxtDataFinale, "06/29/2016")
            Maschera.CmdSalva.Focus()
            Maschera.CmdSalva.PerformClick()
            Assert.Empty(Risposte.Testi)
            Maschera.Close()
        End Using
        RicaricaArchivio()
        Assert.Equal(#6/29/2016#, DsArchivi.ServiziPreruoloReligione.Select("DataInizio = #9/15/2015#").Single()("DataFine"))
    End Sub

    <Fact>
    Public Sub MascheraServiziRifiutaUnaDataFinalePrimaDellInizio()
        AvviaSuArchivi()
        NuovoDocente()
        Using Risposte As New Messaggi, Maschera As New FrmServiziPreuroloReligione
            Maschera.Show()
            Application.DoEvents()
            Scrive(Maschera.MtxtDataIniziale, "09/15/2016")
            ' An end date three months before the start.
            Scrive(Maschera.MtxtDataFinale, "06/30/2016")
            Scrive(Maschera.MTxtOrarioSvolto, "18")
            Maschera.CmdSalva.Focus()
            Maschera.CmdSalva.PerformClick()
            ' The same message is expected twice, and afterwards no row may exist for the teacher.
            Assert.Equal({"La data finale sembra errata", "La data finale sembra errata"}, Risposte.Testi)
            Maschera.Close()
        End Using
        RicaricaArchivio()
        Assert.Empty(DsArchivi.ServiziPreruoloReligione.Select("CodiceLavoratore = '" & Codice & "'"))
    End Sub

    <Fact>
    Public Sub ValutaAnniPreruoloDividePerPeriodiESommaPerAnnoScolastico()
        AvviaSuArchivi()
        NuovoDocente()
        CinqueAnni()
        AltroDocente()
        ' ALTRO's service overlaps 2019/20, but it must add nothing to PR001's periods, totals or
        ' dates.
        Servizio(#9/1/2019#, #6/30/2020#, Lavoratore:="ALTRO")
        Dim Calcolo As New ClsPreruoloDocReligione
        Assert.True(Calcolo.ValutaAnniPreruoloReligione(Codice))
        ' 9/15/2015 to 6/15/2016 is 9 months, plus 16 days to 6/30: 270+16 = 286.
        Assert.Equal({"2015 09/15/2015-06/30/2016 286 18",
                      "2016 09/14/2016-01/31/2017 138 18", "2016 02/01/2017-06/30/2017 150 18",
                      "2017 09/12/2017-06/30/2018 289 18",
                      "2018 10/01/2018-12/31/2018 90 18", "2018 01/15/2019-06/30/2019 166 18",
                      "2019 09/12/2019-02/28/2020 167 18"}, Periodi())
        ' l'orario dell'anno viene dal periodo più breve, e solo se i giorni dell'anno superano i 180
        Assert.Equal({"2015 286 18", "2016 288 18", "2017 289 18", "2018 256 18", "2019 167 0"}, Totali())
        ' Only PR001's seven services give these 14 rows. ALTRO's service adds none.
        Assert.Equal(14, DsCalcoli.DateServizi.Rows.Count)
    End Sub

    <Fact>
    Public Sub ValutaAnniPreruoloDiUnDocenteSenzaServizi()
        AvviaSuArchivi()
        NuovoDocente()
        Using Risposte As New Messaggi
            ' With no services the calculation still succeeds, shows no message and leaves the
            ' totals empty.
            Assert.True(New ClsPreruoloDocReligione().ValutaAnniPreruoloReligione(Codice))
            Assert.Empty(Risposte.Testi)
        End Using
        Assert.Empty(Totali())
    End Sub

    <Fact>
    Public Sub ValutaAnniPreruoloSpezzaIServiziCheSiSovrappongono()
        AvviaSuArchivi()
        NuovoDocente()
        Servizio(#9/1/2020#, #6/30/2021#)
        ' The overlap runs from February to June 2021, and the second service has no title.
        Servizio(#2/1/2021#, #8/31/2021#, "ScuMe", Titolo:=False)
        Dim Calcolo As New ClsPreruoloDocReligione
        Assert.True(Calcolo.ValutaAnniPreruoloReligione(Codice))
        ' The overlap becomes its own period with 18+18 = 36 hours. The three periods add up to
        ' 150+150+60 = 360 days.
        Assert.Equal({"2020 09/01/2020-01/31/2021 150 18", "2020 02/01/2021-06/30/2021 150 36", "2020 07/01/2021-08/31/2021 60 18"}, Periodi())
        Assert.Equal({"2020 360 18"}, Totali())
        ' July and August come only from the untitled service, so that period has no title. The
        ' year's total still does.
        Assert.Equal(False, DsCalcoli.AnniPreruoloReligione.Select("DataInizio = #7/1/2021#").Single()("PossessoTitolo"))
        Assert.Equal(True, DsCalcoli.AnniPreruoloReligioneTotale.Rows(0)("PossessoTitolo"))
    End Sub

    <Fact>
    Public Sub RiepilogoMostraPeriodiAnniEDateDelDocente()
        AvviaSuArchivi()
        NuovoDocente()
        CinqueAnni()
        ' Opening the form alone must compute everything: 7 periods, one total per school year and
        ' 14 dates.
        Using Risposte As New Messaggi, Maschera As New FrmRiepioloServiziPreruolo
            Maschera.Show()
            Application.DoEvents()
            Assert.Empty(Risposte.Testi)
            Assert.Equal(7, Griglia(Maschera, "GrdAnniPreruoloReligione").Rows.Count)
            Assert.Equal({"286", "288", "289", "256", "167"}, Griglia(Maschera, "GrdTotaleAnniPreruoloReligione").Rows.Cast(Of DataGridViewRow).Select(Function(R) R.DataBoundItem("Giorni").ToString).ToArray)
            Assert.Equal(14, Griglia(Maschera, "GrdDateServizi").Rows.Count)
            Maschera.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CaricaInDatiUtiliFaUnAnnoPerAnnoScolasticoValidoOltre180Giorni()
        AvviaSuArchivi()
        NuovoDocente()
        ' 180 giorni esatti (sei mesi) e 181
        Servizio(#9/1/2015#, #2/29/2016#)
        ' 9/1/2015 to 2/29/2016 is exactly 6 months, or 180 days. 9/1/2016 to 3/1/2017 is 6 months
        ' plus 1 day, or 181.
        Servizio(#9/1/2016#, #3/1/2017#)
        Using Risposte As New Messaggi, Maschera As New FrmRiepioloServiziPreruolo
            Maschera.Show()
            Application.DoEvents()
            Maschera.TabPreruolo.SelectedIndex = 1
            Application.DoEvents()
            Maschera.CmdInserisci.PerformClick()
            Assert.Empty(Risposte.Testi)
            Maschera.Close()
        End Using
        RicaricaArchivio()
        ' la motivazione 100 scritta da InserisciInDatiUtili diventa 121/120 al caricamento
        Assert.Equal({"2015 180 False 121", "2016 181 True 120"}, DatiUtili())
    End Sub

    <Fact>
    Public Sub CaricaInDatiUtiliSostituisceIDatiPresentiSoloSeConfermato()
        AvviaSuArchivi()
        NuovoDocente()
        Servizio(#9/15/2015#, #6/30/2016#)
        ' First load of 2015. Before any reload it keeps motivazione 100.
        Assert.True(InserisciInDatiUtili())
        Servizio(#9/15/2016#, #6/30/2017#)
        ' The totals of the previous call are emptied before each new load, as in the later tests.
        DsCalcoli.AnniPreruoloReligioneTotale.Clear()
        ' Answering No must return False, end with the cancellation message and leave the earlier
        ' row unchanged.
        Using Risposte As New Messaggi(DialogResult.No)
            Assert.False(InserisciInDatiUtili())
            Assert.Equal("Inserimento annullato", Risposte.Testi.Last)
        End Using
        Assert.Equal({"2015 286 True 100"}, DatiUtili())
        DsCalcoli.AnniPreruoloReligioneTotale.Clear()
        ' Answering Yes replaces the rows. After reloading, both years carry motivazione 120.
        Using Risposte As New Messaggi(DialogResult.Yes)
            Assert.True(InserisciInDatiUtili())
        End Using
        RicaricaArchivio()
        Assert.Equal({"2015 286 True 120", "2016 286 True 120"}, DatiUtili())
    End Sub

    ''' <summary>L'archivio ArcDip rifiuta ogni DELETE o INSERT sui dati utili, come un archivio bloccato</summary>
    Private Sub ArchivioRifiuta(ByVal Operazione As String)
        ' Opens a separate SQLite connection to the ArcDip file. The trigger it creates stays in
        ' the database for the rest of the test.
        Using Cn As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DatabaseArcDip), Cmd As Mono.Data.Sqlite.SqliteCommand = Cn.CreateCommand()
            Cn.Open()
            ' RAISE(ABORT) makes every matching statement on the table fail.
            Cmd.CommandText = "CREATE TRIGGER Rifiuta" & Operazione & " BEFORE " & Operazione & " ON DatiUtiliPreruoloReligione BEGIN SELECT RAISE(ABORT, 'archivio bloccato'); END"
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub CaricaInDatiUtiliConLArchivioCheRifiutaNonMescolaVecchiENuovi()
        AvviaSuArchivi()
        NuovoDocente()
        AltroDocente()
        ' ALTRO gets a service so that a later load for ALTRO has a year to insert.
        Servizio(#9/15/2018#, #6/30/2019#, Lavoratore:="ALTRO")
        Servizio(#9/15/2015#, #6/30/2016#)
        Assert.True(InserisciInDatiUtili())
        ' la cancellazione dei dati presenti non riesce: nessun nuovo dato si aggiunge ai vecchi
        ArchivioRifiuta("DELETE")
        Servizio(#9/15/2016#, #6/30/2017#)
        DsCalcoli.AnniPreruoloReligioneTotale.Clear()
        Using Risposte As New Messaggi(DialogResult.Yes)
            ' The replacement is confirmed, but the delete fails, so the call returns False.
            Assert.False(InserisciInDatiUtili())
        End Using
        ' un inserimento che non riesce non resta in memoria come salvato
        ArchivioRifiuta("INSERT")
        ' ALTRO has no dati utili yet, so this load only inserts and meets the INSERT trigger.
        C_Anagrafe.CodiceDipende = "ALTRO"
        DsCalcoli.AnniPreruoloReligioneTotale.Clear()
        Using Risposte As New Messaggi
            InserisciInDatiUtili()
            Assert.NotEmpty(Risposte.Testi)
        End Using
        Assert.Empty(DsArchivi.DatiUtiliPreruoloReligione.Select("CodiceLavoratore = 'ALTRO'"))
        C_Anagrafe.CodiceDipende = Codice
        RicaricaArchivio()
        ' After reloading, only the row from the first successful load remains.
        Assert.Equal({"2015 286 True 120"}, DatiUtili())
    End Sub

    <Fact>
    Public Sub NumeroAnniPreruoloValidiContaGliAnniValidiConTitoloDelDocente()
        AvviaSuArchivi()
        NuovoDocente()
        ' The 2014 year is untitled, so it must not count.
        Servizio(#9/15/2014#, #6/30/2015#, Titolo:=False)
        Servizio(#9/15/2015#, #6/30/2016#)
        Servizio(#9/15/2016#, #1/31/2017#)
        Servizio(#9/15/2017#, #6/30/2018#)
        Servizio(#9/15/2018#, #6/30/2019#)
        Assert.True(InserisciInDatiUtili())
        AltroDocente()
        Servizio(#9/15/2018#, #6/30/2019#, Lavoratore:="ALTRO")
        C_Anagrafe.CodiceDipende = "ALTRO"
        DsCalcoli.AnniPreruoloReligioneTotale.Clear()
        ' ALTRO's valid year is loaded too, to show the count is limited to the current teacher.
        Assert.True(InserisciInDatiUtili())
        C_Anagrafe.CodiceDipende = Codice
        ' non contano il 2014, senza titolo, il 2016, di meno di 181 giorni, e l'altro docente
        Assert.Equal(3, NumeroAnniPreruoloValidi(CType(#1/1/1900#, DateTime), CType(#1/1/1900#, DateTime)))
        ' con una data finale contano solo gli anni scolastici che precedono il suo
        Assert.Equal(1, NumeroAnniPreruoloValidi(CType(#1/1/1900#, DateTime), CType(#3/1/2018#, DateTime)))
    End Sub

    <Fact>
    Public Sub MascheraDatiUtiliAggiungeUnAnnoEContaGliAnniValidi()
        AvviaSuArchivi()
        NuovoDocente()
        CinqueAnni()
        Assert.True(InserisciInDatiUtili())
        Using Risposte As New Messaggi, Maschera As New FrmDatiUtiliPreruoloReligione
            Maschera.Show()
            Application.DoEvents()
            ' 2015 to 2018 exceed 180 days, while 2019 has 167, so 4 years are valid.
            Assert.Equal("4", Maschera.EtiAnniPreruolo.Text)
            Assert.Equal(5, Griglia(Maschera, "GrdDatiUtiliPreruolo").Rows.Count)
            Maschera.CmdNuovo.PerformClick()
            Maschera.CmbAnnoScolastico.Focus()
            Maschera.CmbAnnoScolastico.SelectedValue = CShort(2020)
            Maschera.CmbMansione.Focus()
            Maschera.CmbMansione.SelectedValue = CShort(25)
            Maschera.CkPossessoTitoloPerInsegnare.Focus()
            Maschera.CkPossessoTitoloPerInsegnare.Checked = True
            ' più di 180 giorni spuntano Valido Carriera
            Scrive(Maschera.MTxtGiorni, "200")
            ' Typing more than 180 days must tick Valido Carriera without clicking it.
            Assert.True(Maschera.CKValidoCarriera.Checked)
            Maschera.CmdSalva.Focus()
            Maschera.CmdSalva.PerformClick()
            Assert.Empty(Risposte.Testi)
            ' The added 2020 year raises the count to 5.
            Assert.Equal("5", Maschera.EtiAnniPreruolo.Text)
            Maschera.Close()
        End Using
        RicaricaArchivio()
        ' Skip(4) keeps the last two years: 2019, still invalid, and the new 2020 row with
        ' motivazione 120.
        Assert.Equal({"2019 167 False 121", "2020 200 True 120"}, DatiUtili().Skip(4).ToArray)
    End Sub

    <Fact>
    Public Sub MascheraDatiUtiliFiltraPerAnnoScolastico()
        AvviaSuArchivi()
        NuovoDocente()
        CinqueAnni()
        Assert.True(InserisciInDatiUtili())
        Using Risposte As New Messaggi, Maschera As New FrmDatiUtiliPreruoloReligione
            Maschera.Show()
            Application.DoEvents()
            ' Index 2 of the years list with the filter on leaves only 2017/2018. Pressing the
            ' filter again restores all 5 rows.
            Maschera.BdnAnniScolastici.SelectedIndex = 2
            Maschera.BdnCkFiltro.PerformClick()
            Application.DoEvents()
            Assert.Equal({"2017/2018"}, Griglia(Maschera, "GrdDatiUtiliPreruolo").Rows.Cast(Of DataGridViewRow).Select(Function(R) R.DataBoundItem("C_AnnoScolastico").ToString).ToArray)
            Maschera.BdnCkFiltro.PerformClick()
            Application.DoEvents()
            Assert.Equal(5, Griglia(Maschera, "GrdDatiUtiliPreruolo").Rows.Count)
            Assert.Empty(Risposte.Testi)
            Maschera.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ResocontiCalcolaPeriodiEAnniAlClicSullaScheda()
        AvviaSuArchivi()
        NuovoDocente()
        CinqueAnni()
        Using Risposte As New Messaggi, Maschera As New FrmResoconti
            Maschera.Show()
            Application.DoEvents()
            ' Nothing is computed when the form opens.
            Assert.Equal(0, Griglia(Maschera, "GrdAnniPreruoloReligione").Rows.Count)
            ' OnClick is protected, so it is invoked by reflection to raise the tab's Click as a
            ' user would.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Maschera.TabPreruolo, {EventArgs.Empty})
            Application.DoEvents()
            ' After the click the tab holds the 7 periods and the 5 yearly totals.
            Assert.Equal(7, Griglia(Maschera, "GrdAnniPreruoloReligione").Rows.Count)
            Assert.Equal(5, Griglia(Maschera, "GrdTotaleAnniPreruoloReligione").Rows.Count)
            Maschera.Close()
        End Using
    End Sub

End Class
