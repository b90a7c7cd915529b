Imports System.IO
Imports System.Reflection

''' <summary>
''' Archivio: tabelle (FrmTabelle), backup in XLS di tutti i docenti o di uno (EffettuaBackupArchivi,
''' anche dall'Esporta di FrmScegliDipende) e ripristino (LeggeBackupArchivi, FrmArchiviSalva).
''' </summary>
Public Class BackupTest

    ''' <summary>
    ''' Risponde alle finestre di scelta cartella e file come farebbe l'utente: un timer, come in
    ''' Messaggi, preme OK sulla cartella proposta (CartellaArchivi) e apre il file indicato; quando
    ''' si apre FrmArchiviSalva ne conserva il DataSet letto ed esegue l'azione data.
    ''' </summary>
    Private Class Dialoghi
        Implements IDisposable

        ''' <summary>
        ''' The timer checks the open forms every 50 ms. It starts in the constructor. Each tick
        ''' stops it while buttons are clicked, which may open nested modal loops, and then restarts
        ''' it.
        ''' </summary>
        Private WithEvents Orologio As New Timer With {.Interval = 50}
        Private ReadOnly File As String
        Private ReadOnly Azione As Action(Of FrmArchiviSalva)
        ''' <summary>
        ''' Copied from FrmArchiviSalva before that form is closed, so the test can still inspect
        ''' what was read from the backup file.
        ''' </summary>
        Friend DsRipristina As DataSet
        ''' <summary>
        ''' Set the first time FrmArchiviSalva is seen. It keeps the action from running again while
        ''' the form is still visible during a later tick, and tests read it to learn whether the
        ''' form opened at all.
        ''' </summary>
        Friend ArchiviSalvaAperta As Boolean

        ''' <summary>
        ''' File is the name typed into an open-file dialog; the empty default is enough when no
        ''' file dialog is expected. Azione runs on FrmArchiviSalva just before its Chiudi button is
        ''' pressed.
        ''' </summary>
        Friend Sub New(Optional ByVal File As String = "", Optional ByVal Azione As Action(Of FrmArchiviSalva) = Nothing)
            Me.File = File
            Me.Azione = Azione
            Orologio.Start()
        End Sub

        Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
            Orologio.Stop()
            ' ToList takes a copy first, because pressing buttons can close forms and change
            ' Application.OpenForms while the loop is running.
            For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
                If Not Finestra.Visible Then Continue For
                ' A common dialog is recognized through the private "owner" field of the window
                ' that hosts it. Forms without that field give Nothing and match none of the
                ' branches.
                Dim Campo As FieldInfo = Finestra.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance)
                Dim Dialogo As Object = If(Campo Is Nothing, Nothing, Campo.GetValue(Finestra))
                If TypeOf Dialogo Is FolderBrowserDialog Then
                    Pulsante(Dialogo, "okButton").PerformClick()
                ElseIf TypeOf Dialogo Is OpenFileDialog Then
                    ' The path is put into the dialog's private file-name combo box before Open is
                    ' pressed, the same way a user would type it.
                    Dim NomeFile As ComboBox = CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialogo), ComboBox)
                    NomeFile.Text = File
                    Pulsante(Dialogo, "openSaveButton").PerformClick()
                ElseIf TypeOf Finestra Is FrmArchiviSalva AndAlso Not ArchiviSalvaAperta Then
                    ArchiviSalvaAperta = True
                    DsRipristina = CType(Finestra, FrmArchiviSalva).DsRipristina
                    If Azione IsNot Nothing Then Azione(CType(Finestra, FrmArchiviSalva))
                    CType(Finestra, FrmArchiviSalva).CmdChiudi.PerformClick()
                End If
            Next
            Orologio.Start()
        End Sub

        ''' <summary>
        ''' Climbs the base types until one declares a private instance field with the given name,
        ''' since the button may be declared on a base class of the dialog. The name must exist on
        ''' the dialog type or on one of its bases.
        ''' </summary>
        Private Shared Function Pulsante(ByVal Dialogo As Object, ByVal Nome As String) As Button
            Dim Tipo As Type = Dialogo.GetType()
            Dim Campo As FieldInfo = Nothing
            While Campo Is Nothing
                Campo = Tipo.GetField(Nome, BindingFlags.NonPublic Or BindingFlags.Instance)
                Tipo = Tipo.BaseType
            End While
            Return CType(Campo.GetValue(Dialogo), Button)
        End Function

        ''' <summary>
        ''' Disposing the timer stops the polling when the Using block ends.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            Orologio.Dispose()
        End Sub
    End Class

    ''' <summary>Un docente salvato con due servizi preruolo e i loro dati utili</summary>
    Private Sub DocenteConServizi(ByVal Codice As String, ByVal Cognome As String)
        ' A fresh ClsAnagrafe replaces the shared one, so values from the previous docente are not
        ' saved with this one.
        C_Anagrafe = New ClsAnagrafe
        C_Anagrafe.CodiceDipende = Codice
        C_Anagrafe.Cognome = Cognome
        C_Anagrafe.Nome = "Maria"
        C_Anagrafe.Sesso = "F"
        C_Anagrafe.DataNascita = #3/15/1970#
        C_Anagrafe.CodiceComuneNasc = "D612"
        C_Anagrafe.Carriera.CodiceMansioneImmissione = 25
        Assert.True(SalvaDipende(Codice, "", 0))
        For Each Anno As Integer In {1998, 1999}
            ' Adds two yearly services, 1 September to 30 June of the next year, for 1998 and
            ' 1999. With two docenti, each table holds four rows, which the restore test counts.
            DsArchivi.ServiziPreruoloReligione.Rows.Add(Codice, "IncAn", 25, New Date(Anno, 9, 1), New Date(Anno + 1, 6, 30), 18, "ScuSu", True, False)
            Dim Utile As DataRow = DsArchivi.DatiUtiliPreruoloReligione.NewRow
            Utile("CodiceLavoratore") = Codice
            Utile("CodiceAnno") = Anno
            Utile("CodiceMansione") = 25
            Utile("CodiceMotivazione") = 120
            Utile("Giorni") = 303
            Utile("PossessoTitolo") = True
            Utile("ValidoCarriera") = True
            Utile("MesiUtili") = 12
            DsArchivi.DatiUtiliPreruoloReligione.Rows.Add(Utile)
        Next
        ' The connection is opened explicitly around both adapter updates. AcceptChanges then
        ' marks the rows as unchanged, so a later Update does not insert them a second time.
        CnArcDip.Open()
        DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreruoloReligione")
        DaDatiUtiliPreruolo.Update(DsArchivi, "DatiUtiliPreruoloReligione")
        CnArcDip.Close()
        DsArchivi.AcceptChanges()
    End Sub

    ''' <summary>Ricarica DsArchivi dall'archivio, come all'avvio</summary>
    Private Sub RicaricaArchivio()
        DsArchivi = New DtsArchivi
        Assert.True(CaricaDsArchivi())
    End Sub

    Private Function NomeBackup(ByVal Nome As String) As String
        ' Rebuilds the backup file name from the base name, an underscore, today's OLE Automation
        ' date in the current culture, and .XLS. It matches the written file only on the same day
        ' the file was written.
        Return Path.Combine(CartellaArchivi, Nome & "_" & Today.ToOADate.ToString & ".XLS")
    End Function

    <Fact>
    Public Sub BackupXlsDiTuttiERipristinoDiUnDocenteCancellato()
        AvviaSuArchivi()
        DocenteConServizi("RB001", "Bianchi")
        DocenteConServizi("RB002", "Verdi")
        ' Messaggi answers every box with Yes, and Dialoghi without a file accepts the proposed
        ' folder. The backup of all docenti therefore goes into CartellaArchivi.
        Using Risposte As New Messaggi(DialogResult.Yes), Scelte As New Dialoghi
            EffettuaBackupArchivi("", "XLS")
            Assert.Equal({"Salvataggio effettuato"}, Risposte.Testi)
        End Using
        ' RB001 is deleted, so the restore has a missing docente to bring back.
        Assert.True(CancellaDipende("RB001"))

        ' al primo Salva si risponde No, e Salva resta da premere
        Dim Conferme As New Messaggi(DialogResult.No)
        Dim SalvaAttivo As Boolean
        ' The action chooses the data and presses Salva while Conferme still answers No. It
        ' records that Salva stays enabled, then switches the answer to Yes and presses again.
        ' Those two presses produce the two identical confirmation texts asserted below.
        Dim Ripristino As Action(Of FrmArchiviSalva) =
            Sub(Maschera)
                Maschera.CmdScegli.PerformClick()
                Maschera.CmdSalva.PerformClick()
                SalvaAttivo = Maschera.CmdSalva.Enabled
                Conferme.Risposta = DialogResult.Yes
                Maschera.CmdSalva.PerformClick()
            End Sub
        Using Conferme
            Using Scelte As New Dialoghi(NomeBackup("CarDocRel"), Ripristino)
                LeggeBackupArchivi("")
                Assert.True(Scelte.ArchiviSalvaAperta)
                Assert.True(SalvaAttivo)
                Assert.Equal({"Salvo i dati ", "Salvo i dati "}, Conferme.Testi)
                ' The backup holds both docenti: one Anagrafe row each, plus two service rows and
                ' two useful-year rows each.
                Assert.Equal(2, Scelte.DsRipristina.Tables("Anagrafe").Rows.Count)
                Assert.Equal(4, Scelte.DsRipristina.Tables("ServiziPreRuoloReligione").Rows.Count)
                Assert.Equal(4, Scelte.DsRipristina.Tables("DatiUtiliPreRuoloReligione").Rows.Count)
            End Using
        End Using

        ' After reloading from the files, RB001 is back with both services and both useful years,
        ' with dates and months intact. RB002 still has exactly two services, so the restore did
        ' not duplicate its rows.
        RicaricaArchivio()
        Assert.Equal("Bianchi", DsArchivi.Anagrafe.Rows.Find("RB001")("Cognome"))
        Dim Servizi() As DataRow = DsArchivi.ServiziPreruoloReligione.Select("CodiceLavoratore = 'RB001'", "DataInizio")
        Assert.Equal({#9/1/1998#, #9/1/1999#}, Servizi.Select(Function(r) CDate(r("DataInizio"))).ToArray)
        Assert.Equal({#6/30/1999#, #6/30/2000#}, Servizi.Select(Function(r) CDate(r("DataFine"))).ToArray)
        Dim Utili() As DataRow = DsArchivi.DatiUtiliPreruoloReligione.Select("CodiceLavoratore = 'RB001'", "CodiceAnno")
        Assert.Equal({1998, 1999}, Utili.Select(Function(r) CInt(r("CodiceAnno"))).ToArray)
        Assert.Equal({12, 12}, Utili.Select(Function(r) CInt(r("MesiUtili"))).ToArray)
        Assert.Equal(2, DsArchivi.ServiziPreruoloReligione.Select("CodiceLavoratore = 'RB002'").Length)
    End Sub

    <Fact>
    Public Sub EsportaDiUnDocenteScriveSoloQuelDocente()
        AvviaSuArchivi()
        DocenteConServizi("RB001", "Bianchi")
        DocenteConServizi("RB002", "Verdi")
        Using Risposte As New Messaggi, Scelte As New Dialoghi, Scelta As New FrmScegliDipende
            Scelta.Show()
            ' l'elenco è in ordine di cognome: Verdi è il secondo
            Scelta.BdvAnagrafe.BindingSource.Position = 1
            ' Esporta first asks for confirmation, naming the selected docente, and then reports
            ' the save.
            Scelta.CmdEsporta.PerformClick()
            Assert.Equal({"Esporto i dati di Verdi Maria?", "Salvataggio effettuato"}, Risposte.Testi)
        End Using

        ' The exported file is named after the docente code rather than the program name.
        Using Risposte As New Messaggi, Scelte As New Dialoghi(NomeBackup("RB002"))
            LeggeBackupArchivi("")
            Assert.Empty(Risposte.Testi)
            ' Reading the export shows no message. It holds only these three sheets in this order,
            ' with one Anagrafe row and two rows in each of the other tables, and every row
            ' belongs to RB002.
            Assert.Equal({"Anagrafe", "DatiUtiliPreRuoloReligione", "ServiziPreRuoloReligione"}, Scelte.DsRipristina.Tables.Cast(Of DataTable).Select(Function(t) t.TableName).ToArray)
            Assert.Equal({1, 2, 2}, Scelte.DsRipristina.Tables.Cast(Of DataTable).Select(Function(t) t.Rows.Count).ToArray)
            For Each Tabella As DataTable In Scelte.DsRipristina.Tables
                Assert.All(Tabella.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("RB002", r("CodiceLavoratore")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RipristinoRifiutaUnaCartellaSenzaAnagrafe()
        AvviaSuArchivi()
        Dim NomeFile As String = Path.Combine(CartellaArchivi, "Servizi.XLS")
        ' NPOI writes a workbook with only a ServiziPreRuoloReligione sheet holding one header
        ' cell. Without an Anagrafe sheet, the restore must stop with the error text and never
        ' open FrmArchiviSalva.
        Dim Cartella As New NPOI.HSSF.UserModel.HSSFWorkbook
        Cartella.CreateSheet("ServiziPreRuoloReligione").CreateRow(0).CreateCell(0).SetCellValue("CodiceLavoratore")
        Using Flusso As New FileStream(NomeFile, FileMode.Create)
            Cartella.Write(Flusso, False)
        End Using

        Using Risposte As New Messaggi, Scelte As New Dialoghi(NomeFile)
            LeggeBackupArchivi("")
            Assert.Equal({"Errore, manca la tebella anagrafe"}, Risposte.Testi)
            Assert.False(Scelte.ArchiviSalvaAperta)
        End Using
    End Sub

    ''' <summary>Il file scritto da Esporta ha le righe della tabella del suo data set (colonne non calcolate)</summary>
    Private Shared Sub FileConLeRighe(ByVal Tabella As DataTable)
        ' Clone gives an empty data set with the same schema, so ReadXml fills typed columns that
        ' can be compared value by value. The file name is the table name, a space and today's OLE
        ' Automation date, with no extension.
        Dim Letta As DataSet = Tabella.DataSet.Clone
        Letta.ReadXml(Path.Combine(CartellaArchivi, Tabella.TableName & " " & Today.ToOADate.ToString))
        ' Computed columns, those with a non-empty Expression, are left out. The remaining values
        ' are compared row by row in order.
        Dim Colonne() As String = Tabella.Columns.Cast(Of DataColumn).Where(Function(c) c.Expression = "").Select(Function(c) c.ColumnName).ToArray
        Dim Valori As Func(Of DataTable, IEnumerable(Of Object())) = Function(t) t.Rows.Cast(Of DataRow).Select(Function(r) Colonne.Select(Function(c) r(c)).ToArray)
        ' Checking that the table is not empty keeps two empty tables from passing as equal.
        Assert.NotEmpty(Tabella.Rows)
        Assert.Equal(Valori(Tabella), Valori(Letta.Tables(Tabella.TableName)))
    End Sub

    <Fact>
    Public Sub TabelleEsportaInXmlLaTabellaScelta()
        AvviaSuArchivi()
        DocenteConServizi("RB001", "Bianchi")
        Using Risposte As New Messaggi, Scelte As New Dialoghi, Tabelle As New FrmTabelle
            Tabelle.Show()
            ' Exports Stipendi from the tab at index 4 and Anagrafe from the tab at index 2, with
            ' no message shown. Both files are checked after the form is disposed.
            Tabelle.TabControl1.SelectedIndex = 4
            Tabelle.LstDsStipendi.SelectedItem = "Stipendi"
            Tabelle.CmdEsportaArchivio.PerformClick()
            Tabelle.TabControl1.SelectedIndex = 2
            Tabelle.LstDsArchivi.SelectedItem = "Anagrafe"
            Tabelle.CmdEsportaArchivio.PerformClick()
            Assert.Empty(Risposte.Testi)
        End Using
        FileConLeRighe(DsStipendi.Tables("Stipendi"))
        FileConLeRighe(DsArchivi.Anagrafe)
    End Sub

End Class
