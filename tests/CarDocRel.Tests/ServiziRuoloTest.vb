''' <summary>
''' Tests for the role-service form FrmServiziRuolo, driven as a user would drive it: focus moves,
''' typed text and button clicks. Each test starts with AvviaSuArchivi and then puts a new teacher
''' into the shared C_Anagrafe, which the form opened next works on. Persistence is checked by
''' reloading DsArchivi from the archive with RicaricaArchivio. Dialog texts are collected by
''' Messaggi and compared at the end.
''' </summary>
Public Class ServiziRuoloTest

    ''' <summary>
    ''' Replaces the shared C_Anagrafe with a new teacher. Duty 25 is the CodiceMansione that the
    ''' later assertions expect on every saved period.
    ''' </summary>
    Private Sub NuovoDocente(ByVal Codice As String)
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = Codice
        C_Anagrafe.Cognome = "Bianchi"
        C_Anagrafe.Nome = "Anna"
        C_Anagrafe.Sesso = "F"
        C_Anagrafe.DataNascita = #5/10/1960#
        C_Anagrafe.CodiceComuneNasc = "D612"
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
    End Sub

    ''' <summary>Ricarica DsArchivi dall'archivio, come all'avvio</summary>
    Private Sub RicaricaArchivio()
        ' A new empty dataset is created before loading, so only rows that really reached the
        ' archive can reappear.
        DsArchivi = New DtsArchivi
        Assert.True(CaricaDsArchivi())
    End Sub

    ''' <summary>Come l'utente: data, posizione retributiva scelta nell'elenco (o quella proposta), Salva</summary>
    Private Sub InserisciPeriodo(ByVal F As FrmServiziRuolo, ByVal DataInizio As Date, Optional ByVal Posizione As Short = -1)
        ' Each control gets focus before it is set, so leaving the previous one raises its Leave
        ' and validation events as a user's move would.
        F.MtxtDataIniziale.Focus()
        F.MtxtDataIniziale.Text = DataInizio.ToString("d")
        ' The default of -1 keeps whatever position the form proposed.
        If Posizione >= 0 Then
            F.CmbAnnoClasseStipendio.Focus()
            F.CmbAnnoClasseStipendio.SelectedValue = Posizione
        End If
        F.CmdSalva.Focus()
        F.CmdSalva.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The date goes into the filter as #M/d/yyyy#, the format DataTable expressions read. If no
    ''' row matches, Righe(0) throws. For example, Importo("Stipendi", 3, #1/1/1988#) gives the
    ''' amount for position 3 in the 1988 table, formatted with no decimals.
    ''' </summary>
    Private Function Importo(ByVal Tabella As String, ByVal Anno As Integer, ByVal DataInizio As Date) As String
        ' livello 7 della mansione 25 (Religione scuola secondaria)
        Dim Righe() As DataRow = DsStipendi.Tables(Tabella).Select("Livello = 7 and Anno = " & Anno & " and DataInizio = #" & DataInizio.ToString("M/d/yyyy") & "#")
        Return CDec(Righe(0)("Importo")).ToString("N0")
    End Function

    <Fact>
    Public Sub DuePeriodiSalvatiSiRitrovanoDopoIlRiavvio()
        AvviaSuArchivi()
        NuovoDocente("RU001")
        Using Risposte As New Messaggi
            Using F As New FrmServiziRuolo
                F.Show()
                Application.DoEvents()
                InserisciPeriodo(F, #9/1/1990#, 3)
                F.CmdNuovo.PerformClick()
                ' After Nuovo the proposed position is 0, and it is saved unchanged for the 1996
                ' period.
                Assert.Equal(CShort(0), F.CmbAnnoClasseStipendio.SelectedValue)
                ' posizione retributiva: quella proposta da Nuovo
                InserisciPeriodo(F, #1/1/1996#)
                F.CmdChiudi.PerformClick()
            End Using
            RicaricaArchivio()
            Using F As New FrmServiziRuolo
                F.Show()
                Application.DoEvents()
                Assert.Equal(2, F.DvServiziRuolo.Count)
                ' la mansione e' quella proposta da Nuovo, mai toccata; l'orario lasciato vuoto e' quello della mansione
                Assert.Equal({"RU001|100|25|3|18", "RU001|110|25|0|18"}, F.DvServiziRuolo.Cast(Of DataRowView).Select(Function(r) String.Join("|", r("CodiceLavoratore"), r("CodiceMotivazione"), r("CodiceMansione"), r("AnnoClasseStipendio"), r("OrarioSvolto"))).ToArray())
                Assert.Equal(Importo("Stipendi", 0, #1/1/1996#), F.EtiStipendi.Text)
                ' Moving to row 0 shows the 1990 period. Its labels come from the 1988 tables with
                ' position 3, not from the 1996 amounts shown before.
                F.BindingContext(F.DvServiziRuolo).Position = 0
                Application.DoEvents()
                Assert.Equal(#9/1/1990#, CDate(F.MtxtDataIniziale.Text))
                Assert.Equal(Importo("Stipendi", 3, #1/1/1988#), F.EtiStipendi.Text)
                Assert.Equal(Importo("Funzione", 3, #1/1/1988#), F.EtiFunzione.Text)
                F.CmdChiudi.PerformClick()
            End Using
            ' The whole save, reload and browse sequence must raise no message.
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub EliminaTogliePeriodoDallArchivio()
        AvviaSuArchivi()
        NuovoDocente("RU002")
        ' The teacher is saved first. The two periods are then written straight through the
        ' adapter, without going through the form.
        Assert.True(SalvaDipende("RU002", "", 0))
        For Each DataInizio As Date In {#9/1/1990#, #1/1/1996#}
            Dim Riga As DataRow = DsArchivi.Tables("ServiziRuolo").NewRow
            Riga("CodiceLavoratore") = "RU002"
            Riga("DataInizio") = DataInizio
            Riga("CodiceMansione") = 25
            Riga("AnnoClasseStipendio") = 3
            DsArchivi.Tables("ServiziRuolo").Rows.Add(Riga)
        Next
        CnArcDip.Open()
        DaServiziRuolo.Update(DsArchivi, "ServiziRuolo")
        CnArcDip.Close()
        RicaricaArchivio()

        ' Every confirmation is answered Yes, so Elimina deletes without a real dialog.
        Using Risposte As New Messaggi(DialogResult.Yes)
            Using F As New FrmServiziRuolo
                F.Show()
                Application.DoEvents()
                F.BindingContext(F.DvServiziRuolo).Position = 0
                F.CmdElimina.Focus()
                F.CmdElimina.PerformClick()
                F.CmdChiudi.PerformClick()
            End Using
            Assert.Equal({"Elimino il record corrente. Impossibile annullare.   Continuo?"}, Risposte.Testi)
        End Using
        RicaricaArchivio()
        ' Only the 1996 period remains, which shows that row 0 was the 1990 one.
        Assert.Equal({#1/1/1996#}, DsArchivi.Tables("ServiziRuolo").Select("CodiceLavoratore = 'RU002'").Select(Function(r) CDate(r("DataInizio"))).ToArray())
    End Sub

    <Fact>
    Public Sub UnCampoVuotoNonTrattieneIlFuoco()
        AvviaSuArchivi()
        NuovoDocente("RU003")
        Using F As New FrmServiziRuolo
            F.Show()
            Application.DoEvents()
            ' riga nuova: data e orario vuoti, l'utente li attraversa e poi annulla
            Assert.Equal("MtxtDataIniziale", F.ActiveControl.Name)
            Dim Orario As Control = F.Controls.Find("TxtOre", True)(0)
            ' Focus returns True only if focus actually moved, so these asserts fail if an empty
            ' field keeps the focus.
            Assert.True(Orario.Focus())
            Assert.True(F.CmdAnnulla.Focus())
            F.CmdChiudi.PerformClick()
        End Using
    End Sub

End Class
