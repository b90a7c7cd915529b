' Loads two OLE DB archives into the shared data sets DsStipendi and DsArchivi. It also builds the
' month, school-year, appointment-type and school-type rows in memory and answers lookups against
' them. The school years built by InserisciDati are what TrovaAnnoPerData and TrovaAnnoPerCodice
' search, and those two drive the year-range arithmetic in ValutaMesiValidiPreruolo and
' NumeroAnniPreruoloValidi. After loading, the pre-role service rows and useful-data rows are
' recomputed in place: day spans and motivation codes are rewritten row by row.
' InserisciInDatiUtili replaces a worker's useful-data rows with totals computed in DsCalcoli and
' writes them back through DaDatiUtiliPreruolo, while most failures elsewhere are reported through
' MostraErrore rather than rethrown.
Imports System.Data.OleDb
Module VBCaricaArchivi
    ''' <summary>
    ''' Fills DsStipendi from CnArcStip. Only the PercentualePensioneContributivo adapter is
    ''' module-level and passed to CreaComandi; every other adapter is local to this call and only
    ''' reads. The function returns True whether or not a Fill failed, and a failure shows up only
    ''' as the message from MostraErrore.
    ''' </summary>
    Private Function CaricaDsStipendi() As Boolean
        CaricaDsStipendi = False
        '** Tabella percentuale pensione contributivo
        '** Tabella stipendi
        Dim cmd As OleDbCommand
        'Tabella funzione
        Dim cmdf As OleDbCommand
        'Tabelle delle Date
        Dim ComandoStF As OleDbCommand
        Dim ComandoStV As OleDbCommand
        Dim ComandoStC As OleDbCommand
        Dim ComandoStD As OleDbCommand

        '== Legge in tabella percentuale pensione contributivo
        Dim Scc As String
        ' The numeric column names 0 to 11 are bracketed because a bare number in an Access select
        ' list would be read as a constant rather than a column.
        Scc = "SELECT DataInizio, Eta, [0], [1], [2], [3], [4], [5], [6], [7], [8], [9], [10], [11] FROM PercentualePensioneContributivo"
        Dim cmdpc As New OleDbCommand(Scc, CnArcStip)
        DaPercentualePensioneContributivo.SelectCommand = cmdpc
        ' With AddWithKey, Fill also copies the source primary key onto the DataTable it creates.
        ' A later refill then updates rows with a matching key instead of duplicating them, and
        ' Rows.Find works on the loaded table. The same setting is applied to the adapters below.
        DaPercentualePensioneContributivo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaPercentualePensioneContributivo)
        '== Legge in tabella Posizioni retributive
        '= Verifica di mantenerla giò disponibile
        Scc = "Select distinct * from PosizioniRetributive "
        cmd = New OleDbCommand(Scc, CnArcStip)
        Dim DaPosizioniRetributive As New OleDbDataAdapter(cmd)
        DaPosizioniRetributive.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge in tabella STIpendi
        Scc = "select distinct * from Stipendi "
        Dim cmd10 As New OleDbCommand(Scc, CnArcStip)
        Dim DaStipendi As New OleDbDataAdapter(cmd10)
        DaStipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge in tabella funzione 
        Scc = "select distinct * from funzione"
        cmdf = New OleDbCommand(Scc, CnArcStip)
        Dim DaFunzione As New OleDbDataAdapter(cmdf)
        DaFunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge in tabella Vacaaumenti
        Scc = "select distinct * from vacaaumenti "
        Dim cmdVA As New OleDbCommand(Scc, CnArcStip)
        Dim DaVaca As New OleDbDataAdapter(cmdVA)
        DaVaca.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge in tabella Contingenza
        Scc = "select distinct * from Contingenza"
        ComandoStC = New OleDbCommand(Scc, CnArcStip)
        Dim DaContingenza As New OleDbDataAdapter(ComandoStC)
        DaContingenza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge in tabella Compenso Aggiuntivo
        Scc = "select distinct * from CompensoAggiuntivo"
        ComandoStV = New OleDbCommand(Scc, CnArcStip)
        Dim DaCompensoAggiuntivo As New OleDbDataAdapter(ComandoStV)
        DaCompensoAggiuntivo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge tabella delle date degli stipendi
        Scc = "select distinct * from QDateStipendi"
        ComandoStF = New OleDbCommand(Scc, CnArcStip)
        Dim DaQDateStipendi As New OleDbDataAdapter(ComandoStF)
        DaQDateStipendi.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge tabella delle date delle funzioni
        Scc = "select distinct * from qdatefunzione "
        ComandoStD = New OleDbCommand(Scc, CnArcStip)
        Dim DaQDateFunzione As New OleDbDataAdapter(ComandoStD)
        DaQDateFunzione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge qdatevacaaumenti
        Scc = "select distinct * from qdatevacaaumenti "
        Dim ComandoStDVA As New OleDbCommand(Scc, CnArcStip)
        Dim DaQDateVaca As New OleDbDataAdapter(ComandoStDVA)
        DaQDateVaca.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge tabella delle date della contingenza
        Scc = "select distinct * from qdatecontingenza "
        ComandoStD = New OleDbCommand(Scc, CnArcStip)
        Dim DaQDateContingenza As New OleDbDataAdapter(ComandoStD)
        DaQDateContingenza.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge tabella delle date del compenso aggiuntivo
        Scc = "select distinct * from qdatecompensoaggiuntivo "
        ComandoStD = New OleDbCommand(Scc, CnArcStip)
        Dim DaQDateCompensoAggiuntivo As New OleDbDataAdapter(ComandoStD)
        DaQDateCompensoAggiuntivo.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge le fasce stipendio figurativo  
        Scc = "select distinct * from fascestipendio  "
        Dim cmdfss As New OleDbCommand(Scc, CnArcStip)
        Dim DaFascePia As New OleDbDataAdapter(cmdfss)
        DaFascePia.MissingSchemaAction = MissingSchemaAction.AddWithKey

        '== Legge l'indice del PIL 
        Scc = "Select distinct * from IndicePIL  "
        Dim cmdIP As New OleDbCommand(Scc, CnArcStip)
        Dim DaIndicePIL As New OleDbDataAdapter(cmdIP)

        ' The connection is opened once before all the Fill calls so they share it. The fills run
        ' in order, so an exception stops the remaining tables from loading while the tables
        ' already filled keep their rows.
        Try
            'apro connessione
            If CnArcStip.State = ConnectionState.Closed Then
                CnArcStip.Open()
            End If
            '== inserisco tabella percentuale pensione contributivo
            DaPercentualePensioneContributivo.Fill(DsStipendi, "PercentualePensioneContributivo")
            '== inserisco tabella posizioni retributive
            DaPosizioniRetributive.Fill(DsStipendi, "PosizioniRetributive")
            '== inserisco tabella stipendi
            DaStipendi.Fill(DsStipendi, "Stipendi")
            '== inserisco tabella Funzione 
            DaFunzione.Fill(DsStipendi, "Funzione")
            '== inserisce tabella Vacaaumenti
            DaVaca.Fill(DsStipendi, "VacaAumenti")
            '== inserisco tabella Compenso aggiuntivo
            DaCompensoAggiuntivo.Fill(DsStipendi, "CompensoAggiuntivo")
            '== inserisco tabella Contingenza 
            DaContingenza.Fill(DsStipendi, "Contingenza")
            '== inserisco le date degli stipendi
            DaQDateStipendi.Fill(DsStipendi, "QDateStipendi")
            '== inserisco le date delle vacaaumenti
            DaQDateVaca.Fill(DsStipendi, "QDateVacaAumenti")
            '== inserisco le date del compenso agigiuntivo
            DaQDateCompensoAggiuntivo.Fill(DsStipendi, "QDateCompensoAggiuntivo")
            '== inserisco le date della contingenza
            DaQDateContingenza.Fill(DsStipendi, "QDateContingenza")
            DaIndicePIL.Fill(DsStipendi, "IndicePIL")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio stipendi")
        Finally
            ' Closing in Finally leaves CnArcStip closed on both paths, which matches the
            ' open-only-if-closed test at the start of each loader.
            CnArcStip.Close()
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Fills DsArchivi in two phases: worker tables and place lookups come over CnArcDip, then
    ''' TabMansione comes over CnArcStip. Each phase opens and closes its own connection. Afterwards
    ''' the method recomputes Anni, Mesi and Giorni for every pre-role service row and the
    ''' motivation of every useful-data row. It returns True even when a phase failed; the failure
    ''' is only reported.
    ''' </summary>
    Friend Function CaricaDsArchivi() As Boolean

        Dim comando As OleDbCommand
        Dim comando1 As OleDbCommand
        Dim comandoM As OleDbCommand
        Dim comandoCar As OleDbCommand

        '== Comando anagrafe
        Dim Scc As String = ""
        Scc = "SELECT * FROM anagrafe"
        comando1 = New OleDbCommand(Scc, CnArcDip)
        DaAnagrafe.SelectCommand = comando1
        DaAnagrafe.MissingSchemaAction = MissingSchemaAction.AddWithKey
        ' The five adapters passed to CreaComandi are module-level, so they outlive this call;
        ' DaDatiUtiliPreruolo is later used by InserisciInDatiUtili to write changes back. The
        ' lookup adapters below are local and only fill.
        CreaComandi(DaAnagrafe)


        '== Comando Servizi preruolo
        Scc = "select * from ServiziPreruoloReligione "
        comando = New OleDbCommand(Scc, CnArcDip)
        DaServiziPreruoloReligione.SelectCommand = comando
        DaServiziPreruoloReligione.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaServiziPreruoloReligione)


        '== Comando DatiUTili
        Scc = "select * from DatiUtiliPreruoloReligione "
        comandoM = New OleDbCommand(Scc, CnArcDip)
        DaDatiUtiliPreruolo.SelectCommand = comandoM
        DaDatiUtiliPreruolo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaDatiUtiliPreruolo)


        '== Legge tabella Comuni 
        Scc = "Select * from Comuni"
        ' Comuni, Province and Regioni are filled without AddWithKey, so their DataTables carry no
        ' primary key, and lookups such as CercaComune go through row filters instead of Find.
        Dim Comando8 As New OleDbCommand(Scc, CnArcDip)
        Dim DaComuni As New OleDbDataAdapter(Comando8)

        '== tabella Province 
        Scc = "SELECT * FROM Province"
        Dim Comando12 As New OleDbCommand(Scc, CnArcDip)
        Dim DaProvince As New OleDbDataAdapter(Comando12)

        '== Legge tabella Regioni 
        Scc = "SELECT * FROM Regioni "
        Dim Comando14 As New OleDbCommand(Scc, CnArcDip)
        Dim DaRegioni As New OleDbDataAdapter(Comando14)

        '== Comando Date Carriera
        Scc = "SELECT * From DateCarriera "
        Dim ComandoDC As New OleDbCommand(Scc, CnArcDip)
        DaDateCarriera.SelectCommand() = ComandoDC
        DaDateCarriera.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaDateCarriera)

        '== Comando Servizi ruolo
        Scc = "SELECT * FROM ServiziRuolo "
        Dim ComandoSR As New OleDbCommand(Scc, CnArcDip)
        DaServiziRuolo.SelectCommand = ComandoSR
        DaServiziRuolo.MissingSchemaAction = MissingSchemaAction.AddWithKey
        CreaComandi(DaServiziRuolo)

        '== Legge tabella Motivazione 
        Scc = "SELECT * FROM TabMotivazione "
        comandoCar = New OleDbCommand(Scc, CnArcDip)
        Dim DaMotivazione As New OleDbDataAdapter(comandoCar)
        DaMotivazione.MissingSchemaAction = MissingSchemaAction.AddWithKey

        Try
            '== Apre la connessione
            If CnArcDip.State = ConnectionState.Closed Then
                CnArcDip.Open()
            End If
            '== Riempie tabella anagrafe
            DaAnagrafe.Fill(DsArchivi, "Anagrafe")
            '== Riempie tabella servizi preruolo
            DaServiziPreruoloReligione.Fill(DsArchivi, "ServiziPreruoloReligione")
            '== Riempie tabella province  
            DaProvince.Fill(DsArchivi, "Province")
            '== Riempie tabella comuni 
            DaComuni.Fill(DsArchivi, "Comuni")
            '== Riempie tabella regioni 
            DaRegioni.Fill(DsArchivi, "Regioni")
            '== Riempie tabella DatiUtili preruolo
            DaDatiUtiliPreruolo.Fill(DsArchivi, "DatiUtiliPreruoloReligione")
            '== Riempie tabella date carriera
            DaDateCarriera.Fill(DsArchivi, "DateCarriera")
            '== Rempie tabella Motivazione 
            DaMotivazione.Fill(DsArchivi, "TabMotivazione")
            '== Riempie tabella servizi ruolo
            DaServiziRuolo.Fill(DsArchivi, "ServiziRuolo")
        Catch ex As Exception
            ' On failure the tables of this phase not yet filled stay empty, but the method still
            ' goes on to load TabMansione and recompute the derived columns.
            MostraErrore(ex, "Apre archivio stipendi, Comuni, Province")
        Finally
            CnArcDip.Close()
        End Try
        '== Legge tabella mansioni 
        Scc = "SELECT * FROM TabMansione "
        ' TabMansione is read over the CnArcStip connection but stored in DsArchivi beside the
        ' worker tables.
        Dim Comando9 As New OleDbCommand(Scc, CnArcStip)
        Dim DaMansione As New OleDbDataAdapter(Comando9)

        Try
            If CnArcStip.State = ConnectionState.Closed Then
                CnArcStip.Open()
            End If
            DaMansione.Fill(DsArchivi, "TabMansione")
        Catch ex As Exception
            MostraErrore(ex, "Apre archivio stipendi")
        Finally
            CnArcStip.Close()
        End Try
        ' An empty code gives an empty filter, so every pre-role service row of every worker is
        ' recomputed.
        AggiornaAnniMesiPreruolo("")
        ' Called without a code, so CodiceMotivazione and MesiUtili are rewritten for all
        ' useful-data rows just loaded.
        AggiornaMotivazioneDatiUtili()
        Return True
    End Function

    ''' <summary>
    ''' Copies the worker held in C_Anagrafe into a new row under CodiceDaSalvare. Cognome, Nome,
    ''' the pre-role years, months and days, and the calculation month and year are always written.
    ''' Optional fields are set only when they carry a value; otherwise they keep the row's column
    ''' defaults. Any exception, such as a type mismatch on a column, is shown, and False is
    ''' returned with the row possibly half filled. CodiceDaSalvare is only read, although it is
    ''' passed ByRef.
    ''' </summary>
    Friend Function CaricaDati(ByVal NuovaRiga As DataRow, ByRef CodiceDaSalvare As String) As Boolean
        Try

            NuovaRiga.Item("CodiceLavoratore") = CodiceDaSalvare
            NuovaRiga("Cognome") = C_Anagrafe.Cognome
            NuovaRiga("Nome") = C_Anagrafe.Nome
            NuovaRiga("AnniPreruolo") = C_Anagrafe.Carriera.AnniPreruolo
            NuovaRiga("MesiPreruolo") = C_Anagrafe.Carriera.MesiPreruolo
            NuovaRiga("GiorniPreruolo") = C_Anagrafe.Carriera.GiorniPreruolo
            NuovaRiga("MeseCalcolo") = C_Anagrafe.MeseCalcoloStipendio
            NuovaRiga("AnnoCalcolo") = C_Anagrafe.AnnoCalcoloStipendio
            ' A string compares greater than "" only when it is non-empty, so this test skips both
            ' empty strings and Nothing.
            If C_Anagrafe.CodiceComuneNasc > "" Then
                NuovaRiga("Codicecomunenasc") = C_Anagrafe.CodiceComuneNasc
            End If
            ' Birth dates on or before 1 January 1900 count as not entered and are left out of the
            ' row.
            If IsDate(C_Anagrafe.DataNascita) And C_Anagrafe.DataNascita > DateSerial(1900, 1, 1) Then
                NuovaRiga("DataNascita") = C_Anagrafe.DataNascita
            End If
            If C_Anagrafe.Sesso > "" Then
                NuovaRiga("Sesso") = C_Anagrafe.Sesso
            End If
            If C_Anagrafe.Domicilio > "" Then
                NuovaRiga("Domicilio") = C_Anagrafe.Domicilio
            End If
            If C_Anagrafe.CodiceFiscale > "" Then
                NuovaRiga("CodiceFiscale") = C_Anagrafe.CodiceFiscale
            End If
            If C_Anagrafe.CodiceComuneRes > "" Then
                NuovaRiga("Codicecomuneres") = C_Anagrafe.CodiceComuneRes
            End If
            ' 1 January 1900 marks an unset date here, so only other dates are copied.
            If C_Anagrafe.Carriera.DataImmissioneGiuridica <> #1/1/1900# Then
                NuovaRiga("DataImmissioneGiuridica") = CDate(C_Anagrafe.Carriera.DataImmissioneGiuridica)
            End If
            If C_Anagrafe.Carriera.DataImmissioneEconomica <> #1/1/1900# Then
                NuovaRiga("DataImmissioneEconomica") = CDate(C_Anagrafe.Carriera.DataImmissioneEconomica)
            End If
            ' A code of zero or less leaves CodiceMansioneImmissione at its default.
            If C_Anagrafe.Carriera.CodiceMansioneImmissione > 0 Then
                NuovaRiga("CodiceMansioneImmissione") = C_Anagrafe.Carriera.CodiceMansioneImmissione
            End If
        Catch ex As Exception
            MostraErrore(ex, "Salvataggio ")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Appends the fixed rows of DatiMesi, AnniScolastici, TipoNomina and TipoScuola to DsArchivi.
    ''' Nothing is cleared first, so a second call adds every row again or is stopped by whatever
    ''' constraints those tables have.
    ''' </summary>
    Public Sub InserisciDati()
        '== Inserisci nella tabella Mesi 
        '== Inserisce nella tabella degli anni ==
        '=== Crea un primo anno fittizio per il controllo dell'assegnazione 
        '=== della data anno scolastico 
        Dim NumeroRiga As Integer
        Dim Riga As DataRow
        ' Inserisco nella tabella dei Mesi
        For NumeroRiga = 1 To 14
            Riga = DsArchivi.Tables("DatiMesi").NewRow()
            Riga.Item("NumeroMese") = NumeroRiga
            If NumeroRiga < 13 Then
                ' MonthName uses the current culture, so the stored names follow the machine's
                ' language. StrConv with proper case capitalises the first letter, e.g. "gennaio"
                ' becomes "Gennaio".
                Dim NomeMese As String = MonthName(NumeroRiga, False).ToString
                Riga.Item("NomeMese") = StrConv(NomeMese, vbProperCase)
                Riga.Item("TipoCalcolo") = "M"
            ElseIf NumeroRiga = 13 Then
                Riga.Item("NomeMese") = "Tredicesima"
                Riga.Item("TipoCalcolo") = "T"
            ElseIf NumeroRiga = 14 Then
                Riga.Item("NomeMese") = "Quattordicesima"
                Riga.Item("TipoCalcolo") = "Q"
            End If
            DsArchivi.Tables("DatiMesi").Rows.Add(Riga)
        Next
        ' The first school year starts on 1 October 1970. 30 September 1971 minus one day gives an
        ' end of 29 September 1971, and each plain step shifts both dates by a year, e.g. 1
        ' October 1971 to 29 September 1972.
        Dim Datainizio As Date = DateSerial(1970, 10, 1)
        Dim DataFine As Date = DateSerial(1971, 9, 30)
        DataFine = DataFine.AddDays(-1)
        Dim AnnoStamp As String
        '== ora inizio e fine anno 
        Dim RigaAnni As DataRow
        Dim DataCor As Date = Date.Now
        '== Ora cambiato l'inserimento in data corrente + 10 anni 
        Do While Datainizio < DataCor.AddYears(10)
            AnnoStamp = Datainizio.Year.ToString.Trim & "/" & DataFine.Year.ToString.Trim
            RigaAnni = DsArchivi.AnniScolastici.NewRow
            With RigaAnni
                .Item("CodiceAnno") = Datainizio.Year.ToString.Trim
                .Item("Annoscolastico") = AnnoStamp
                .Item("DataInizio") = Datainizio
                .Item("DataFine") = DataFine
            End With
            DsArchivi.AnniScolastici.Rows.Add(RigaAnni)
            ' After the 1974 row the next year runs from 10 September 1975 to 9 September 1976,
            ' and after the 1984 row it runs from 1 September 1985 to 31 August 1986. The yearly
            ' step then repeats whichever pattern was set last, e.g. 1 September 1986 to 31 August
            ' 1987.
            If Datainizio.Year = 1974 Then
                '== Modifico per il 1974
                Datainizio = DateSerial(1975, 9, 10)
                DataFine = DateSerial(1976, 9, 9)
            ElseIf Datainizio.Year = 1984 Then
                '== Modifico per il 1984
                Datainizio = DateSerial(1985, 9, 1)
                DataFine = DateSerial(1986, 8, 31)
            Else
                Datainizio = Datainizio.AddYears(1)
                DataFine = DataFine.AddYears(1)
            End If
        Loop

        '== Inserisce nella tabella dei tipo nomina 
        Dim Serie() As String = {"IncAn", "SupTe", "SupFA"}
        ' Serie and Nomina are parallel arrays: the code at index i is paired with the label at
        ' index i, so both must keep the same length and order. Serie1 and Scuola below follow the
        ' same rule.
        Dim Nomina() As String = {"Incarico Annuale", "Suppl. Temporanea", "Suppl. Fino Fine Anno"}
        Dim NumeroNomine As Integer
        Dim RigaNomine As DataRow
        For NumeroNomine = 0 To Serie.Count - 1
            RigaNomine = DsArchivi.Tables("TipoNomina").NewRow()
            With RigaNomine
                .Item("CodiceTipoNomina") = Serie(NumeroNomine)
                .Item("Nomina") = Nomina(NumeroNomine)
            End With
            DsArchivi.Tables("TipoNomina").Rows.Add(RigaNomine)
        Next
        '== Inserisce nella tabella delle scuole 
        Dim Serie1() As String = {"ScuIn", "ScuEl", "ScuMe", "ScuSu"}
        Dim Scuola() As String = {"Scuola infanzia", "Scuola elementare ", "Scuola Media ", "Scuola Superiore "}
        Dim NumeroTipoScuola As Integer
        Dim RigaScuole As DataRow
        For NumeroTipoScuola = 0 To Serie1.Count - 1
            RigaScuole = DsArchivi.Tables("TipoScuola").NewRow()
            With RigaScuole
                .Item("CodiceTipoScuola") = Serie1(NumeroTipoScuola)
                .Item("Scuola") = Scuola(NumeroTipoScuola)
            End With
            DsArchivi.Tables("TipoScuola").Rows.Add(RigaScuole)
        Next
    End Sub
    ''' <summary>
    ''' Looks up a code in Comuni and returns its Comune, CAP and Sigla through the ByRef arguments.
    ''' It returns True only when exactly one row matches. Zero or several matches, or a code that
    ''' is not four characters long, leave the outputs unchanged and give False; an exception is
    ''' reported and also gives False.
    ''' </summary>
    Friend Function CercaComune(ByVal CodiceComune As String, ByRef NomeComune As String, ByRef CAP As String, ByRef Sigla As String) As Boolean
        CercaComune = False
        ' Codes of any length other than four are turned away before the table is touched.
        If CodiceComune = "" Or CodiceComune.Length <> 4 Then
            CercaComune = False
            Exit Function
        End If
        Try
            ' LIKE without wildcards acts as an equality test on the quoted code.
            Dim Filtro As String = " CodiceComune like '" & CodiceComune & "'"
            ' The filter is set on the table's shared DefaultView and stays there after return, so
            ' other users of that view see only the matched rows until the filter is changed.
            DsArchivi.Tables("Comuni").DefaultView.RowFilter = Filtro
            If DsArchivi.Tables("Comuni").DefaultView.Count <> 1 Then
                Return False
            End If
            ' Values are read through ToString, so a DBNull CAP or Sigla comes back as an empty
            ' string.
            CAP = DsArchivi.Tables("Comuni").DefaultView(0)("CAP").ToString
            Sigla = DsArchivi.Tables("Comuni").DefaultView(0)("Sigla").ToString
            NomeComune = DsArchivi.Tables("Comuni").DefaultView(0)("Comune").ToString
            CercaComune = True
        Catch ex As Exception
            MostraErrore(ex, "Cerca Comune")
        End Try
    End Function


    '== Trova l'anno per la data richiesta nella chiamata del programma.
    '== le due date, oltre alla data passata, sono opzionali e potranno essere omesse nella chiamata
    Friend Function TrovaAnnoPerData(ByVal DataCor As Date, _
                              Optional ByRef Datainizio As Date = #12:00:00 AM#, _
                              Optional ByRef DataFine As Date = #12:00:00 AM#, _
                              Optional ByRef CodiceAnno As Integer = 0, _
                              Optional ByRef AnnoScolastico As String = "") As Boolean

        '=== Trovo il codice per la data da chiamata
        '=== Classe che calcola l'anno scolastico in base alla data richiesta 
        '... Uso Dsarchivi perchè la data di questa funzione non è data dedotta può essere per 
        '... determinare un anno scolastico anche precedente ai dati utili 
        Dim Query = " DataInizio <= #" & DataCor.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and DataFine >= #" & DataCor.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        '=== Controllo la tabella AnniScolastici non la tabella TabellaAnniScolastici che è il 
        '=== risultato di questa funzione e se già presente nasconderebbe l'errore intenzionale
        Dim RigaTrovata() As DataRow = DsArchivi.Tables("AnniScolastici").Select(Query)
        ' The filter needs # date literals in invariant month/day/year form whatever the user's
        ' culture, e.g. 5 March 2020 becomes #3/05/2020#, and any time of day in DataCor is
        ' dropped. If several rows match, the first row returned by Select supplies the outputs.
        ' No match leaves every ByRef output untouched and returns False. Example: 15 March 1980
        ' falls in 1 October 1979 to 29 September 1980, giving CodiceAnno 1979 and "1979/1980".
        If RigaTrovata.Length > 0 Then
            CodiceAnno = RigaTrovata(0)("CodiceAnno")
            Datainizio = RigaTrovata(0)("Datainizio")
            DataFine = RigaTrovata(0)("DataFine")
            AnnoScolastico = RigaTrovata(0)("Annoscolastico")
            Return True
        End If
        Return False
    End Function


    '== Trova l'anno per il codice richiesto nella chiamata del programma.
    '== le altre date, oltre al codice passato, sono opzionali e potranno essere omesse nella chiamata
    Friend Function TrovaAnnoPerCodice(ByVal Codice As Integer, _
                              Optional ByRef Datainizio As Date = #12:00:00 AM#, _
                              Optional ByRef DataFine As Date = #12:00:00 AM#, _
                              Optional ByRef Annoscolastico As String = "") As Boolean

        '=== Trovo il codice per la data da chiamata
        '=== Classe che calcola l'anno scolastico in base alla data richiesta 
        '... Uso Dsarchivi perchè la data di questa funzione non è data dedotta può essere per 
        '... determinare un anno scolastico anche precedente ai dati utili 
        Dim Query = " Codiceanno = '" & Codice & "'"
        '=== Controllo la tabella AnniScolastici non la tabella TabellaAnniScolastici che è il 
        '=== risultato di questa funzione e se già presente nasconderebbe l'errore intenzionale
        Dim RigaTrovata() As DataRow = DsArchivi.Tables("AnniScolastici").Select(Query)
        ' CodiceAnno is the starting year of the school year, so 1985 gives 1 September 1985 to 31
        ' August 1986 and "1985/1986". With no match the ByRef outputs are unchanged and False is
        ' returned.
        If RigaTrovata.Length > 0 Then
            Datainizio = RigaTrovata(0)("Datainizio")
            DataFine = RigaTrovata(0)("DataFine")
            Annoscolastico = RigaTrovata(0)("Annoscolastico")
            Return True
        End If
        Return False
    End Function

    '== Aggiorna la tabella degli anni scolastici di filtro 
    Friend Sub AggiornaAnniScolasticiFiltro(ByVal CodiceDipende As String)
        ' Rebuilds TabAnniFiltro with one row per pre-role service of the worker. Each row holds
        ' the school year in which that service's end date falls. A service whose end date lies in
        ' no generated year adds nothing.
        Try
            ' Clearing first makes the table reflect only the worker passed in.
            TabAnniFiltro.Clear()
            Dim RigaCor As DataRow
            Dim RigheCor() As DataRow = DsArchivi.Tables("Servizipreruoloreligione").Select("codicelavoratore = '" & CodiceDipende & "'")
            For Each RigaCor In RigheCor
                Try
                    ' Only the end date picks the year, so a service spanning two school years is
                    ' listed under the year of its end. A DBNull end date raises on conversion and
                    ' stops the whole loop through the outer handler.
                    Dim DataCor As Date = RigaCor("DataFine")
                    '= La datafine mi da l'anno 
                    Dim Query As String = " DataInizio <= #" & DataCor.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) &
                    "# and DataFine >= #" & DataCor.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
                    Dim Selezione() As DataRow = DsArchivi.Tables("AnniScolastici").Select(Query)
                    If Selezione.Length > 0 Then
                        '== I due anni scolastici anche quelli non validi come preruolo
                        '== Li escludo magari per il periodo mi è più utile verificare 
                        '== Se si intersecano anche se non c'è punteggio fare il calcolo dei giorni
                        Dim NuovaRiga As DataRow = TabAnniFiltro.NewRow
                        '== Trovo l'anno di competenza delle due date e stabilisco i giorni in tale anno 
                        NuovaRiga("CodiceAnno") = Selezione(0)("CodiceAnno")
                        NuovaRiga("AnnoScolastico") = Selezione(0)("AnnoScolastico")
                        NuovaRiga("Datainizio") = Selezione(0)("Datainizio")
                        NuovaRiga("DataFine") = Selezione(0)("DataFine")
                        ' A ConstraintException from Add, such as a row rejected by a constraint
                        ' of TabAnniFiltro, is swallowed so the remaining services are still
                        ' processed.
                        TabAnniFiltro.Rows.Add(NuovaRiga)
                    End If
                Catch ex As ConstraintException

                End Try
            Next
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Filtro Anni")
        End Try
    End Sub

    '== Aggiorno tutti i campi anni e mesi preruolo nelle date in dettaglio 
    Friend Sub AggiornaAnniMesiPreruolo(ByVal CodiceDipende As String)
        Dim Scelta As String = ""
        ' Codes of five or more characters restrict the update to one worker. Anything shorter,
        ' including "", leaves the filter empty, and Select then returns every row.
        If CodiceDipende.Length > 4 Then
            Scelta = "Codicelavoratore = '" & CodiceDipende & "'"
        End If
        Try
            Dim NumeroRighe As Integer
            Dim DataFine, DataInizio As Date
            Dim Giorni, Anni, Mesi As Integer
            Dim Bisestile As Integer
            Dim RigaCor As DataRow
            ' A row whose DataInizio or DataFine is DBNull raises on conversion and ends the loop;
            ' the error is reported and later rows keep their old values.
            Dim Righeanagrafica() As DataRow = DsArchivi.Tables("Servizipreruoloreligione").Select(Scelta)
            For NumeroRighe = 0 To Righeanagrafica.Length - 1
                RigaCor = Righeanagrafica(NumeroRighe)
                ' The counters and the leap-year value are reset for each row before being handed
                ' to CalcDiffDate, whose results are then written back into that row.
                Anni = 0 : Giorni = 0 : Mesi = 0
                DataInizio = RigaCor("DataInizio")
                DataFine = RigaCor("DataFine")
                Bisestile = 0
                ' One day is added to the end so the last day of service is included, e.g. a
                ' service from 1 to 30 September is measured up to 1 October.
                VBGenerali.CalcDiffDate(DataInizio, DataFine.AddDays(1), Anni, Mesi, Giorni, Bisestile)
                RigaCor("Anni") = Anni
                RigaCor("Mesi") = Mesi
                RigaCor("Giorni") = Giorni
            Next
        Catch ex As Exception
            MostraErrore(ex, "Calcola Mesi Preruolo")
        End Try
    End Sub

    ''' <summary>
    ''' Finds when the worker first had PossessoTitolo. A date in DateCarriera under motivation 171
    ''' (172 for mansione 22) is taken first and marks Fornita "F". Then the earliest useful-data
    ''' year flagged PossessoTitolo gives 1 September of that year, which replaces the date if
    ''' earlier and sets Fornita to "C". The result is False when neither source has data or a
    ''' lookup raises, and True otherwise.
    ''' </summary>
    Friend Function TrovaDataInizioPossessoTitolo(ByVal CodiceDipende As String, ByVal CodiceMansione As Integer, _
                                           ByRef DataTitolo As Date, ByRef Fornita As String) As Boolean
        '== Data inizio possesso titolo
        TrovaDataInizioPossessoTitolo = True
        Dim MotivazionePrevl As Integer = 171
        ' 1 January 3000 starts as a date later than any real one, so a computed date always wins
        ' the comparison below when nothing was provided.
        DataTitolo = DateSerial(3000, 1, 1)
        If CodiceMansione = 22 Then MotivazionePrevl = 172
        Fornita = "N"
        Try
            Dim Rigacorr() As DataRow = _
                  DsArchivi.DateCarriera.Select("CodiceLavoratore like '" & CodiceDipende & _
                                                "' and CodiceMotivazione = '" & MotivazionePrevl & _
                                               "'")
            ' Only the first matching career row is used, and its date is also stored on
            ' C_Anagrafe as the provided value.
            If Rigacorr.Length > 0 Then
                DataTitolo = Rigacorr(0)("DataCorrente")
                C_Anagrafe.Carriera.DataInizioPossessoTitoloFornita = DataTitolo
                Fornita = "F"
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova Data Titolo")
            Return False
        End Try
        Try
            Dim RigheCor() As DataRow = DsArchivi.DatiUtiliPreruoloReligione.Select( _
                                       "CodiceLavoratore like '" & CodiceDipende & _
                                       "' and Possessotitolo = 'TRUE'" _
                                       , "CodiceAnno ASC")

            If RigheCor.Length > 0 Then
                ' Example: a first flagged year of 2003 gives 1 September 2003. Against a provided
                ' 15 March 2005 that date is earlier and becomes DataTitolo. Fornita turns to "C"
                ' even when a provided date is kept because it is earlier.
                Dim AnnoTitolo As Integer = Int(RigheCor(0)("CodiceAnno").ToString)
                Dim DataTit As Date = DateSerial(AnnoTitolo, 9, 1)
                If DataTit < DataTitolo Then
                    DataTitolo = DataTit
                End If
                C_Anagrafe.Carriera.DataInizioPossessoTitoloRilevata = DataTit
                Fornita = "C"
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova Data Titolo")
            Return False
        End Try
        ' With Fornita still "N" neither source was found; otherwise the function ends with the
        ' True set at its start.
        If Fornita = "N" Then Return False
    End Function

    ''' <summary>
    ''' Recomputes CodiceMotivazione and MesiUtili for the useful-data rows of one worker, or of all
    ''' workers when Codice is empty. A failure on one row is reported and the loop moves to the
    ''' next row; False comes back only when the Select itself raises.
    ''' </summary>
    Friend Function AggiornaMotivazioneDatiUtili(Optional ByRef Codice As String = "") As Boolean
        Dim Scelta As String = ""
        If Codice > "" Then
            Scelta = "CodiceLavoratore = '" & Codice & "'"
        End If
        Dim RigaCor As DataRow
        Try
            Dim Righeanagrafica() As DataRow = DsArchivi.Tables("DatiutiliPreruoloReligione").Select(Scelta)
            For Each RigaCor In Righeanagrafica
                Try
                    AggiornaMotivazioneRigaDatiUtili(RigaCor)
                Catch ex As Exception
                    MostraErrore(ex, "Aggiorna Filtro Anni")
                End Try
            Next
        Catch ex As Exception
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Sets CodiceMotivazione and MesiUtili on one useful-data row from C_validoCarriera and
    ''' PossessoTitolo. A DBNull in Giorni, C_validoCarriera or CodiceAnno makes the conversion fail
    ''' before anything is written, and the error is reported.
    ''' </summary>
    Function AggiornaMotivazioneRigaDatiUtili(ByVal RigaCor As DataRow) As Boolean
        Try
            Dim Giorni As Integer = RigaCor("Giorni")
            Dim PossessoTitolo As Boolean = RigaCor("C_validoCarriera")
            Dim CodiceAnno As Integer = RigaCor("CodiceAnno")
            ' Valid years get 120 with 12 months, except 2012 and 2013, which get 123 with 4 and 8
            ' months. Years that are not valid get 0 months, with 122 when PossessoTitolo is False
            ' and 121 when it is True.
            If RigaCor("C_validoCarriera") = True Then
                ' Example: a valid 2012 row adds 4 useful months and a valid 2013 row adds 8, so
                ' the two years together add 12, the same as one ordinary valid year.
                If CodiceAnno = 2012 Then
                    RigaCor("CodiceMotivazione") = 123
                    RigaCor("MesiUtili") = 4
                ElseIf CodiceAnno = 2013 Then
                    RigaCor("CodiceMotivazione") = 123
                    RigaCor("MesiUtili") = 8
                Else
                    RigaCor("CodiceMotivazione") = 120
                    RigaCor("MesiUtili") = 12
                End If
            Else
                '== Controllo le due motivazioni 121 e 122
                RigaCor("MesiUtili") = 0
                '== Controllo prima se manca il possesso del titolo 
                If RigaCor("PossessoTitolo") = False Then
                    RigaCor("CodiceMotivazione") = 122
                Else
                    RigaCor("CodiceMotivazione") = 121
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Filtro Anni")
        End Try
    End Function

    ''' <summary>
    ''' Valuta i mesi preruolo validi tranne che per gli anni scolastici di inizio e fine preruolo
    ''' </summary>
    ''' <param name="Codice">Codice del dipendente</param>
    ''' <param name="AnniValidi">Numero anni validi per il preruolo</param>
    ''' <param name="MesiValidi">Numerò mesi validi per il preruolo</param>
    ''' <param name="DataInizio">Data di inizio preruolo per validare il primo ed eventualmente l'ultimo anno scolastico</param>
    ''' <param name="DataFine">Data fine preruolo per validare il primo ed eventualmente l'ultimo anno scolastico</param>
    Friend Function ValutaMesiValidiPreruolo(ByVal Codice As String, ByRef AnniValidi As Integer, ByRef MesiValidi As Integer, _
                                         Optional ByRef DataInizio As Date = #1/1/1900#, Optional ByRef DataFine As Date = #1/1/2100#) As Boolean
        ' Sums MesiUtili over the worker's valid useful-data rows sorted by year. It skips the
        ' rows up to the school year containing DataInizio and the rows from the school year
        ' containing DataFine onward. Example: rows 2010 to 2014 with 12, 12, 4, 8 and 12 months,
        ' DataInizio in 2010/2011 and DataFine in 2014/2015 leave indexes 1 to 3, so 12 + 4 + 8 =
        ' 24 months, returned as 2 years and 0 months.
        AnniValidi = 0
        MesiValidi = 0
        Dim DataIniziale, DataFinale As Integer
        ' The view must hold at least one valid row, because the first and last years are read
        ' from it before any check.
        Dim DvCalcolo As New DataView(DsArchivi.Tables("DatiUtiliPreruoloReligione"))
        DvCalcolo.RowFilter = "codicelavoratore = '" & Codice & "' and C_validocarriera = True"
        DvCalcolo.Sort = "CodiceAnno ASC"
        Dim InizioFinale As Integer
        Dim FineIniziale As Integer = 0
        ' Without a matching end year the range runs to the last row, and without a matching start
        ' year it starts at row 0. The 1900 and 2100 defaults match no generated year, so every
        ' row is kept.
        InizioFinale = DvCalcolo.Count - 1

        DataIniziale = CInt(DvCalcolo(0)("CodiceAnno"))
        DataFinale = CInt(DvCalcolo(DvCalcolo.Count - 1)("CodiceAnno"))
        Dim DataCor As Date = CDate(DataFine.ToString)
        Dim RigaTrovata As Integer
        Dim CalcolaUltimoAnno As Boolean = False
        Dim DInizio As Date = #12:00:00 AM#
        Dim DFine As Date = #12:00:00 AM#
        Dim AnnoScolastico As String = ""
        ' TrovaAnnoPerData writes the year it finds straight into DataFinale through its ByRef
        ' parameter, replacing the last year read above.
        If TrovaAnnoPerData(DataCor, DInizio, DFine, DataFinale, AnnoScolastico) Then
            ' Find searches the view's sort key, CodiceAnno, and returns the row index, or -1 when
            ' that year has no valid row; -1 keeps the default end.
            RigaTrovata = DvCalcolo.Find(DataFinale)
            If RigaTrovata >= 0 Then
                InizioFinale = RigaTrovata - 1
            End If
        End If
        DataCor = CDate(DataInizio.ToString)
        DFine = #12:00:00 AM#
        DInizio = #12:00:00 AM#
        AnnoScolastico = ""
        If TrovaAnnoPerData(DataCor, DFine, DInizio, DataIniziale, AnnoScolastico) Then
            RigaTrovata = DvCalcolo.Find(DataIniziale)
            If RigaTrovata >= 0 Then
                FineIniziale = RigaTrovata + 1
            End If
        End If
        ' When the start index passes the end index, for example when both dates fall in the same
        ' or adjacent years, the loop does not run and the result is zero.
        For i As Integer = FineIniziale To InizioFinale
            MesiValidi = MesiValidi + DvCalcolo(i)("Mesiutili")
        Next
        ' Integer division and Mod split the total, e.g. 30 months give 2 years and 6 months.
        AnniValidi = CInt(MesiValidi \ 12)
        MesiValidi = MesiValidi Mod 12
        Return True
    End Function

    ''' <summary>
    ''' Counts the current worker's valid useful-data rows, one year per row whatever its MesiUtili.
    ''' If DataFine falls in a generated school year, only rows with an earlier CodiceAnno are
    ''' counted; otherwise, as with the 2100 default, every valid row counts.
    ''' </summary>
    Friend Function NumeroAnniPreruoloValidi(Optional ByRef DataInizio As Date = #1/1/1900#, _
                                                    Optional ByRef DataFine As Date = #1/1/2100#) As Integer
        '== inserisco un anno vecchio 
        Dim DataIniziale As Integer = 1900
        Dim Query As String = ""
        Dim DataCor As Date = CDate(DataFine.ToString)
        Dim Dfine As Date
        Dim Dinizio As Date
        ' DataIniziale starts at 1900 and is overwritten with the starting year of the school year
        ' containing DataFine, e.g. 1 March 2000 gives 1999.
        If Not TrovaAnnoPerData(DataCor, Dinizio, Dfine, DataIniziale) Then
            Query = "codicelavoratore = '" & C_Anagrafe.CodiceDipende & "' and C_validocarriera = True"
            Dim RowsIn() = DsArchivi.Tables("DatiUtiliPreruoloReligione").Select(Query)
            If RowsIn.Length > 0 Then
                Return RowsIn.Length
            End If
            Return 0
        End If
        Dim DataF As Integer = CInt(DataIniziale.ToString)
        If TrovaAnnoPerCodice(DataF, Dinizio, Dfine) Then
            ' The year just found always exists as a code, so this branch sets the count. The
            ' quoted four-digit year keeps only earlier school years: with 1999, a 1998 row counts
            ' and a 1999 row does not.
            Query = "codicelavoratore = '" & C_Anagrafe.CodiceDipende & "' and C_validocarriera = True and Codiceanno < '" & DataIniziale & "'"
            Dim RowsIn() = DsArchivi.Tables("DatiutiliPreruoloReligione").Select(Query)
            If RowsIn.Length > 0 Then
                Return RowsIn.Length
            End If
            Return 0
        End If
        Return 0
    End Function

    '== Calcola Data Inizio Titolo 
    Friend Function DataInizialePossessotitolo(ByVal Codice As String) As Date
        ' Returns C_DataInizio of the earliest year, by CodiceAnno, flagged PossessoTitolo for the
        ' worker. No such row, or any error such as a DBNull date, gives #12:00:00 AM#, the
        ' minimum Date value, which stands for not found.
        Try
            Dim Dv As DataView = _
                      New DataView(DsArchivi.Tables("DatiUtiliPreruoloReligione"))
            Dim scelta = "codicelavoratore = '" & Codice & "' and PossessoTitolo = True"
            Dv.RowFilter = scelta
            If Dv.Count > 0 Then
                Dv.Sort = "CodiceAnno ASC"
                DataInizialePossessotitolo = CDate(Dv(0)("C_DataInizio"))
            Else
                DataInizialePossessotitolo = #12:00:00 AM#
            End If
        Catch ex As Exception
            DataInizialePossessotitolo = #12:00:00 AM#
        End Try
    End Function

    ''' <summary>
    ''' Acts only when DsArchivi has added or modified rows and also reports row errors. In every
    ''' other case it returns True without touching the data set; exceptions are reported and also
    ''' end in True.
    ''' </summary>
    Friend Function ControllaValoriCambiatiTabella() As Boolean
        Try
            ' Determine whether there are changes in the DataSet.
            If DsArchivi.HasChanges(DataRowState.Added Or DataRowState.Modified) And _
            DsArchivi.HasErrors Then
                ' Get the DataSet changes.
                Dim dataSetChanges As DataSet = DsArchivi.GetChanges( _
                  DataRowState.Added Or DataRowState.Modified)
                ' Iterate through the collection of tables in the DataSet.
                For Each table As DataTable In dataSetChanges.Tables
                    ' Test whether the yable has errors.
                    If table.HasErrors Then
                        For Each row As DataRow In table.Rows
                            If CInt(row("Item", DataRowVersion.Current)) > 100 Then
                                row.RejectChanges()
                                row.ClearErrors()
                            End If
                        Next
                    End If
                Next
                dataSetChanges.Tables("Items").Columns.Add( _
                  New DataColumn("newColumn"))
                '== Riesamina le modifiche dello stesso dataset prima di attivare il merging 
                DsArchivi.Merge(dataSetChanges, False, MissingSchemaAction.Add)
                Return True
            End If
        Catch ex As Exception
            MostraErrore(ex, "Controlla Valori Cambiati")
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Copies each row of DataTab into the DsArchivi table named NomeTabella through
    ''' RipristinaRigaTabella. It stops and returns False at the first row that cannot be added, and
    ''' rows copied before it stay in the target table.
    ''' </summary>
    Friend Function RipristinaTabella(ByVal DataTab As DataTable, ByVal NomeTabella As String) As Boolean
        Try
            For Each RigaTab As DataRow In DataTab.Rows
                Try
                    If Not RipristinaRigaTabella(RigaTab, NomeTabella) Then
                        Return False
                    End If
                Catch ex As Exception
                    Console.Write(ex)
                    MostraErrore(ex, "Attenzione")
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical, "Errore Generale ")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Builds a new row for the named DsArchivi table and copies values column by column, matched
    ''' by the source column name. A column the target lacks, or a value it rejects, is written to
    ''' the console and skipped, so the row is added with whatever could be copied. Rows enter with
    ''' state Added. False is returned when the table name is unknown or Add fails, for example on a
    ''' key clash.
    ''' </summary>
    Friend Function RipristinaRigaTabella(ByVal RigaTab As DataRow, ByVal NomeTabella As String) As Boolean
        Dim NumeroCampi As Integer
        Dim RigaNew As DataRow
        Dim NumeroIimpostato As Integer
        Dim Campo As String
        Try
            ' The For bound below is inclusive, so the last index is the count minus one: a
            ' five-column source gives 4.
            NumeroCampi = RigaTab.Table.Columns.Count - 1
            Try
                RigaNew = DsArchivi.Tables(NomeTabella).NewRow()
                For NumeroIimpostato = 0 To NumeroCampi
                    Campo = RigaTab.Table.Columns(NumeroIimpostato).ColumnName.ToString
                    Try
                        RigaNew(Campo) = RigaTab.Item(NumeroIimpostato)
                    Catch ex As Exception
                        Console.Write(ex)
                    End Try
                Next
                DsArchivi.Tables(NomeTabella).Rows.Add(RigaNew)
            Catch ex As Exception
                Console.Write(ex)
                Return False
            End Try
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Critical, "Errore Generale ")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Replaces the current worker's useful-data rows, in DsArchivi and in the database, with the
    ''' per-year totals in DsCalcoli.AnniPreruoloReligioneTotale. Totals are computed first when
    ''' missing, the worker is saved if not yet stored, and existing rows are deleted only after the
    ''' user confirms. Each new row is then inserted and sent on its own. Returns False on missing
    ''' data, on refusal, or on a failure while deleting.
    ''' </summary>
    Friend Function InserisciInDatiUtili() As Boolean
        Try
            ' An empty totals table triggers a fresh calculation, and both result tables are
            ' cleared first so old detail rows cannot mix with the new totals.
            If DsCalcoli.AnniPreruoloReligioneTotale.Rows.Count = 0 Then
                Dim Prima As New ClsPreruoloDocReligione
                DsCalcoli.AnniPreruoloReligione.Clear()
                DsCalcoli.AnniPreruoloReligioneTotale.Clear()
                '== Per la normalizzazione del valore
                If Not Prima.ValutaAnniPreruoloReligione(C_Anagrafe.CodiceDipende) Then
                    MsgBox("Errore: Dati preruolo non presente", MsgBoxStyle.Critical, "Attenzione")
                    Return False
                End If
            End If
            ' Checked again after the calculation, so saving never goes on with an empty totals
            ' table.
            If DsCalcoli.Tables("AnniPreruoloReligioneTotale").Rows.Count = 0 Then
                MsgBox("Impossibile memorizzare dati mancanti", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            If C_Anagrafe.CodiceDipende = "" Then
                MsgBox("Impossibile memorizzare fornire il codice del dipendente", MsgBoxStyle.Critical, "Attenzione")
                Return False
            End If
            Dim Codice As String = C_Anagrafe.CodiceDipende
            '== Ricerca alla partenza se il dato è già presente 
            If Not ControllaMemorizzazioneCodice(Codice) Then
                ' The worker record is saved before any useful-data row for it is written.
                Call SalvaDipende(Codice, "", 0)
            End If
            ' LIKE without wildcards matches the code exactly, so only this worker's rows are
            ' selected.
            Dim Query As String = "CodiceLavoratore like '" & Codice & "'"
            Dim RowsDel() = DsArchivi.Tables("DatiutiliPreruoloReligione").Select(Query)
            If RowsDel.Length > 0 Then
                Dim Risposta As Integer
                Dim ValoreInserito As String = "Dato presente in memoria," & vbCrLf & _
                                               " la memorizzazione cancella tutti i dati memorizzati" & vbCrLf & _
                                                "Proseguo?"
                '== Se esistono già dati memorizzati cancello prima i dati presenti 
                Risposta = MsgBox(ValoreInserito, MsgBoxStyle.YesNo, "Attenzione")
                ' Any answer other than Yes leaves the existing rows untouched and returns False.
                If Risposta <> vbYes Then
                    MsgBox("Inserimento annullato", MsgBoxStyle.Information, "Attenzione")
                    Return False
                End If
                Dim RigaDel As DataRow
                ' Delete only marks rows as Deleted. The Update below sends the deletes to the
                ' database, and AcceptChanges then drops the rows from memory.
                For Each RigaDel In DsArchivi.Tables("DatiUtiliPreruoloReligione").Select(Query)
                    RigaDel.Delete()
                Next
                Try
                    If CnArcDip.State = ConnectionState.Closed Then
                        CnArcDip.Open()
                    End If
                    ' If the delete fails, the method returns before inserting, and the rows stay
                    ' marked Deleted in DsArchivi.
                    DaDatiUtiliPreruolo.Update(DsArchivi, "DatiUtiliPreRuoloreligione")
                Catch ex As DuplicateNameException
                    MostraErrore(ex, "")
                    Return False
                Catch ex As Exception
                    MostraErrore(ex, "")
                    Return False
                Finally
                    CnArcDip.Close()
                End Try
                DsArchivi.Tables("DatiUtiliPreruoloreligione").AcceptChanges()
            End If
            '== Ora inserisco tutti i dati aggiuntivi 
            Try
                If CnArcDip.State = ConnectionState.Closed Then
                    CnArcDip.Open()
                End If
                ' The connection stays open for the whole loop, so each per-row Update reuses it.
                For Each RigaCor As DataRow In DsCalcoli.Tables("AnnipreruoloReligioneTotale").Rows
                    Try
                        Dim RigaDati As DataRow = DsArchivi.Tables("DatiUtiliPreruoloReligione").NewRow
                        RigaDati("CodiceLavoratore") = RigaCor("CodiceLavoratore")
                        RigaDati("CodiceAnno") = RigaCor("CodiceAnno")
                        RigaDati("CodiceMansione") = RigaCor("CodiceMansione")
                        ' Every inserted row starts with motivation 100, whatever its validity.
                        RigaDati("Codicemotivazione") = 100
                        RigaDati("Giorni") = RigaCor("Giorni")
                        RigaDati("OrarioSvolto") = RigaCor("OrarioSvolto")
                        RigaDati("PossessoTitolo") = RigaCor("PossessoTitolo")
                        ' More than 180 days marks the year valid, so 181 days qualifies and 180
                        ' does not; otherwise ValidoCarriera keeps its column default.
                        If RigaCor("Giorni") > 180 Then
                            RigaDati("ValidoCarriera") = True
                        End If
                        '== Al momento inserisco anche quelli non validi 
                        DsArchivi.Tables("DatiUtiliPreruoloReligione").Rows.Add(RigaDati)
                        ' Each row is sent to the database on its own, so an error is reported for
                        ' that row, which is taken back out of memory, and the loop goes on with
                        ' the next.
                        DaDatiUtiliPreruolo.Update(DsArchivi, "DatiUtiliPreruoloReligione")
                    Catch ex As DuplicateNameException
                        MostraErrore(ex, "")
                        DsArchivi.Tables("DatiUtiliPreruoloReligione").RejectChanges()
                    Catch ex As Exception
                        MostraErrore(ex, "")
                        DsArchivi.Tables("DatiUtiliPreruoloReligione").RejectChanges()
                    End Try
                    ' Accepting after every row resets the row states, so a RejectChanges on the
                    ' next row undoes only that row.
                    DsArchivi.Tables("DatiUtiliPreruoloreligione").AcceptChanges()
                Next
            Catch ex As Exception
                MostraErrore(ex, "Inserisce in dati utili")
                Return False
            Finally
                CnArcDip.Close()
            End Try
        Catch ex As Exception
            MostraErrore(ex, "Inserisce in dati utili")
            Return False
        End Try
        Return True
    End Function

End Module
