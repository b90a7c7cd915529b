' Keeps the employee archive held in DsArchivi in step with the database behind CnArcDip, and
' moves one employee between the Anagrafe table and the C_Anagrafe object. LeggeDipende reads one
' Anagrafe row and its DateCarriera rows into a fresh C_Anagrafe. SalvaDipende writes C_Anagrafe
' back through CaricaDati and pushes the Anagrafe, preruolo and DateCarriera tables through their
' adapters. CancellaDipende deletes the matching rows and pushes the deletion. Lookups by code use
' Rows.Find with a single value, so Anagrafe needs a one-column primary key. Backups copy tables
' into an Excel workbook through OLE DB SELECT INTO, or the whole dataset into XML, and restore
' loads a workbook's sheets into a new DataSet that it hands to FrmArchiviSalva.
Imports System.Data.OleDb

Module VbGestioneArchivi
    ''' <summary>
    ''' Cancella un dato Dipendente dall Anagrafe
    ''' </summary>
    ''' <param name="Codice">Codice del dipendente</param>
    Friend Function CancellaDatoInAnagrafe(ByVal Codice As String, Optional ByRef Flag As Integer = 0) As Boolean

        ' Any code other than "NESSUNO", in any letter case, leaves through Exit Function with the
        ' Boolean default, so the caller gets False without any lookup.
        If Codice.ToUpper <> "NESSUNO" Then
            Exit Function
        End If
        Dim ElaboraciDipe As DataRow
        ' Rows.Find searches the primary key, so it needs an exact key value; a missing row gives
        ' Nothing and the function returns False.
        ElaboraciDipe = DsArchivi.Tables("Anagrafe").Rows.Find(Codice)
        If ElaboraciDipe Is Nothing Then
            Return False
        End If
        ' The prompt appears only when the caller passes Flag = 1. MsgBox returns 6 for Yes, so
        ' any other answer reloads the employee through LeggeDipende, and Yes physically deletes
        ' it through CancellaDipende.
        If Flag = 1 And Codice.ToUpper = "NESSUNO" Then
            Dim CkCanc As String
            CkCanc = MsgBox("Trovati dati di Backup, li cancello", MsgBoxStyle.YesNo, "Attenzione")
            If CkCanc <> 6 Then
                LeggeDipende(Codice)
            Else
                CancellaDipende(Codice)
            End If
        End If

        Return True

    End Function

    ''' <summary>
    ''' Cancella fisicamente da tutti gli archivi caricati
    ''' </summary>
    ''' <param name="Codice">Codice dipendente</param>
    ''' <returns>TRUE o FALSE in caso di errore</returns>
    Friend Function CancellaDipende(ByVal Codice As String) As Boolean

        ' With no wildcard characters in Codice, LIKE in a DataTable filter matches the whole
        ' value. The code is upper-cased first, so "nessuno" becomes "NESSUNO".
        Dim DaCercare As String = "CodiceLavoratore like '" & Codice.ToUpper & "'"

        Dim match() As DataRow = DsArchivi.Tables("Anagrafe").Select(DaCercare)
        ' When no row matches, nothing is deleted and the database is not opened, and the function
        ' still reports True.
        If match.Length > 0 Then
            For Each ElaboraciDipe As DataRow In match
                ' Delete only marks each row as Deleted; the rows stay in the table until the
                ' adapter sends the deletions and AcceptChanges runs.
                ElaboraciDipe.Delete()
            Next
            Try
                CnArcDip.Open()

                ' The adapter sends one DELETE for each row marked Deleted. AcceptChanges then
                ' removes those rows from the dataset for good, and it runs only after Update has
                ' succeeded.
                DaAnagrafe.Update(DsArchivi, "Anagrafe")

                DsArchivi.AcceptChanges()
                Return True

            Catch concurrencyEx As DBConcurrencyException
                ' This branch shows the first column of the failing row and then returns
                ' False.
                Dim messaggio As String = "Concurrency violation" & vbCrLf & concurrencyEx.Row(0)
                MessageBox.Show(messaggio)
                Return False

            Catch ex As Exception
                MostraErrore(ex, "Errore in cancella")
                Return False
            Finally
                ' The connection is closed in both the success and the error paths, so every call
                ' that opens it leaves it closed.
                CnArcDip.Close()
            End Try
        End If
        ' This True covers only the case with no matching rows, because every path inside the Try
        ' returns on its own.
        Return True


    End Function
    ''' <summary>
    ''' Legge il dipendente specificato e lo carica negli oggetti
    ''' </summary>
    ''' <param name="CodiceDipende">Codice del lavoratore</param>
    Friend Function LeggeDipende(ByVal CodiceDipende As String) As Boolean
        'Effettua il caricamento dell oggetto anagrafe
        'specifico del DIPENDENTE

        On Error Resume Next

        ' Because of On Error Resume Next above, any statement below that throws is skipped and
        ' the next one runs. A missing column or a failed conversion therefore leaves that
        ' property at its default instead of stopping the load.
        If CodiceDipende = "" Then
            MsgBox("Errore: Impossibile caricare i dati, codice non fornito", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If
        If DsArchivi.Tables("Anagrafe").Rows.Count = 0 Then
            MsgBar("Errore: Impossibile caricare i dati, nessun dato in memoria 00")
            Return False
        End If
        'Carica i Dati anagrafici
        Dim EleDipe As DataRow
        ' The row is found by primary key; without it the function stops here, before the current
        ' C_Anagrafe is discarded.
        EleDipe = DsArchivi.Tables("Anagrafe").Rows.Find(CodiceDipende)
        If EleDipe Is Nothing Then
            MsgBar("Errore: Impossibile caricare i dati, codice non presente  01")
            Return False
        End If


        ' The previous employee object and the two calculation tables are cleared before loading,
        ' so no results from the previous employee remain beside the new data.
        C_Anagrafe = Nothing
        DsCalcoli.Tables("DatiCalcolati").Clear()
        DsCalcoli.Tables("DatiCarriera").Clear()
        C_Anagrafe = New ClsAnagrafe

        C_Anagrafe.CodiceDipende = EleDipe.Item("CodiceLavoratore").ToString
        C_Anagrafe.Cognome = EleDipe.Item("Cognome").ToString
        C_Anagrafe.Nome = EleDipe.Item("Nome").ToString
        Dim PippoVariant As String
        PippoVariant = EleDipe.Item("Datanascita")
        C_Anagrafe.DataNascita = PippoVariant
        C_Anagrafe.Sesso = EleDipe.Item("Sesso")

        ' These three direct assignments are repeated below inside IsNull checks; when the column
        ' has a value, the later Str(...) assignment replaces the one made here.
        C_Anagrafe.Carriera.AnniPreruolo = EleDipe.Item("AnniPreruolo")
        C_Anagrafe.Carriera.MesiPreruolo = EleDipe.Item("MesiPreruolo")
        C_Anagrafe.Carriera.GiorniPreruolo = EleDipe.Item("GiorniPreruolo")

        'COMUNI
        If EleDipe.IsNull("CodicecomuneNasc") = False Then
            C_Anagrafe.CodiceComuneNasc = EleDipe.Item("CodicecomuneNasc").ToString
            Dim DMicile As String = ""
            ' OLCap starts from the DimCAP value turned into text. The three locals are read back
            ' after CercaComune and become the birth town's name, province code and CAP.
            Dim OLCap As String = CType(Domicilio_C.CapeDimensione.DimCAP, String)
            Dim DSiglaProv As String = ""
            CercaComune(C_Anagrafe.CodiceComuneNasc, DMicile, OLCap, DSiglaProv)
            C_Anagrafe.NomeComuneNasc = DMicile
            C_Anagrafe.SiglaComuneNasc = DSiglaProv
            C_Anagrafe.CAPComuneNasc = OLCap
        End If

        If EleDipe.IsNull("DataImmissioneGiuridica") = False Then
            C_Anagrafe.Carriera.DataImmissioneGiuridica = EleDipe.Item("DataImmissioneGiuridica")
        End If

        If EleDipe.IsNull("DataImmissioneEconomica") = False Then
            C_Anagrafe.Carriera.DataImmissioneEconomica = EleDipe.Item("DataImmissioneEconomica")
        End If
        '**************************************************

        If EleDipe.IsNull("GiorniPreruolo") = False Then
            ' Str turns the value into text, and this assignment overwrites the one made earlier
            ' from the same column.
            C_Anagrafe.Carriera.GiorniPreruolo = Str(EleDipe.Item("GiorniPreruolo").ToString)
        End If

        If EleDipe.IsNull("MesiPreruolo") = False Then
            C_Anagrafe.Carriera.MesiPreruolo = Str(EleDipe.Item("MesiPreruolo").ToString)
        End If

        If EleDipe.IsNull("AnniPreruolo") = False Then
            C_Anagrafe.Carriera.AnniPreruolo = Str(EleDipe.Item("AnniPreruolo").ToString)
        End If

        'Mansione
        If EleDipe.IsNull("CodiceMansioneImmissione") = False Then
            C_Anagrafe.Carriera.CodiceMansioneImmissione = EleDipe.Item("CodiceMansioneImmissione").ToString
            C_Anagrafe.Carriera.NomeMansione = TrovaNomeMansione(C_Anagrafe.Carriera.CodiceMansioneImmissione)
        End If

        If EleDipe.IsNull("CKOrfanoDiGuerra") = False Then
            C_Anagrafe.OrfanoGuerra = EleDipe.Item("CKOrfanoDiGuerra")
        End If

        If EleDipe.IsNull("MeseCalcolo") = False Then
            C_Anagrafe.MeseCalcoloStipendio = EleDipe.Item("MeseCalcolo")
        End If

        ' Only years after 1980 are taken: 1975 leaves AnnoCalcoloStipendio unchanged, while 2010
        ' is copied.
        If EleDipe.IsNull("AnnoCalcolo") = False And
           EleDipe.Item("AnnoCalcolo") > 1980 Then
            C_Anagrafe.AnnoCalcoloStipendio = EleDipe.Item("AnnoCalcolo")
        End If

        If EleDipe.IsNull("Domicilio") = False Then
            C_Anagrafe.Domicilio = EleDipe.Item("Domicilio").ToString
        End If

        If EleDipe.IsNull("Codicecomuneres") = False Then
            C_Anagrafe.CodiceComuneRes = EleDipe.Item("Codicecomuneres").ToString
        End If

        If EleDipe.IsNull("CodiceFiscale") = False Then
            C_Anagrafe.CodiceFiscale = EleDipe.Item("CodiceFiscale").ToString
        End If

        'Date carriera
        Dim DaCercare As String = "CodiceLavoratore = '" & CodiceDipende & "'"
        ' The filter is an exact match on CodiceLavoratore, and it reads the typed DateCarriera
        ' table of DsArchivi.
        Dim match() As DataRow = DsArchivi.DateCarriera.Select(DaCercare)

        Dim Daters As DataRow

        For Each Daters In match
            ' Each career date row is sent by its reason code: 170 sets the reconstruction request
            ' flag and date, 171 and 172 set the dates the diplomas were obtained, and any other
            ' code is ignored. If two rows share a code, the one later in the array wins.
            Select Case Daters.Item("Codicemotivazione")
                Case 170 'Richiesta calcolo ricostruzione di carriera x riconoscimento preruolo
                    C_Anagrafe.Carriera.CKRichiestaCalcoloRicostruzioneCarriera = True
                    C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = Daters.Item("DataCorrente")

                Case 171 'Data presunto conseguimento titolo elementare
                    C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare = Daters.Item("DataCorrente")

                Case 172 'Data presunto conseguimento titolo superiore
                    C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore = Daters.Item("DataCorrente")

                ' Code 173 is matched but assigns nothing.
                Case 173 'Data presunto conseguimento titolo LAUREA

            End Select
        Next

        Return True

    End Function

    ''' <summary>
    ''' Salva i dati del dipendente negli archivi
    ''' </summary>
    Friend Function SalvaDipende(ByVal CodiceDaSalvare As String,
                                       ByVal CodiceDaSovrascrivere As String,
                                       Optional ByVal FlagSalvaConNome As Integer = 0) As Boolean

        'Salvataggio dei dati nell'archivio

        Dim CodDaSovrascrivere As String
        Dim DataOggi As Date = Date.Now.ToShortDateString

        ' An empty code stops the save before any change to the dataset.
        If CodiceDaSalvare = "" Then
            MsgBox("Impossibile salvare senza un codice valido", MsgBoxStyle.Exclamation, "Errore in salvataggio")
            Return False
        End If

        ' A surname is required for every code except exactly "Nessuno". This comparison is
        ' case-sensitive, so "NESSUNO" still needs a surname.
        If C_Anagrafe.Cognome = "" And Not CodiceDaSalvare = "Nessuno" Then
            MsgBox("E' necessario fornire il Cognome", MsgBoxStyle.Critical, "Attenzione")
            MsgBar("Dato non memorizzato")
            Return False
        End If
        MsgBar("Salvataggio dati")

        ' The key used for lookup is CodiceDaSalvare, unless CodiceDaSovrascrivere is "NESSUNO".
        ' For example, saving "A1" with overwrite code "NESSUNO" looks up "NESSUNO", while saving
        ' "A1" with overwrite code "B2" looks up "A1".
        CodDaSovrascrivere = CodiceDaSalvare
        If CodiceDaSovrascrivere = "NESSUNO" Then
            CodDaSovrascrivere = CodiceDaSovrascrivere
        End If
        ''Effettua la memorizzazione dei dati nelle variabili del Dataset
        Dim DRecord As DataRow
        Try

            ' Rows.Find needs the primary key on Anagrafe. An exception here or in CaricaDati is
            ' reported and returns False before any database work.
            DRecord = DsArchivi.Tables("Anagrafe").Rows.Find(CodDaSovrascrivere)
            ' An existing row is updated in place; with FlagSalvaConNome it takes the new code
            ' CodiceDaSalvare. A missing row is created from CodiceDaSalvare and added whatever
            ' CaricaDati returns.
            If Not DRecord Is Nothing Then
                'Ci sono i dati, li carico
                If FlagSalvaConNome = 0 Then
                    'solo se non è un salva come
                    If CaricaDati(DRecord, CodDaSovrascrivere) = False Then
                        MsgBar("Errore: Dati non salvati")
                        Return False
                    End If

                Else
                    'è salva con nome o come
                    If CaricaDati(DRecord, CodiceDaSalvare) = False Then
                        MsgBar("Errore: Dati non salvati")
                        Return False
                    End If
                End If
            Else
                'non ci sono i dati, li creo
                DRecord = DsArchivi.Tables("Anagrafe").NewRow
                CaricaDati(DRecord, CodiceDaSalvare)
                DsArchivi.Tables("Anagrafe").Rows.Add(DRecord)
            End If

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio")
            Return False
        End Try

        ''Effettua il salvataggio dei dati su database
        Try
            ' The connection is opened only when it is closed, so a connection left open elsewhere
            ' is reused.
            If CnArcDip.State = ConnectionState.Closed Then
                CnArcDip.Open()
            End If

            ' The four adapters run in this order on the same connection. If one throws, the ones
            ' after it do not run and the final AcceptChanges is skipped.
            DaAnagrafe.Update(DsArchivi, "Anagrafe")
            DaServiziPreruoloReligione.Update(DsArchivi, "ServizipreRuoloReligione")
            DaDatiUtiliPreruolo.Update(DsArchivi, "DatiUtiliPreruoloReligione")
            DaDateCarriera.Update(DsArchivi, "DateCarriera")
            ' AcceptChanges marks every remaining change in the dataset as saved, so it must
            ' follow all four Updates.
            DsArchivi.AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio")
            Return False
        Finally
            CnArcDip.Close()
        End Try
        Return True

    End Function


    Friend Function ControllaMemorizzazioneCodice(ByVal Codice As String) As Boolean
        'Controlla se è presente il codice memorizzato
        'nella tabella anagrafe

        If Codice = "" Then
            MsgBox("Nessun codice lavoratore, impossibile continuare", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        Dim DRecord As DataRow
        ' This is only a key lookup; an empty code is rejected above with a message, and an
        ' unknown code returns False.
        DRecord = DsArchivi.Tables("Anagrafe").Rows.Find(Codice)
        If Not DRecord Is Nothing Then
            Return True
        Else
            Return False
        End If

    End Function


    Friend Function ControllaPresenzaDatiUtili(ByVal Codice As String) As Boolean
        'Controlla se è presente il codice memorizzato
        'nella tabella dei dati utili preruolo

        If Codice = "" Then
            MsgBox("Nessun codice lavoratore, impossibile continuare", MsgBoxStyle.Critical, "Attenzione")
            Return False
        End If

        'Dati utili preruolo
        Dim match() As DataRow = DsArchivi.Tables("DatiUtiliPreruoloReligione").Select("CodiceLavoratore = '" & Codice & "'")

        ' True as soon as at least one preruolo data row carries this code, whatever its content.
        If match.Length > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Salva gli archivi in un file XML o Excel
    ''' </summary>
    ''' <param name="Codice">Codice del lavoratore, vuoto per tutti</param>
    ''' <param name="TipoFile">XML o XLS</param>
    Friend Sub EffettuaBackupArchivi(ByVal Codice As String, Optional ByVal TipoFile As String = "XLS")
        Dim NomeFile As String
        Dim Cartella As String
        Dim CmdAnagrafe As OleDbCommand
        Dim CmdDatiUtili As OleDbCommand
        Dim CmdServizi As OleDbCommand
        Dim Conn As OleDbConnection
        Dim Destinazione As String
        Dim PercorsoTabella As String
        Dim DataOggi As Date = CDate(Today.ToShortDateString)

        ' The file name uses the OLE Automation number of today's date at midnight, a whole day
        ' count. Backups made on the same day therefore get the same name, and a worker code
        ' replaces the "CarDocRel" prefix.
        NomeFile = "CarDocRel_" & DataOggi.ToOADate.ToString
        If Codice <> "" Then
            NomeFile = Codice & "_" & DataOggi.ToOADate.ToString
        End If

        Dim DsBackup As DataSet
        Dim PercorsoFile As String
        Dim Condizione As String
        Dim NomeTabella As String = "Anagrafe"
        Cartella = CartellaArchivi
        Condizione = ""
        ' The "?" is a positional OLE DB parameter. Each command below gets exactly one value; its
        ' "@Codice" name is not used to match it.
        If Codice <> "" Then
            Condizione = " where CodiceLavoratore like ?"
        End If

        Dim SqlAnagrafe As String
        Dim SqlDatiUtili As String
        Dim SqlServizi As String
        Dim Dialogo As New FolderBrowserDialog
        Dialogo.Description = "Scegliere la cartella di memorizzazione, file: " & NomeFile
        Dialogo.SelectedPath = CartellaArchivi
        ' Closing the folder dialog in any way other than OK ends the backup with no file written.
        If Dialogo.ShowDialog <> DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato", MsgBoxStyle.OkOnly)
            Exit Sub
        End If
        Cartella = Dialogo.SelectedPath

        Dim FileXml As String
        Dim Risposta As MsgBoxResult
        If TipoFile = "XML" Then
            Try
                FileXml = Cartella & "\" & NomeFile
                ' The XML branch writes the whole DsArchivi with no extension added and does not
                ' use Codice, so it always holds all loaded employees.
                DsArchivi.WriteXml(FileXml)
            Catch ex As Exception
                MostraErrore(ex, "Salva in XML")
            End Try
        Else
            DsBackup = New DataSet
            Conn = New OleDbConnection
            PercorsoFile = Cartella & "\" & NomeFile & ".XLS"
            ' When a file with the same name exists, No stops the backup and Yes deletes the file.
            ' Cancel appends "0" to the name, so "A1_40000" becomes "A1_400000.XLS", and the old
            ' file is kept.
            If IO.File.Exists(PercorsoFile) Then
                Risposta = MsgBox("File presente, lo cancello?", MsgBoxStyle.YesNoCancel, "Attenzione")
                If Risposta = MsgBoxResult.No Then
                    MsgBox("Salvataggio NON effettuato", MsgBoxStyle.OkOnly)
                    Exit Sub
                End If
                If Risposta = MsgBoxResult.Cancel Then
                    NomeFile &= "0"
                Else
                    IO.File.Delete(PercorsoFile)
                End If
            End If

            ' The commands run on the archive database itself; each SELECT INTO names the Excel
            ' workbook as its destination.
            Conn.ConnectionString = StringaConArcDip

            ' The bracketed "[Excel 8.0;Database=file].[sheet]" target makes SELECT INTO create
            ' that table as a sheet in the workbook. The paths use NomeFile, so the "0" added
            ' above is included.
            PercorsoTabella = Cartella & "\" & NomeFile & ".XLS].[" & NomeTabella & "] "
            Destinazione = "[Excel 8.0;Database=" & PercorsoTabella
            SqlAnagrafe = "select *  into " & Destinazione & " from Anagrafe" & Condizione
            CmdAnagrafe = New OleDbCommand(SqlAnagrafe, Conn)
            If Codice <> "" Then
                CmdAnagrafe.Parameters.AddWithValue("@Codice", Codice)
            End If

            NomeTabella = "ServiziPreRuoloReligione"
            PercorsoTabella = Cartella & "\" & NomeFile & ".XLS].[" & NomeTabella & "] "
            Destinazione = "[Excel 8.0;Database=" & PercorsoTabella
            SqlServizi = "Select * into " & Destinazione & " from ServiziPreRuoloReligione" & Condizione
            CmdServizi = New OleDbCommand(SqlServizi, Conn)
            If Codice <> "" Then
                CmdServizi.Parameters.AddWithValue("@Codice", Codice)
            End If

            NomeTabella = "DatiUtiliPreRuoloReligione"
            PercorsoTabella = Cartella & "\" & NomeFile & ".XLS].[" & NomeTabella & "] "
            Destinazione = "[Excel 8.0;Database=" & PercorsoTabella
            SqlDatiUtili = "Select * into " & Destinazione & " from DatiUtiliPreRuoloReligione" & Condizione
            CmdDatiUtili = New OleDbCommand(SqlDatiUtili, Conn)
            If Codice <> "" Then
                CmdDatiUtili.Parameters.AddWithValue("@Codice", Codice)
            End If

            Try
                ' Each table is copied in its own Try, so a failure on one is shown and the others
                ' are still attempted.
                Conn.Open()
                Try
                    CmdAnagrafe.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Anagrafe ")
                End Try
                Try
                    CmdServizi.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Servizi Preruolo Religione ")
                End Try
                Try
                    CmdDatiUtili.ExecuteNonQuery()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Dati Utili Preruolo Religione ")
                End Try
                Conn.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
            Finally
                If Conn.State = ConnectionState.Open Then
                    Conn.Close()
                End If
            End Try
            ' This message is shown after the attempt even if one or more copies failed.
            MsgBox("Salvataggio effettuato", MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Legge un file Excel di backup e ne mostra le tabelle per il ripristino
    ''' </summary>
    Friend Sub LeggeBackupArchivi(ByVal CodiceCor As String)
        Dim Cartella As String
        Dim NomeFileScelto As String
        Dim Conn As OleDbConnection
        Dim DsRipristino As DataSet
        Dim VistaTabelle As DataView
        Dim Posizione As Integer
        Dim FileDaCercare As String = "*.xls"
        Dim NomeFile As String
        Dim Dialogo As OpenFileDialog
        Dim StringaConnessione As String
        Dim Percorso As String = ""
        ' Sotto Mono il filtro distingue maiuscole e minuscole, e il backup si chiama .XLS
        Dim Filtro As String = "(*.xls)|*.xls;*.XLS"
        Cartella = Application.StartupPath
        Dialogo = New OpenFileDialog

        Dim Estensione As String
        Dim TabSchema As DataTable
        Dim NomeTabella As String
        Dim Riga As DataRowView
        Dim Adattatore As OleDbDataAdapter
        Dim Sql As String
        Try
            With Dialogo
                .Title = "Fornire la posizione del file " & FileDaCercare
                .Filter = Filtro
                .InitialDirectory = Cartella
                .FileName = FileDaCercare
                .Multiselect = False
                .ShowReadOnly = True
                .DefaultExt = "xls"
                If .ShowDialog() <> DialogResult.OK OrElse .FileName = "" Then
                    Exit Sub
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Ricerca Archivi")
            Exit Sub
        End Try

        NomeFileScelto = Dialogo.FileName
        ' Dir returns only the file name, without the folder, so the connection takes the full
        ' path in NomeFileScelto.
        NomeFile = Dir(Dialogo.FileName, FileAttribute.Normal)
        ' The last three characters of the file name, for example "xls" or "XLS", choose the
        ' connection string. After the call, StringaConnessione is read as filled by
        ' ImpostaStringaPerConnessione.
        Estensione = Right(NomeFile, 3)
        StringaConnessione = ""
        Conn = New OleDbConnection
        VistaTabelle = New DataView
        Try
            ImpostaStringaPerConnessione(Estensione, NomeFileScelto, StringaConnessione, "")
            Conn.ConnectionString = StringaConnessione
            Conn.Open()
            ' The schema lists the workbook's sheets and named ranges as tables. The filter keeps
            ' only rows of type Table or LINK.
            TabSchema = Conn.GetSchema("Tables")
            VistaTabelle.Table = TabSchema
            VistaTabelle.RowFilter = "Table_Type = 'Table' or Table_Type = 'LINK' "
            Conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "General Error")
            Conn.Close()
            Exit Sub
        End Try

        ' DataView.Find searches the sort column, so the view must be sorted by Table_Name before
        ' the lookup.
        VistaTabelle.Sort = "Table_Name"
        ' Worksheet names come with a trailing "$", so a workbook without an "Anagrafe" sheet is
        ' rejected before anything is loaded.
        Posizione = VistaTabelle.Find("Anagrafe$")
        If Posizione < 0 Then
            MsgBox("Errore, manca la tebella anagrafe", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If

        DsRipristino = New DataSet
        Try
            Conn.Open()
            For Each Riga In VistaTabelle
                NomeTabella = CStr(Riga("Table_Name"))
                ' Only names ending in "$" are worksheets; other entries are skipped. The "$" is
                ' then removed, so each DataSet table takes the plain sheet name, such as
                ' "Anagrafe".
                If NomeTabella.EndsWith("$") Then
                    Sql = "Select * From [" & NomeTabella & "]"
                    Adattatore = New OleDbDataAdapter(Sql, Conn)
                    NomeTabella = NomeTabella.TrimEnd("$"c)
                    Adattatore.Fill(DsRipristino, NomeTabella)
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            Conn.Close()
        End Try

        ' The restore form still opens after a load error, with only the tables filled before the
        ' failure. The DataSet is handed over through the form's default instance, which is then
        ' shown modally.
        My.Forms.FrmArchiviSalva.DsRipristina = DsRipristino
        My.Forms.FrmArchiviSalva.ShowDialog()
    End Sub
End Module
