''' <summary>
''' Stipendi: riepilogo degli importi della carriera, importi mensili, stipendio del mese e
''' calcoli fiscali, sugli archivi di prova.
''' </summary>
Public Class StipendiTest

    ''' <summary>
    ''' Docente di religione della secondaria (mansione 25, livello 7) con cinque anni di preruolo
    ''' validi dal 1997/98 al 2001/02 e richiesta di ricostruzione il 1/10/2001, salvato e letto
    ''' come dalla scelta del dipendente.
    ''' </summary>
    Private Sub DocenteConCarriera(ByVal Codice As String, Optional ByVal PrimoAnno As Integer = 1997, Optional ByVal DataRichiesta As Date = #10/1/2001#)
        AvviaSuArchivi()
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = Codice
        C_Anagrafe.Cognome = "Bianchi"
        C_Anagrafe.Nome = "Anna"
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        Assert.True(SalvaDipende(Codice, "", 0))
        For Anno As Integer = PrimoAnno To PrimoAnno + 4
            AnnoUtileValido(Codice, Anno)
        Next
        DsArchivi.DateCarriera.Rows.Add(Codice, DataRichiesta, 170, True)
        Assert.True(SalvaDipende(Codice, "", 0))
        Assert.True(LeggeDipende(Codice))
    End Sub

    Private Function Riepilogo(ByVal Data As Date) As DataRow
        Dim Righe() As DataRow = DsCalcoli.RiepilogoImportiStipendi.Select("DataCorrente = #" & Data.ToString("MM/dd/yyyy") & "#")
        Assert.Single(Righe)
        Return Righe(0)
    End Function

    Private Function Mensile(ByVal Anno As Integer, ByVal Mese As Integer) As DataRow
        Dim Riga As DataRow = DsCalcoli.ImportiStipendiMensili.Rows.Find({C_Anagrafe.CodiceDipende, Anno, Mese})
        Assert.NotNull(Riga)
        Return Riga
    End Function

    ''' <summary>Calcola stipendi per il mese scelto, senza messaggi: la riga dello stipendio del mese</summary>
    Private Function StipendioDelMese(ByVal Mese As Integer, ByVal Anno As Integer) As DataRow
        C_Anagrafe.MeseCalcoloStipendio = Mese
        C_Anagrafe.AnnoCalcoloStipendio = Anno
        Using Risposte As New Messaggi
            CarDocRel.My.MyProject.Forms.MdiInizio.CalcolaStipendiCarriera()
            Assert.Empty(Risposte.Testi)
        End Using
        Return DsCalcoli.StipendioMese.Rows(0)
    End Function

    <Fact>
    Public Sub CalcolaDelRiepilogoDaUnaRigaPerCambioConImportiDalleTabelleETotale()
        DocenteConCarriera("RS001")
        Using Risposte As New Messaggi, Maschera As New FrmRiepilogoStipendi
            Maschera.Show()
            Maschera.CmdCalcola.PerformClick()
            Assert.Empty(Risposte.Testi)

            Assert.Equal(DsCalcoli.RiepilogoImportiStipendi.Rows.Count, Maschera.GrdRiepilogoStipendi.Rows.Count)
            For Each Cambio As DataRow In DsCalcoli.DatiCarriera.Rows
                Riepilogo(Cambio("DataCorrente"))
            Next
            ' livello 7: classe 0 della tabella 1996 (lire) e contingenza mensile 1992 per 12
            Dim Preruolo As DataRow = Riepilogo(#9/1/1997#)
            Assert.Equal(19500000D, CDec(Preruolo("Stipendio")))
            Assert.Equal(CSng(1048684 * 12), CSng(Preruolo("Contingenza")))
            ' terzo anno di preruolo: uno scatto biennale del 2,5% della classe 0
            Assert.Equal(487500D, CDec(Riepilogo(#9/1/1999#)("ImportoScattoStip")))
            ' classe 3 dal 2004: dal 1/7/2003 la tabella comprende la contingenza
            Dim Classe3 As DataRow = Riepilogo(#10/1/2004#)
            Assert.Equal(3, CInt(Classe3("AnnoClasseStipendio")))
            Assert.Equal(18784.98D, CDec(Classe3("Stipendio")) + CDec(Classe3("Contingenza")), 0)
            Assert.Equal(72.3D * 12, CDec(Classe3("Funzione")))
            For Each Riga As DataRow In DsCalcoli.RiepilogoImportiStipendi.Rows
                Assert.Equal(CDec(Riga("Stipendio")) + CDec(Riga("Contingenza")) + CDec(Riga("Funzione")) + CDec(Riga("ImportoScattoStip")) +
                             CDec(Riga("ImportoFisso")) + CDec(Riga("Vacanza")) + CDec(Riga("Aumento")) + CDec(Riga("AdPersonam")),
                             CDec(Riga("Totale")))
            Next
            Maschera.Close()
        End Using
    End Sub

    <Fact>
    Public Sub StipendioDelMeseSceltoSullaSchedaStipendioDeiResoconti()
        DocenteConCarriera("RS002")
        C_Anagrafe.MeseCalcoloStipendio = 3
        C_Anagrafe.AnnoCalcoloStipendio = 2010
        Using Risposte As New Messaggi, Resoconti As New FrmResoconti
            Resoconti.Show()
            CarDocRel.My.MyProject.Forms.MdiInizio.CalcolaStipendiCarriera()
            Assert.Empty(Risposte.Testi)

            ' a marzo 2010 vale la riga del 1/1/2005, non la vacanza contrattuale che parte ad aprile
            Dim InVigore As DataRow = Riepilogo(#1/1/2005#)
            Dim Mese As DataRow = DsCalcoli.StipendioMese.Rows(0)
            Assert.Equal(CDec(InVigore("Stipendio")) / 12, CDec(Mese("StipendioBase")), 2)
            Assert.True(Mese.IsNull("VacanzaContratto"))
            Assert.Equal(CDec(InVigore("Funzione")) / 12, CDec(Mese("RetribuzioneProfessionale")), 2)
            ' IRPEF lorda annua dal secondo scaglione 2007 (27% da 15000, 3450 d'imposta all'inizio)
            Assert.InRange(CDec(Mese("IrpefLordo")) * 13, 3450D, 6960D)
            Assert.True(CDec(Mese("Irpef")) > 0 And CDec(Mese("Irpef")) < CDec(Mese("IrpefLordo")))
            Assert.Equal(CDec(Mese("TotaleImpStipendio")) - CDec(Mese("TotaleRitenute")) - CDec(Mese("Irpef")), CDec(Mese("StipendioNetto")), 2)

            Assert.Equal(CDec(Mese("StipendioBase")).ToString("N2"), Resoconti.EtiStipendioBase.Text)
            Assert.Equal(CDec(Mese("TotaleRitenute")).ToString("N2"), Resoconti.EtiTotRitStip.Text)
            Assert.Equal(CDec(Mese("ImponibileIrpef")).ToString("N2"), Resoconti.EtiStipImponibileIrpef.Text)
            Assert.Equal(CDec(Mese("Irpef")).ToString("N2"), Resoconti.EtiIrpefSuStip.Text)
            Assert.Equal(CDec(Mese("StipendioNetto")).ToString("N2"), Resoconti.EtiSipendioNetto.Text)
            Resoconti.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ImportiInLirePrimaDel2002EInEuroDopo()
        DocenteConCarriera("RS003")
        Dim Mese As DataRow = StipendioDelMese(1, 1999)
        ' il riepilogo prende le tabelle in lire fino al 2001 e in euro dal 2002
        Assert.Equal(19500000D, CDec(Riepilogo(#10/1/2001#)("Stipendio")))
        Assert.Equal(11480D, CDec(Riepilogo(#1/1/2002#)("Stipendio")))
        ' gli importi mensili sono tutti in euro: i mesi fino al 2001 divisi anche per 1936
        Assert.Equal(19500000D / (12 * 1936), CDec(Mensile(2001, 12)("Stipendio")), 2)
        Assert.Equal(19500000D / (12 * 1936), CDec(Mensile(2001, 13)("Stipendio")), 2)
        Assert.Equal(11480D / 12, CDec(Mensile(2002, 1)("Stipendio")), 2)
        ' lo stipendio di gennaio 1999 resta in lire, con la detrazione per lavoro della tabella in
        ' lire sul reddito annuo e l'IRPEF degli scaglioni 1998
        Assert.Equal(19500000D / 12, CDec(Mese("StipendioBase")), 0)
        Assert.Equal(1250000D / 12, CDec(Mese("DetLavDip")), 0)
        Assert.Equal(CDec(Mese("IrpefLordo")) - CDec(Mese("DetLavDip")), CDec(Mese("Irpef")), 0)
    End Sub

    <Fact>
    Public Sub StipendioDel2005ConLImpostaLorda()
        ' nel 2005 e 2006 le riduzioni sono nell'imponibile (no tax area): l'imposta e' quella lorda
        DocenteConCarriera("RS006")
        Dim Mese As DataRow = StipendioDelMese(3, 2005)
        Assert.True(CDec(Mese("IrpefLordo")) > 0)
        Assert.Equal(CDec(Mese("IrpefLordo")), CDec(Mese("Irpef")), 2)
    End Sub

    <Fact>
    Public Sub CalcoloIrpefSulConfineFraDueScaglioni()
        AvviaSuArchivi()
        ' la connessione IRPEF resta aperta dall'avvio; CalcolaStipendio la trova chiusa da CalcoloRiduzioni
        CnIrpef.Close()
        Dim Percentuale As Single
        ' 2007: 23% fino a 15000, 27% da 15000 con 3450 di imposta all'inizio dello scaglione
        Assert.Equal(3450D, CalcoloIrpef(15000D, Percentuale, #3/1/2010#), 2)
        Assert.Equal(27.0F, Percentuale)
        Assert.Equal(3449.77D, CalcoloIrpef(14999D, Percentuale, #3/1/2010#), 2)
        Assert.Equal(23.0F, Percentuale)
        ' in lire, scaglioni 1998
        Assert.Equal(2850000D, CalcoloIrpef(15000000D, Percentuale, #1/1/1999#), 0)
        Assert.Equal(27.0F, Percentuale)
    End Sub

    <Fact>
    Public Sub CalcoloRiduzioniPerMansioneConRitenuteSullaTredicesima()
        AvviaSuArchivi()
        Dim Maggiora As New Collection
        Dim Ritenute, Aggiunte, Ritenute13 As Decimal
        Assert.True(CalcoloRiduzioni(1000D, 500D, 100D, 0D, 25, #3/1/2010#, Maggiora, Ritenute, Aggiunte, Ritenute13))
        ' ENAM solo per le mansioni 4, 5 e 10
        Assert.Equal({"FCR", "INP", "OPR"}, Maggiora.Cast(Of CLSRiduzione).Select(Function(R) R.TipoRiduzione).OrderBy(Function(T) T).ToArray)
        ' pensione 8,8% su stipendio, retribuzione professionale e contingenza; opera di previdenza
        ' 2,5% sull'80% di stipendio e contingenza; fondo credito 0,35% su tutto
        Assert.Equal(140.8D + 30D + 5.6D, Ritenute, 2)
        ' la tredicesima (stipendio e contingenza) ha le sue ritenute
        Assert.Equal(132D + 30D + 5.25D, Ritenute13, 2)

        Dim ConEnam As New Collection
        Dim RitenuteEnam, AggiunteEnam, RitenuteEnam13 As Decimal
        Assert.True(CalcoloRiduzioni(1000D, 500D, 100D, 0D, 4, #3/1/2010#, ConEnam, RitenuteEnam, AggiunteEnam, RitenuteEnam13))
        Assert.Equal(4, ConEnam.Count)
        Assert.Equal(Ritenute + 7.04D + 3.2D, RitenuteEnam, 2)
        ' prima della prima tabella delle ritenute (1990) nessuna ritenuta
        Dim Nessuna As New Collection
        Dim RitenuteNessuna, AggiunteNessuna, RitenuteNessuna13 As Decimal
        Assert.False(CalcoloRiduzioni(1000D, 500D, 100D, 0D, 25, #3/1/1985#, Nessuna, RitenuteNessuna, AggiunteNessuna, RitenuteNessuna13))
        Assert.Equal(0, Nessuna.Count)
    End Sub

    <Fact>
    Public Sub MesePrimaDellaCarrieraODelleTabelleFiscaliSenzaErrori()
        DocenteConCarriera("RS004")
        Dim Stato As StatusBarPanel = CarDocRel.My.MyProject.Forms.MdiInizio.BarraStato.Panels(0)
        Using Risposte As New Messaggi
            ' prima della carriera nessuna riga del riepilogo e' in vigore: il messaggio resta
            C_Anagrafe.MeseCalcoloStipendio = 1
            C_Anagrafe.AnnoCalcoloStipendio = 1995
            CarDocRel.My.MyProject.Forms.MdiInizio.CalcolaStipendiCarriera()
            Assert.Equal("ERRORE: Impossibile calcolare lo stipendio mensile ", Stato.Text)
            Assert.Equal(0, DsCalcoli.StipendioMese.Rows.Count)
            ' ottobre 1997 e' prima delle tabelle IRPEF e delle detrazioni (1998): ritenute, ma imposta zero
            C_Anagrafe.MeseCalcoloStipendio = 10
            C_Anagrafe.AnnoCalcoloStipendio = 1997
            CarDocRel.My.MyProject.Forms.MdiInizio.CalcolaStipendiCarriera()
            Assert.Equal("Calcolo stipendi effettuato", Stato.Text)
            Dim Mese As DataRow = DsCalcoli.StipendioMese.Rows(0)
            Assert.True(CDec(Mese("TotaleRitenute")) > 0)
            Assert.Equal(0D, CDec(Mese("IrpefLordo")))
            Assert.Equal(0D, CDec(Mese("Irpef")))
            Assert.Empty(Risposte.Testi)
        End Using
    End Sub

    <Fact>
    Public Sub MesePrimaDel1996ConLaFunzione()
        ' carriera ricostruita nel 1994: fino al 1995 lo stipendio del mese comprende la funzione
        DocenteConCarriera("RS005", 1988, #10/1/1994#)
        Dim Mese As DataRow = StipendioDelMese(3, 1995)
        Assert.Equal("Funzione", Mese("EtiImp07"))
        Assert.True(CDec(Mese("Imp07")) > 0)
    End Sub

End Class
