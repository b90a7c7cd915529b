''' <summary>
''' Tests that a teacher's record survives a save and a reload, can be renamed and deleted, and that
''' the selection and registry forms act on it correctly. Each test starts from AvviaSuArchivi and
''' fills the module-level C_Anagrafe through NuovoDocente before calling SalvaDipende. It then
''' replaces DsArchivi with a fresh DtsArchivi loaded by CaricaDsArchivi, so the assertions read
''' what reached the archive and not what stayed in memory. Messaggi answers and records any message
''' box raised meanwhile. The form tests drive the controls directly and reach private platform
''' members through reflection.
''' </summary>
Public Class DipendentiTest

    ''' <summary>
    ''' Sets only the fields the save-and-read test checks back. The caller passes the code so
    ''' several tests can store distinct teachers.
    ''' </summary>
    Private Sub NuovoDocente(ByVal Codice As String)
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = Codice
        C_Anagrafe.Cognome = "Rossi"
        C_Anagrafe.Nome = "Maria"
        C_Anagrafe.Sesso = "F"
        C_Anagrafe.DataNascita = #3/15/1970#
        C_Anagrafe.CodiceComuneNasc = "D612"
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        C_Anagrafe.Carriera.GiorniPreruolo = 7
        C_Anagrafe.MeseCalcoloStipendio = 3
        C_Anagrafe.AnnoCalcoloStipendio = 2010
    End Sub

    ''' <summary>Ricarica DsArchivi dall'archivio, come all'avvio</summary>
    Private Sub RicaricaArchivio()
        DsArchivi = New DtsArchivi
        Assert.True(CaricaDsArchivi())
    End Sub

    <Fact>
    Public Sub SalvaDipendeELeggeDipendeConservanoIDati()
        AvviaSuArchivi()
        NuovoDocente("RC001")
        ' A first save passes an empty previous code and 0. The rename test below passes the old
        ' code and 1 instead.
        Assert.True(SalvaDipende("RC001", "", 0))
        RicaricaArchivio()
        Assert.True(LeggeDipende("RC001"))
        Assert.Equal("Rossi", C_Anagrafe.Cognome)
        Assert.Equal("Maria", C_Anagrafe.Nome)
        Assert.Equal("F", C_Anagrafe.Sesso)
        Assert.Equal(#3/15/1970#, CDate(C_Anagrafe.DataNascita))
        ' NuovoDocente sets only CodiceComuneNasc, so the town name asserted here must be filled
        ' by LeggeDipende from that code.
        Assert.Equal("Firenze", C_Anagrafe.NomeComuneNasc)
        Assert.Equal(25, C_Anagrafe.Carriera.CodiceMansioneImmissione)
        Assert.Equal(7, CInt(C_Anagrafe.Carriera.GiorniPreruolo))
        Assert.Equal(3, C_Anagrafe.MeseCalcoloStipendio)
        Assert.Equal(2010, C_Anagrafe.AnnoCalcoloStipendio)
    End Sub

    <Fact>
    Public Sub SalvaConNomeDaNessunoAssegnaIlNuovoCodice()
        AvviaSuArchivi()
        NuovoDocente("NESSUNO")
        Assert.True(SalvaDipende("NESSUNO", "", 0))
        ' The row stored under NESSUNO must reappear under RC002, with no row left under the old
        ' code.
        Assert.True(SalvaDipende("RC002", "NESSUNO", 1))
        RicaricaArchivio()
        Assert.Equal("Rossi", DsArchivi.Anagrafe.Rows.Find("RC002")("Cognome"))
        Assert.Null(DsArchivi.Anagrafe.Rows.Find("NESSUNO"))
    End Sub

    <Fact>
    Public Sub CancellaDipendeEliminaAncheServiziEDate()
        AvviaSuArchivi()
        NuovoDocente("RC003")
        Assert.True(SalvaDipende("RC003", "", 0))
        Dim Servizio As DataRow = DsArchivi.ServiziPreruoloReligione.NewRow
        Servizio("CodiceLavoratore") = "RC003"
        Servizio("CodiceTipoNomina") = "SupFA"
        Servizio("CodiceTipoScuola") = "ScuSu"
        Servizio("CodiceMansione") = 25
        Servizio("DataInizio") = #9/15/2000#
        Servizio("DataFine") = #6/30/2001#
        Servizio("OrarioSvolto") = 18
        DsArchivi.ServiziPreruoloReligione.Rows.Add(Servizio)
        ' The values are added by position, so they follow the column order of DateCarriera.
        DsArchivi.DateCarriera.Rows.Add("RC003", #10/1/2004#, 170, True)
        ' The service and the date are written to the archive through the adapters, so
        ' CancellaDipende must remove rows that exist on disk and not only in DsArchivi.
        CnArcDip.Open()
        DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreRuoloReligione")
        DaDateCarriera.Update(DsArchivi, "DateCarriera")
        CnArcDip.Close()

        Assert.True(CancellaDipende("RC003"))
        RicaricaArchivio()
        Assert.Null(DsArchivi.Anagrafe.Rows.Find("RC003"))
        Assert.Empty(DsArchivi.ServiziPreruoloReligione.Select("CodiceLavoratore = 'RC003'"))
        Assert.Empty(DsArchivi.DateCarriera.Select("CodiceLavoratore = 'RC003'"))
    End Sub

    ''' <summary>Scegli docente: la ricerca per cognome lascia fuori NESSUNO, Elimina toglie il solo docente scelto</summary>
    <Fact>
    Public Sub SceltaCercaEdEliminaUnDocente()
        AvviaSuArchivi()
        ' NESSUNO is saved with the same surname so the search can be seen to leave it out.
        For Each Codice As String In {"NESSUNO", "RC005", "RC006"}
            NuovoDocente(Codice)
            Assert.True(SalvaDipende(Codice, "", 0))
        Next
        Using Risposte As New Messaggi, Scelta As New FrmScegliDipende
            Scelta.Show()
            ' All three teachers are named Rossi, so the match on "Ro" would include NESSUNO if
            ' the form did not exclude it.
            Scelta.ToolStripTextBox1.Text = "Ro"
            Dim Codici As Func(Of String()) = Function() Scelta.GrdDipende.Rows.Cast(Of DataGridViewRow).Select(Function(R) CStr(R.DataBoundItem("CodiceLavoratore"))).ToArray
            Assert.Equal({"RC005", "RC006"}, Codici())
            ' After the search, RC005 is the current row. Messaggi answers OK to the confirmation,
            ' and only RC006 must be left in the grid.
            Scelta.CmdElimina.PerformClick()
            Assert.Equal({"Sicuro di voler eliminare il dato "}, Risposte.Testi)
            Assert.Equal({"RC006"}, Codici())
        End Using
        ' Deleting through the form must leave the Comuni table in DsArchivi loaded.
        Assert.NotEmpty(DsArchivi.Tables("Comuni").Rows)
        RicaricaArchivio()
        Assert.Null(DsArchivi.Anagrafe.Rows.Find("RC005"))
    End Sub

    <Fact>
    Public Sub SalvaDipendeRifiutaUnCognomeVuoto()
        AvviaSuArchivi()
        NuovoDocente("RC004")
        ' An empty surname must stop the save with one message and write nothing.
        C_Anagrafe.Cognome = ""
        Using Risposte As New Messaggi
            Assert.False(SalvaDipende("RC004", "", 0))
            Assert.Equal({"E' necessario fornire il Cognome"}, Risposte.Testi)
        End Using
        RicaricaArchivio()
        Assert.Null(DsArchivi.Anagrafe.Rows.Find("RC004"))
    End Sub

    ''' <summary>
    ''' Un docente nuovo: cognome scritto e mansione IRC-P scelta col mouse dalla lista, come la
    ''' sceglie Mono (la riga sotto il puntatore al rilascio del pulsante); Salva docente la registra
    ''' </summary>
    <Fact>
    Public Sub MansioneSceltaDallaListaArrivaAllaRigaSalvata()
        AvviaSuArchivi()
        ' CodiceDipende is left unset. Saving the form's result is expected to produce the row
        ' under NESSUNO.
        C_Anagrafe = New ClsAnagrafe
        Dim Privato As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Using Maschera As New FrmAnagrafe
            Maschera.Show()
            Application.DoEvents()
            Maschera.TxtCognome.Focus()
            Maschera.TxtCognome.Text = "Bianchi"
            Dim Mansione As ComboBox = Maschera.CmbTipoMansione
            Mansione.Focus()
            Mansione.DroppedDown = True
            ' The dropped-down list is a private control of the platform's ComboBox, reached by
            ' its field name.
            Dim Lista As Control = CType(GetType(ComboBox).GetField("listbox_ctrl", Privato).GetValue(Mansione), Control)
            Assert.Equal("IRC-P  Religione infanzia e primaria", Mansione.GetItemText(Mansione.Items(0)))
            ' Releasing the mouse at half an item's height falls inside the first row, so item 0
            ' must become selected.
            Lista.GetType().GetMethod("OnMouseUp", Privato).Invoke(Lista, {New MouseEventArgs(MouseButtons.Left, 1, 5, Mansione.ItemHeight \ 2, 0)})
            Assert.Equal(0, Mansione.SelectedIndex)
        End Using
        Assert.True(SalvaDipende(C_Anagrafe.CodiceDipende, "", 0))
        RicaricaArchivio()
        Dim Riga As DataRow = DsArchivi.Anagrafe.Rows.Find("NESSUNO")
        Assert.Equal("Bianchi", Riga("Cognome"))
        ' The stored mansione is the chosen item's code, not its index 0.
        Assert.Equal(26, CInt(Riga("CodiceMansioneImmissione")))
    End Sub

End Class
