' Starts the application and keeps the shared state the rest of the program uses: open database
' connections, data adapters, typed datasets and fixed date boundaries. Main allows a single
' running instance, then takes the paths of three Access .mdb files either from the settings file
' PensSET.dat next to the executable or from a file search. From those paths it builds connection
' strings, checks that each database opens, preloads lookup tables into the shared datasets and
' finally shows the main window. The settings file is read and written by a matching pair of
' methods whose line order must stay the same. Smaller helpers write to the status bar, count
' periods on a 360-day year and fill a table of ISTAT averages multiplied by a linking
' coefficient.
Imports System.Data.OleDb
Imports System.IO
Module VbAvvioCarriera


    ''' <summary>
    ''' Folder where the archive search found ArcStip.mdb. It starts as the startup path with a
    ''' trailing backslash and is stored without one once a file is found; it is also the first
    ''' place searched for the other two databases.
    ''' </summary>
    Friend CartellaArchivi As String = ""
    Friend RegSezione As String = ""
    Friend RegApplicazione As String = ""
    Friend RegApplicazioneSicurezza As String
    ''' <summary>
    ''' Set to 20 in Main before anything else runs.
    ''' </summary>
    Friend AltriAnni As Integer = 0
    Friend Sep, SepC As Integer
    Friend DatoFormat As String = ""
    ''' <summary>
    ''' Persisted as the last line of PensSET.dat, so the value read back at startup replaces this
    ''' default.
    ''' </summary>
    Friend FlagSalvaAlluscita As String = "S"
    Friend CodiceDipendeSalvatoInUscita = ""
    Friend CodiceRegione As String = ""
    Friend FlagImportiInEuro As Integer
    Friend FlagCalcolaCarriera As Integer = 0
    Friend FlagCalcolaStipendio As Integer = 0
    Friend C_Anagrafe As New ClsAnagrafe
    Friend C_InquadramentoIniziale As New ClsInquadramentoIniziale
    ''' <summary>
    ''' Shared typed datasets. CaricaDsStipendi fills DsStipendi, and RivalutaIstat reads DsStipendi
    ''' and appends rows to DsCalcoli.
    ''' </summary>
    Friend DsStipendi As New DtsStipendi
    Friend DsInquadramenti As New DtsInquadramenti
    Friend DsCalcoli As New DtsCalcoli
    Friend DsArchivi As New DtsArchivi

    Friend DatabaseArcDip As String = ""
    Friend DatabaseIrpef As String = ""
    Friend DatabaseStipendi As String = ""
    ''' <summary>
    ''' Shared connections, created with an empty ConnectionString.
    ''' AggiornaStringaConnessioneDatabase assigns the strings, and ApreTutteLeConnessioni empties
    ''' the string of any connection that fails to open.
    ''' </summary>
    Friend CnArcDip As New OleDbConnection()
    Friend CnIrpef As New OleDbConnection()
    Friend CnArcStip As New OleDbConnection()
    ''' <summary>
    ''' Connection strings built by AggiornaStringaConnessioneDatabase from the matching Database*
    ''' paths.
    ''' </summary>
    Friend StringaConArcDip As String = ""
    Friend StringaConStipendi As String = ""
    Friend StringaConIrpef As String = ""
    ''' <summary>
    ''' Adapters kept at module level so that other code can refill or update through the same
    ''' SelectCommand; CaricaDsStipendi sets the commands of the ones it uses.
    ''' </summary>
    Friend DaAnagrafe As New OleDb.OleDbDataAdapter
    Friend DaServiziPreruoloReligione As New OleDb.OleDbDataAdapter
    Friend DaDatiUtiliPreruolo As New OleDb.OleDbDataAdapter
    Friend DaDateCarriera As New OleDb.OleDbDataAdapter
    Friend DaDatiPeriodiPensione As New OleDbDataAdapter
    Friend DaStipendiMensili As New OleDbDataAdapter
    Friend DaQueServiziRuolo As New OleDbDataAdapter
    Friend DaServiziPreRuolo As New OleDbDataAdapter
    Friend DaServiziRuolo As New OleDbDataAdapter
    Friend DaCompensiMensiliTotali As New OleDbDataAdapter

    Friend DaPercentualePensioneContributivo As New OleDbDataAdapter
    Friend DaPercentuali_Riscatto_Laurea As New OleDbDataAdapter
    Friend DaStipendi As New OleDbDataAdapter
    Friend DaVacaAumenti As New OleDbDataAdapter
    Friend DaFasceStipendio As New OleDbDataAdapter
    ''' <summary>
    ''' Replaced in Main by an empty copy of the AnniScolastici table's schema.
    ''' </summary>
    Friend TabAnniFiltro As New DataTable
    ''' <summary>
    ''' Bound in Main to the ServiziPreruoloReligione table of DsArchivi, so it is only usable after
    ''' CaricaDsArchivi has run.
    ''' </summary>
    Friend DvResServiziPreruoloReligione As New DataView
    Friend DataSca As Date

    ''' <summary>
    ''' Fixed calendar boundaries shared as read-only values. DataCambioLireEuro and DataFine2001
    ''' hold the same date.
    ''' </summary>
    Friend ReadOnly DataCambioLireEuro As New Date(2001, 12, 31)
    Friend ReadOnly DataFine92 As New Date(1992, 12, 31)
    Friend ReadOnly DataFine95 As New Date(1995, 12, 31)
    Friend ReadOnly DataInizio95 As New Date(1995, 1, 1)
    Friend ReadOnly DataInizio96 As New Date(1996, 1, 1)
    Friend ReadOnly DataLuglio96 As New Date(1996, 7, 1)
    Friend ReadOnly DataGennaio97 As New Date(1997, 1, 1)
    Friend ReadOnly DataFine2000 As New Date(2000, 12, 31)
    Friend ReadOnly DataInizio2001 As New Date(2001, 1, 1)
    Friend ReadOnly DataFine2001 As New Date(2001, 12, 31)
    Friend ReadOnly DataInizio2002 As New Date(2002, 1, 1)
    Friend ReadOnly DataLuglio2003 As New Date(2003, 7, 1)
    Friend ReadOnly DataFine2006 As New Date(2006, 12, 31)
    Friend ReadOnly DataInizio2007 As New Date(2007, 1, 1)
    Friend ReadOnly DataFine2010 As New Date(2010, 12, 31)
    Friend ReadOnly DataFine2011 As New Date(2011, 12, 31)
    Friend ReadOnly DataErrata As New Date(1900, 1, 1)
    Friend Const AnnoIniziale = 2000
    Friend Const AltriAnniDopoIndice = 10
    ''' <summary>
    ''' Startup sequence. Each step depends on the one before it: the instance check, the archive
    ''' paths, the verified connection strings, the data loads and finally the main form. A failure
    ''' in the first three phases ends the process with End. Errors during data loading are only
    ''' shown, and startup continues.
    ''' </summary>
    Public Sub Main()
        Try
            ' The registry-style names are taken from the assembly's product name, so renaming the
            ' product also changes the mutex name used below.
            AltriAnni = 20
            DataSca = DateSerial(2013, 3, 1)
            RegSezione = "ProgrammiNapCarNET"
            RegApplicazione = My.Application.Info.ProductName.ToString
            RegApplicazioneSicurezza = My.Application.Info.ProductName.ToString + "\Sicurezza"
        Catch ex As Exception
            MostraErrore(ex, "Errore in Avvio il programma viene terminato")
            End
        End Try
        ' The mutex is created already owned and named after the product. Static keeps the
        ' reference for the whole run of Main, so the mutex is not collected while the application
        ' is open.
        Static mutex As New Threading.Mutex(True, RegApplicazione)
        ' In the first instance, WaitOne succeeds at once because this thread already owns the
        ' mutex. In a second instance, the mutex belongs to the other process and the 1 ms wait
        ' returns False, so the second instance exits.
        If mutex.WaitOne(1, False) = False Then
            MsgBox("ATTENZIONE" + vbCrLf +
                   "Il programma risulta già in esecuzione!" + vbCrLf +
                   "Impossibile continuare", , RegApplicazione)
            End
        End If
        ' The startup form is shown modally, so archive setup only begins after the user closes
        ' it.
        Try
            FormAvvio.ShowDialog()
        Catch ex As Exception
            MostraErrore(ex, "Errore in Avvio il programma viene terminato")
            End
        End Try
        ' A missing or unreadable PensSET.dat makes LeggePensSET return False, and then the
        ' database files are searched for. That search rewrites PensSET.dat.
        If LeggePensSET() = False Then
            If SettaggioInizialePosizioneArchivi() = False Then
                MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", vbCritical, "Attenzione ")
                End
            End If
        End If
        Try
            ' A connection string is empty before the first configuration and after
            ' ApreTutteLeConnessioni fails on it. The loop ends only when all three databases
            ' open, when the user declines to retry, or through the Catch below. Each failed
            ' attempt reruns the archive search.
            If CnIrpef.ConnectionString = "" Or CnArcStip.ConnectionString = "" Or CnArcDip.ConnectionString = "" Then
                ' Do Until tests its condition before the first pass, so when the first attempt to
                ' build and open the connections succeeds, the body never runs.
                Do Until AggiornaStringaConnessioneDatabase()
                    If MsgBox("Impossibile aprire gli archivi, riprovo?", MsgBoxStyle.YesNo, "Attenzione") = MsgBoxResult.No Then
                        End
                    End If
                    ' The search writes PensSET.dat again before the next attempt, so paths the
                    ' user picks here are kept even if the loop is later left with End.
                    If SettaggioInizialePosizioneArchivi() = False Then
                        MsgBox("Impossibile Trovare gli archivi il programma  viene terminato", vbCritical, "Attenzione ")
                    End If
                Loop
            End If
        Catch ex As Exception
            MostraErrore(ex, "Errore in Avvio il programma potrebbe non funzionare correttamente")
            End
        End Try

        ' Order matters: the adapters and tables must be filled before the view is bound to
        ' ServiziPreruoloReligione and before AnniScolastici is cloned. A failure stops the
        ' remaining steps of this block, but the main form still opens.
        Try
            Separatore_Decimale()
            InserisciDati()
            CaricaDsStipendi()
            CaricaDsArchivi()
            CancellaDatoInAnagrafe("Nessuno", 1)
            DvResServiziPreruoloReligione.Table = DsArchivi.Tables("ServiziPreruoloReligione")
            ' DataTable.Clone copies only the columns and constraints, so TabAnniFiltro starts
            ' empty and has the same layout as AnniScolastici.
            TabAnniFiltro = DsStipendi.Tables("AnniScolastici").Clone
        Catch ex As Exception
            MostraErrore(ex, "Carica Dati Iniziali")
        End Try

        ' The main form is modal, and the End that follows it closes the whole process as soon as
        ' the form is closed.
        ImpostaDocumentoCampione()
        Try
            MdiInizio.ShowDialog()
        Catch ex As Exception
            MostraErrore(ex, "Errore Iniziale")
        End Try


        End
    End Sub

    ''' <summary>
    ''' Fills DatabaseStipendi, DatabaseIrpef and DatabaseArcDip in three loops that work the same
    ''' way. Each loop checks fixed locations first and falls back to TrovaArchivi. If that fails,
    ''' the user is asked whether to retry; answering No leaves that path unchanged. At the end all
    ''' paths are saved with ScrivePensSET. The function returns True on every path through it.
    ''' </summary>
    Friend Function SettaggioInizialePosizioneArchivi() As Boolean
        Dim CartellaIrpef As String
        Dim TipoFile As String = "(*.mdb)|*.mdb"
        Dim Risposta As MsgBoxResult
        ' This default with a trailing backslash is what TrovaArchivi receives as its starting
        ' folder when ArcStip.mdb is not in either fixed location.
        CartellaArchivi = Application.StartupPath + "\"
        Do
            ' The startup folder is checked first and its Archivi subfolder second. The first
            ' match sets both the database path and CartellaArchivi.
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\ArcStip.mdb") Then
                DatabaseStipendi = Application.StartupPath + "\ArcStip.mdb"
                CartellaArchivi = Application.StartupPath
                Exit Do
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Archivi\ArcStip.mdb") Then
                DatabaseStipendi = Application.StartupPath + "\Archivi\ArcStip.mdb"
                CartellaArchivi = Application.StartupPath + "\Archivi"
                Exit Do
            End If
            If TrovaArchivi(CartellaArchivi, "ArcStip.mdb", TipoFile, DatabaseStipendi) = False Then
                Risposta = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                ' Answering Yes repeats the loop, checking the fixed locations again before
                ' another call to TrovaArchivi.
                If Risposta = vbNo Then
                    MsgBox("Archivio Stipendi non Impostato", MsgBoxStyle.Exclamation, "Attenzione")
                    Exit Do
                End If
            Else
                Exit Do
            End If
        Loop
        ' ArcIrpef.mdb and ArcDip.mdb are looked for first next to ArcStip.mdb, then in the
        ' startup folder, then in its Archivi subfolder. This keeps the three databases together
        ' when they were moved as a set.
        CartellaIrpef = CartellaArchivi
        Do
            If My.Computer.FileSystem.FileExists(CartellaIrpef + "\ArcIrpef.mdb") Then
                DatabaseIrpef = CartellaIrpef + "\ArcIrpef.mdb"
                Exit Do
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\ArcIrpef.mdb") Then
                DatabaseIrpef = Application.StartupPath + "\ArcIrpef.mdb"
                Exit Do
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Archivi\ArcIrpef.mdb") Then
                DatabaseIrpef = Application.StartupPath + "\Archivi\ArcIrpef.mdb"
                Exit Do
            End If
            If TrovaArchivi(CartellaArchivi, "ArcIrpef.mdb", TipoFile, DatabaseIrpef) = False Then
                Risposta = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                If Risposta = vbNo Then
                    MsgBox("Archivio IRPEF non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                    Exit Do
                End If
            Else
                Exit Do
            End If
        Loop
        Do
            If My.Computer.FileSystem.FileExists(CartellaIrpef + "\ArcDip.mdb") Then
                DatabaseArcDip = CartellaIrpef + "\ArcDip.mdb"
                Exit Do
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Arcdip.mdb") Then
                DatabaseArcDip = Application.StartupPath + "\ArcDip.mdb"
                Exit Do
            End If
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\Archivi\ArcDip.mdb") Then
                DatabaseArcDip = Application.StartupPath + "\Archivi\ArcDip.mdb"
                Exit Do
            End If
            If TrovaArchivi(CartellaArchivi, "ArcDip.mdb", TipoFile, DatabaseArcDip) = False Then
                Risposta = MsgBox("File non trovato , riprovo?", MsgBoxStyle.YesNo, "Attenzione")
                If Risposta = vbNo Then
                    MsgBox("Archivio ArcDip non impostato", MsgBoxStyle.Exclamation, "Attenzione")
                    Exit Do
                End If
            Else
                Exit Do
            End If
        Loop
        ' Paths are saved even if some of the searches were abandoned, so the next start reads
        ' them from the file and does not search again.
        ScrivePensSET()
        Return True
    End Function
    ''' <summary>
    ''' Reads the six lines written by ScrivePensSET, in the same order. StreamReader.ReadLine
    ''' returns Nothing at the end of the file, so a shorter file still returns True with the
    ''' missing values set to Nothing. Only an exception, such as a missing file, returns False.
    ''' </summary>
    Private Function LeggePensSET() As Boolean
        Try

            Dim stream As New StreamReader(Application.StartupPath + "\PensSET.dat")
            CartellaArchivi = stream.ReadLine
            DatabaseIrpef = stream.ReadLine
            DatabaseStipendi = stream.ReadLine
            DatabaseArcDip = stream.ReadLine
            CodiceDipendeSalvatoInUscita = stream.ReadLine
            FlagSalvaAlluscita = stream.ReadLine
            stream.Close()
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Writes the current archive paths and the two exit settings to PensSET.dat, one per line, in
    ''' the order LeggePensSET reads them. It returns False when the file cannot be written; a
    ''' partly written file is removed first.
    ''' </summary>
    Friend Function ScrivePensSET() As Boolean
        Try
            ' My.Computer.FileSystem.DeleteFile throws when the file does not exist, so this
            ' status-bar message also appears when there is simply no earlier file.
            My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\PensSET.dat")
        Catch ex As Exception
            Dim msg As String = "Impossibile eliminare PensSet "
            Call MsgBar(msg, 0)
        End Try

        ' The file is checked again so that the append-mode writer below always starts with an
        ' empty file. Without this, old lines would stay in front of the new ones and LeggePensSET
        ' would read the wrong values.
        If My.Computer.FileSystem.FileExists(Application.StartupPath + "\PensSET.dat") Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\PensSET.dat")
        End If
        Try
            Using writer As New IO.StreamWriter(Application.StartupPath + "\PensSET.dat", True)
                writer.WriteLine(CartellaArchivi)
                writer.WriteLine(DatabaseIrpef)
                writer.WriteLine(DatabaseStipendi)
                writer.WriteLine(DatabaseArcDip)
                writer.WriteLine(CodiceDipendeSalvatoInUscita)
                writer.WriteLine(FlagSalvaAlluscita)
                writer.Close()
            End Using


        Catch ex As Exception
            ' A partly written file is deleted so that the next start does not read a truncated
            ' configuration. The administrator hint is shown only to users who are not
            ' administrators.
            If My.Computer.FileSystem.FileExists(Application.StartupPath + "\PensSET.dat") Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath + "\PensSET.dat")
            End If
            If My.User.IsInRole(ApplicationServices.BuiltInRole.Administrator) = False Then
                MessageBox.Show("Per il salvataggio in uscita è necessario eseguire  il programma come amministratore", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
            Return False
        End Try
        Return True
    End Function

    Private Sub CaricaDsIrpef()

        Dim Sql As String = "SELECT * FROM IndiciIstat"
        Dim cmIstat As New OleDbCommand(Sql, CnIrpef)
        Dim DaIstat As New OleDbDataAdapter(cmIstat)
        DaIstat.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Sql = "SELECT * FROM Percentuali_Riscatto_Laurea"
        Dim Cmper As New OleDbCommand(Sql, CnIrpef)
        DaPercentuali_Riscatto_Laurea.SelectCommand = Cmper
        DaPercentuali_Riscatto_Laurea.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Sql = "SELECT * FROM TipoNormativaRiscatto"
        Dim cmtiponorma As New OleDbCommand(Sql, CnIrpef)
        Dim dataTiponorma As New OleDbDataAdapter(cmtiponorma)
        dataTiponorma.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try

            If CnIrpef.State = ConnectionState.Closed Then CnIrpef.Open()
        Catch ex As Exception
            MostraErrore(ex, "Carica Indici Istat")
        Finally
            CnIrpef.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the salary lookup tables from ArcStip.mdb into DsStipendi under fixed table names that
    ''' the rest of the program looks up by string. Most adapters are local and are thrown away
    ''' after the load. DaStipendi, DaVacaAumenti, DaFasceStipendio and
    ''' DaPercentuali_Riscatto_Laurea stay at module level with their commands set.
    ''' </summary>
    Private Sub CaricaDsStipendi()
        Dim Sql As String = "select distinct * from Stipendi "
        Dim cmstipendi As New OleDbCommand(Sql, CnArcStip)
        DaStipendi.SelectCommand = cmstipendi
        ' With AddWithKey, each table gets its primary key from the database. A later Fill into
        ' the same table then updates rows with matching keys and does not add duplicates.
        DaStipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select * from vacaaumenti "
        Dim cmVacaAumenti As New OleDbCommand(Sql, CnArcStip)
        DaVacaAumenti.SelectCommand = cmVacaAumenti
        DaVacaAumenti.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from funzione"
        Dim cmfunzione As New OleDbCommand(Sql, CnArcStip)
        Dim dafunzione As New OleDbDataAdapter(cmfunzione)
        dafunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from Contingenza"
        Dim choContingenza As New OleDbCommand(Sql, CnArcStip)
        Dim daContingenza As New OleDbDataAdapter(choContingenza)
        daContingenza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from CompensoAggiuntivo"
        Dim cmCompensoAggiuntivo As New OleDbCommand(Sql, CnArcStip)
        Dim dacomAggiuntivo As New OleDbDataAdapter(cmCompensoAggiuntivo)
        dacomAggiuntivo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM TabMansione Where TipoContratto =1 or TipoContratto = 4"
        Dim cmTabMansione As New OleDbCommand(Sql, CnArcStip)
        Dim datTAbMansione As New OleDbDataAdapter(cmTabMansione)
        datTAbMansione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM FasceStipendio"
        Dim cmFasceStipendio As New OleDbCommand(Sql, CnArcStip)
        DaFasceStipendio.SelectCommand = cmFasceStipendio
        DaFasceStipendio.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from QDateStipendi"
        Dim cmQdateStipendi As New OleDbCommand(Sql, CnArcStip)
        Dim DaQdateStipendi As New OleDbDataAdapter(cmQdateStipendi)
        DaQdateStipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from qdatefunzione "
        Dim cmqdatefunzione As New OleDbCommand(Sql, CnArcStip)
        Dim daqdatefunzione As New OleDbDataAdapter(cmqdatefunzione)
        daqdatefunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from qdatevacaaumenti "
        Dim cmqdateVacaAUmenti As New OleDbCommand(Sql, CnArcStip)
        Dim daqdateVacaAUmenti As New OleDbDataAdapter(cmqdateVacaAUmenti)
        daqdateVacaAUmenti.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from qdatecontingenza "
        Dim cmqdateContingenza As New OleDbCommand(Sql, CnArcStip)
        Dim daqdateContingenza As New OleDbDataAdapter(cmqdateContingenza)
        daqdateContingenza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "select distinct * from qdatecompensoaggiuntivo "
        Dim cmqdateCompensoAGg As New OleDbCommand(Sql, CnArcStip)
        Dim daqdateCompensoAGg As New OleDbDataAdapter(cmqdateCompensoAGg)
        daqdateCompensoAGg.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM Percentuali_Riscatto_Laurea"
        Dim Cmtipo As New OleDbCommand(Sql, CnArcStip)
        ' This replaces any command set on the shared adapter by CaricaDsIrpef, which points to
        ' CnIrpef. Whichever method runs last decides which database the adapter reads.
        DaPercentuali_Riscatto_Laurea.SelectCommand = Cmtipo
        DaPercentuali_Riscatto_Laurea.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM TipoNormativaRiscatto"
        Dim cmtiponorma As New OleDbCommand(Sql, CnArcStip)
        Dim DaTiponormativaRiscatto As New OleDbDataAdapter(cmtiponorma)
        DaTiponormativaRiscatto.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM PercentualiPrima95"
        Dim cmPerc95 As New OleDbCommand(Sql, CnArcStip)
        Dim DaPerPrima95 As New OleDbDataAdapter(cmPerc95)
        DaPerPrima95.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "SELECT * FROM PercentualiDopo95"
        Dim cmPerc2 As New OleDbCommand(Sql, CnArcStip)
        Dim dadPerc2 As New OleDbDataAdapter(cmPerc2)
        dadPerc2.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Sql = "Select distinct * from PosizioniRetributive "
        Dim cmPosizioni As New OleDbCommand(Sql, CnArcStip)
        Dim DaPosizioniRetributive As New OleDbDataAdapter(cmPosizioni)
        DaPosizioniRetributive.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Try

            ' Opening the connection once keeps it open across every Fill, because Fill leaves an
            ' already open connection open. All the loads run in one Try, so the first failing
            ' table stops the ones after it. The Finally block closes the connection in either
            ' case.
            If CnArcStip.State = ConnectionState.Closed Then CnArcStip.Open()
            datTAbMansione.Fill(DsStipendi, "TabMansione")
            DaStipendi.Fill(DsStipendi, "Stipendi")
            dafunzione.Fill(DsStipendi, "Funzione")
            DaVacaAumenti.Fill(DsStipendi, "VacaAumenti")
            dacomAggiuntivo.Fill(DsStipendi, "CompensoAggiuntivo")
            daContingenza.Fill(DsStipendi, "Contingenza")
            DaFasceStipendio.Fill(DsStipendi, "FasceStipendio")
            DaPercentuali_Riscatto_Laurea.Fill(DsStipendi, "Percentuali_Riscatto_Laurea")
            DaTiponormativaRiscatto.Fill(DsStipendi, "TipoNormativaRiscatto")
            DaPerPrima95.Fill(DsStipendi, "PercentualiPrima95")
            dadPerc2.Fill(DsStipendi, "PercentualiDopo95")
            DaQdateStipendi.Fill(DsStipendi, "QDateStipendi")
            daqdateVacaAUmenti.Fill(DsStipendi, "QDateVacaAumenti")
            daqdateCompensoAGg.Fill(DsStipendi, "QDateCompensoAggiuntivo")
            daqdateContingenza.Fill(DsStipendi, "QDateContingenza")
            DaPosizioniRetributive.Fill(DsStipendi, "PosizioniRetributive")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio stipendi")
        Finally
            CnArcStip.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds two DataTables in memory. The first has a name and Int16 positions, sizes and font
    ''' sizes, plus a string font field. The second has Int16 year, month and hour counts and
    ''' Decimal amount columns. Column creation errors are ignored for the first table and reported
    ''' for the second.
    ''' </summary>
    Friend Sub CreaClassi()
        Dim myTablePosizioniDati As New DataTable("DatiStampa")
        Try
            Dim myPoColonnaNome As New DataColumn("Nome")
            myPoColonnaNome.DataType = System.Type.GetType("System.String")
            myTablePosizioniDati.Columns.Add(myPoColonnaNome)
            Dim myPoColonnaX As New DataColumn("PosiX")
            myPoColonnaX.DataType = System.Type.GetType("System.Int16")
            myTablePosizioniDati.Columns.Add(myPoColonnaX)
            Dim myPoColonnaY As New DataColumn("PosiY")
            myPoColonnaY.DataType = System.Type.GetType("System.Int16")
            myTablePosizioniDati.Columns.Add(myPoColonnaY)
            Dim myPoColonnaAltezza As New DataColumn("Altezza")
            myPoColonnaAltezza.DataType = System.Type.GetType("System.Int16")
            myTablePosizioniDati.Columns.Add(myPoColonnaAltezza)
            Dim myPoColonnaLargheza As New DataColumn("Larghezza")
            myPoColonnaLargheza.DataType = System.Type.GetType("System.Int16")
            myTablePosizioniDati.Columns.Add(myPoColonnaLargheza)
            Dim myPoColonnaFontCor As New DataColumn("FontCor")
            myPoColonnaFontCor.DataType = System.Type.GetType("System.String")
            myTablePosizioniDati.Columns.Add(myPoColonnaFontCor)
            Dim myPoColonnaFontAltezza As New DataColumn("FontAltezza")
            myPoColonnaFontAltezza.DataType = System.Type.GetType("System.Int16")
            myTablePosizioniDati.Columns.Add(myPoColonnaFontAltezza)
            Dim myPoColonnaFontLarghezza As New DataColumn("FontLarghezza")
            myPoColonnaFontLarghezza.DataType = System.Type.GetType("System.Int16")
            myTablePosizioniDati.Columns.Add(myPoColonnaFontLarghezza)
        Catch ex As Exception
        End Try
        Dim myTableStipendioAnnuo As New DataTable("TabellaStipendiMensile")
        Try
            Dim myStipAnno As New DataColumn("Anno")
            myStipAnno.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myStipAnno)
            Dim myStipMese As New DataColumn("Mese")
            myStipMese.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myStipMese)
            Dim myColCodiceMansione As New DataColumn("CodiceMansione")
            myColCodiceMansione.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myColCodiceMansione)
            Dim myStipOreFatte As New DataColumn("OreFatte")
            myStipOreFatte.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myStipOreFatte)
            Dim myStipOreDaFare As New DataColumn("OreDaFare")
            myStipOreDaFare.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myStipOreDaFare)
            Dim myStipRoapportoOre As New DataColumn("RapportoOre")
            myStipRoapportoOre.DataType = System.Type.GetType("System.Single")
            myTableStipendioAnnuo.Columns.Add(myStipRoapportoOre)
            Dim myStipOreAssenza As New DataColumn("OreAssenza")
            myStipOreAssenza.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myStipOreAssenza)
            Dim myStipGiorniAssenza As New DataColumn("GiorniAssenza")
            myStipGiorniAssenza.DataType = System.Type.GetType("System.Int16")
            myTableStipendioAnnuo.Columns.Add(myStipGiorniAssenza)
            Dim myStipStipendio As New DataColumn("Stipendio")
            myStipStipendio.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipStipendio)
            Dim myStipContingenza As New DataColumn("Contingenza")
            myStipContingenza.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipContingenza)
            Dim myStipTotale As New DataColumn("Totale")
            myStipTotale.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipTotale)

            Dim myStipImponibile As New DataColumn("Imponibile")
            myStipImponibile.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipImponibile)


            Dim myStipcontingedec As New DataColumn("ContingeDetratta")
            myStipcontingedec.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipcontingedec)

            Dim myStipnetto As New DataColumn("StipendioNetto")
            myStipnetto.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipnetto)


            Dim myStipcreditoTfrLordo As New DataColumn("TfrBase")
            myStipcreditoTfrLordo.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipcreditoTfrLordo)

            Dim myAliquota As New DataColumn("AliquotaIIS")
            myAliquota.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myAliquota)
            Dim myAliquotaStipendio As New DataColumn("AliquotaStipendio")
            myAliquotaStipendio.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myAliquotaStipendio)

            Dim myStipcreditoTfr As New DataColumn("TfrLordo")
            myStipcreditoTfr.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipcreditoTfr)

            Dim myStiprivaltsa As New DataColumn("Rivalsa")
            myStiprivaltsa.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStiprivaltsa)

            Dim myStipcreditoTfrnetto As New DataColumn("TfrNetto")
            myStipcreditoTfrnetto.DataType = System.Type.GetType("System.Decimal")
            myTableStipendioAnnuo.Columns.Add(myStipcreditoTfrnetto)


        Catch ex As Exception
            MostraErrore(ex, "Crea Classe")
        End Try
   End Sub

    ''' <summary>
    ''' Writes to the first panel of the main form's status bar. An empty message resets the panel
    ''' to "Pronto". When rPauseFlag is 1, ", attendere..." is added to the message; for example
    ''' "Calcolo" becomes "Calcolo, attendere...".
    ''' </summary>
    Friend Sub MsgBar(ByRef rsMsg As String, Optional ByRef rPauseFlag As Short = 0)

        If rsMsg.Length = 0 Then
            MdiInizio.BarraStato.Panels.Item(0).Text = "Pronto"
        Else
            If rPauseFlag = 1 Then
                MdiInizio.BarraStato.Panels.Item(0).Text = rsMsg + ", attendere..."
            Else
                MdiInizio.BarraStato.Panels.Item(0).Text = rsMsg
            End If

        End If

    End Sub

    ''' <summary>
    ''' Converts years, months and days into days on a 360-day year with 30-day months. For example,
    ''' 2 years, 3 months and 10 days give 720 + 90 + 10 = 820.
    ''' </summary>
    Sub SommaGiorni(ByRef GiorniTotali As Integer, ByVal Anni As Integer, ByVal Mesi As Integer, ByVal Giorni As Integer, Optional ByVal Stato As Integer = 0)

        GiorniTotali = 0
        ' The period is rejected only when all three parts are zero or negative; GiorniTotali then
        ' stays 0 and a message goes to the status bar. Mixed signs pass: 1 year and -1 month give
        ' 360 - 30 = 330.
        If Anni <= 0 And Mesi <= 0 And Giorni <= 0 Then
            Dim Msg As String = "Errore nel calcolo del periodo " + " GT"
            Call MsgBar(Msg, 0)

            Exit Sub
        End If
        GiorniTotali = (Anni * 360) + (Mesi * 30) + Giorni
        Stato = 1


    End Sub



    'Imposta la strighe di connessione al database in base allo standard del file di settaggio

    Public Function ApplicaStringaConnessioneDatabase() As Boolean


        ' ApreTutteLeConnessioni expects all three connections to be closed. OleDbConnection.Open
        ' on an open connection throws, and here that would also clear that connection's string.
        Try


            If ApreTutteLeConnessioni() Then
                ' After a successful open, DataSource gives back the file each connection points
                ' to, so the saved paths match the connection strings that were actually used.
                DatabaseIrpef = CnIrpef.DataSource
                DatabaseStipendi = CnArcStip.DataSource
                DatabaseArcDip = CnArcDip.DataSource
                ChiudeTutteLeConnessioni()
                ScrivePensSET()
                Return True
            Else
                ChiudeTutteLeConnessioni()
                Return False

            End If
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna stringa connessione ArcPensDip")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Closes all three shared connections and ignores any error. The function sets no return
    ''' value, so it always returns False, and callers do not use the result.
    ''' </summary>
    Public Function ChiudeTutteLeConnessioni() As Boolean
        On Error Resume Next
        CnIrpef.Close()
        CnArcStip.Close()
        CnArcDip.Close()

    End Function

    ''' <summary>
    ''' Tries to open each connection on its own, so a failure in one does not prevent attempts on
    ''' the others. Any connection that fails has its ConnectionString emptied; Main checks for that
    ''' to decide whether to rebuild the strings. The result is True only if all three opened.
    ''' </summary>
    Public Function ApreTutteLeConnessioni() As Boolean
        Dim EsitoGenerale As Boolean = True
        Try
            CnArcDip.Open()
        Catch ex As Exception
            CnArcDip.ConnectionString = ""
            EsitoGenerale = False

        End Try

        Try
            CnIrpef.Open()
        Catch ex As Exception
            CnIrpef.ConnectionString = ""
            EsitoGenerale = False
        End Try

        Try
            CnArcStip.Open()
        Catch ex As Exception
            CnArcStip.ConnectionString = ""
            EsitoGenerale = False

        End Try
        Return EsitoGenerale
    End Function
    ''' <summary>
    ''' Builds the three connection strings from the current Database* paths with
    ''' ImpostaStringaPerConnessione and tries each one in turn. It returns False at the first
    ''' failure, so the later connections keep their previous strings. CnIrpef is left open on
    ''' success, while the other two are opened and closed again only as a test.
    ''' </summary>
    Public Function AggiornaStringaConnessioneDatabase() As Boolean
        Dim nomeDb As String
        ' The connections are closed first because a ConnectionString cannot be changed while the
        ' connection is open.
        ChiudeTutteLeConnessioni()
        nomeDb = "irpefevdevo"
        ImpostaStringaPerConnessione("Mdb", DatabaseIrpef, StringaConIrpef, nomeDb)
        CnIrpef.ConnectionString = StringaConIrpef
        Try
            CnIrpef.Open()
        Catch ex As System.InvalidOperationException
            MostraErrore(ex, "Apertura connessione  IRPEF")
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Apertura connessione  IRPEF")
            Return False
        End Try
        nomeDb = "evdevostip"
        ImpostaStringaPerConnessione("Mdb", DatabaseStipendi, StringaConStipendi, nomeDb)
        CnArcStip.ConnectionString = StringaConStipendi
        Try
            CnArcStip.Open()
            CnArcStip.Close()
        Catch ex As System.InvalidOperationException
            MostraErrore(ex, "Apertura connessione  Stipendi")
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Apertura connessione  Stipendi")
            Return False
        End Try
        nomeDb = "dipevdevo"
        ImpostaStringaPerConnessione("Mdb", DatabaseArcDip, StringaConArcDip, nomeDb)
        CnArcDip.ConnectionString = StringaConArcDip
        Try
            CnArcDip.Open()
            CnArcDip.Close()
        Catch ex As System.InvalidOperationException
            MostraErrore(ex, "Apertura connessione  ArcDip")
            Return False
        Catch ex As Exception
            MostraErrore(ex, "Apertura connessione  ArcDip")
            Return False
        End Try

        Return True
    End Function


    ''' <summary>
    ''' Fills a local dataset with IndiciIstat and CoefficienteRaccordo from CnIrpef and returns
    ''' False if that load fails. For each CoefficienteRaccordo row with AnnoBase 1980, it takes the
    ''' IndiciIstat rows of DsStipendi whose Anno is between AnnoInizio and AnnoFine. For each of
    ''' those it adds a row to DsCalcoli.IstatRivalutato and writes the coefficient back onto the
    ''' index row.
    ''' </summary>
    Friend Function RivalutaIstat() As Boolean
        'viene ipotizzato che le tabelle di rivalutazione siano gia' caricate
        Dim datsetRiv As New DataSet
        Dim cmdSel As OleDbCommand
        Dim cmSelCoeff As OleDbCommand

        Dim DatAdapRiv As OleDbDataAdapter
        Dim datadapCoeff As OleDbDataAdapter
        Dim Sql As String = "SELECT * FROM IndiciIstat"
        cmSelCoeff = New OleDbCommand(Sql, CnIrpef)
        datadapCoeff = New OleDbDataAdapter(cmSelCoeff)
        datadapCoeff.MissingSchemaAction = MissingSchemaAction.AddWithKey
        Sql = "SELECT  *  From  CoefficienteRaccordo"
        cmdSel = New OleDbCommand(Sql, CnIrpef)
        DatAdapRiv = New OleDbDataAdapter(cmdSel)

        Try
            CnIrpef.Open()
            datadapCoeff.Fill(datsetRiv, "IndiciIstat")
            DatAdapRiv.Fill(datsetRiv, "CoefficienteRaccordo")
        Catch ex As Exception
            Return False
        Finally
            CnIrpef.Close()
        End Try
        Dim AnnoBase As Integer = 1980
        Dim AnnoDestinazione As Integer = AnnoBase
        Dim FiltroAnno As String

        FiltroAnno = "AnnoBase = " + CStr(AnnoBase) + ""
        ' DataTable.Select takes a filter expression in DataColumn.Expression syntax, here for
        ' example "AnnoBase = 1980".
        Dim roWsRiv() As DataRow = datsetRiv.Tables("CoefficienteRaccordo").Select(FiltroAnno)
        Dim AnnoInizio As Integer
        Dim AnnoFine As Integer
        Dim Coeff As Single
        Try
            For igCnt = 0 To roWsRiv.Length - 1
                AnnoInizio = roWsRiv(igCnt)("AnnoInizio")
                AnnoFine = roWsRiv(igCnt)("AnnoFine")
                Coeff = roWsRiv(igCnt)("Coefficiente")

                ' Both ends are inclusive: AnnoInizio 1981 and AnnoFine 1985 select the five years
                ' from 1981 to 1985.
                FiltroAnno = "Anno >= " + CStr(AnnoInizio) + " And Anno <=" + CStr(AnnoFine) + ""
                Dim roWsanniistat() As DataRow = DsStipendi.Tables("IndiciIstat").Select(FiltroAnno)
                For jgCnt = 0 To roWsanniistat.Length - 1
                    Dim Indice = roWsanniistat(jgCnt)
                    Dim MediaAnnoStat As Single = 0
                    ' A null Media counts as 0, so that year still gets an output row, with both
                    ' averages equal to 0.
                    If Not IsDBNull(Indice("Media")) Then
                        MediaAnnoStat = CSng(Indice("Media"))
                    End If
                    ' For example, a coefficient of 1.5 and a Media of 100 give a MediaRivalutata
                    ' of 150.
                    Dim MediaRiv As Single = Coeff * MediaAnnoStat
                    Dim newrow As DataRow = DsCalcoli.IstatRivalutato.NewRow
                    newrow("Anno") = AnnoDestinazione
                    newrow("MediaIstat") = MediaAnnoStat
                    newrow("MediaRivalutata") = MediaRiv
                    ' Rows are only appended. IstatRivalutato is not cleared first, so calling
                    ' this again adds a second set of rows.
                    DsCalcoli.IstatRivalutato.Rows.Add(newrow)
                    Indice("CoeffRaccordo") = Coeff
                Next

            Next
        Catch ex As Exception
            ' Errors during the computation are reported but do not change the result. True is
            ' returned even when only some of the rows were written.
            MostraErrore(ex, "")
        End Try

        Return True
    End Function
End Module
