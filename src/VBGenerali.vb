' Shared helpers for a Windows Forms program. They cover unit scaling, choosing the print number
' format from the global euro flag, and error messages. They compute date spans: calendar-aware
' ones in CalcDiffDate and DiffDate, and 360-day splits in DividiGiorni and DividiMesi. They also
' guard against a second running instance, build OleDb commands, format label text, check files
' and validate date strings. The routines share module-level globals such as FlagImportiInEuro,
' DatoFormat, Sep, SepC, CartellaArchivi and C_Anagrafe. When OnRowUpdated is attached to an
' adapter, it stores each failed row's message in RowError, which CheckForErrors then reports
' after an update.
Imports System.Data
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports CarDocRel.VbAvvioCarriera


Module VBGenerali

    Friend Function TrasformainMillimetri(ByRef Numero As Single) _
                   As Single
        ' Divides by 3.9, the exact inverse of TrasformainCentPollici, so converting one way and
        ' back returns the starting value up to Single rounding.
        Return CSng(Numero / 3.9)
    End Function
    Friend Function TrasformainCentPollici(ByRef Numero As Single) _
                   As Single
        Return CSng(Numero * 3.9)
    End Function
    Friend Sub AggiornaFormatoStampa(ByVal DataCalcoli As Date)
        ' Writes the global DatoFormat used for printed amounts; flag values other than 0 to 3
        ' leave the previous format in place.
        Select Case FlagImportiInEuro
            Case 0, 3
                ' For flags 0 and 3 the calculation date decides: up to and including 31/12/2001
                ' amounts print as whole numbers, after it with two decimals.
                If #12/31/2001# >= DataCalcoli Then
                    DatoFormat = "###,###,###,###"
                Else
                    DatoFormat = "###,###,###.#0"
                End If
            Case 1
                DatoFormat = "###,###,###,###"
            Case 2
                DatoFormat = "###,###,###.#0"
        End Select
    End Sub
    Friend Sub ShowError()
        System.Windows.Forms.Cursor.Current = _
        System.Windows.Forms.Cursors.Default
        Dim A As String


        A = "Si è verificato il seguente errore:" & vbTab & vbCr & vbCr
        ' Uses the legacy Err object, so the descriptive text appears only when a runtime error is
        ' still recorded with a positive number.
        If Err.Number > 0 Then
            A = A & ErrorToString() & vbCr
        End If
        A = A & "Numero: " & Err.Number
        Beep()
        MsgBox(A)
    End Sub
    Public Sub MostraErrore(ByVal ex As Exception, ByVal Posizione As String)

        Dim Errore As String = ""
        ' An empty location string falls back to a generic heading; the dialog title comes from
        ' the global RegApplicazione.
        If Posizione = "" Then
            Errore = "Errore Generico "
        Else
            Errore = Posizione
        End If

        MsgBox(Errore & vbCrLf & "ERRORE: " & ex.Message, MsgBoxStyle.Critical, RegApplicazione)

    End Sub
    Friend Function CalcDiffDate(ByVal Data1 As Date, ByVal Data2 As Date,
                            ByRef Anni As Integer, ByRef Mesi As Integer,
                            ByRef Giorni As Integer, _
                             Optional ByRef Giornitotali As Integer = 0 _
                         ) As Boolean
        Dim Data1tr As Date
        Dim Data2tr As Date
        Dim DataC1 As Date
        Dim DataC2 As Date
        Dim TotM As Long
        Dim TotG As Long

        Data1tr = Data1
        Data2tr = Data2
        'controllare chi è la prima data lo metto con ius posseduto
        If Data2 < Data1 Then
            Data1tr = Data2
            Data2tr = Data1
        End If

        'calcolo i mesi approssimati
        TotM = DateDiff("m", Data1tr.AddDays(-Data1tr.Day + 1),
                        Data2tr.AddDays(-Data1tr.Day + 1))
        ' AddMonths clamps to the month's last day, so a start on the 31st can land on an earlier
        ' day here, and the day count below starts from that clamped date.
        DataC1 = Data1tr.AddMonths(TotM)
        'calc dei gg rimasti
        TotG = DateDiff("d", DataC1.AddDays(-DataC1.Day + 1),
                        Data2tr.AddDays(-DataC1.Day + 1))

        ' The total treats every month as 30 days; in the example 13*30+23 = 413, with Anni 1,
        ' Mesi 1 and Giorni 23.
        Giornitotali = CInt(TotM * 30 + TotG)

        Anni = CInt(TotM \ 12)
        Mesi = CInt(TotM Mod 12)

        Giorni = CInt(TotG)
        Return True

    End Function
    Friend Sub DiffDate(ByVal DataInizio As Date, ByVal DataFine As Date,
                            ByRef Anno As Integer, ByRef Mese As Integer,
                            ByRef Giorno As Integer, _
                                Optional ByVal Stato As Integer = 0
    )
        ' Every normal path leaves through Exit Sub before the ERR_Diffdate label, so the handler
        ' runs only after a runtime error.
        On Error GoTo ERR_Diffdate

        Anno = 0
        Mese = 0
        Giorno = 0

        Dim pass_AA As String
        Dim pass_GG As Integer
        Dim pass_MM As Integer
        Dim anno1 As Integer
        Dim anno2 As Integer
        Dim data_tmp2 As Date
        Dim ant As Date
        Dim dat_finale As Date
        Dim segno As Integer
        Dim pass_GG2 As Integer
        Dim pass_MM2 As Integer
        Dim delta_anni As Integer
        Dim delta_mesi1 As Integer
        Dim delta_mesi As Integer

        ' Reversed dates are swapped and every output is multiplied by segno = -1 at the end.
        ' Equal dates count as one day.
        If DataFine < DataInizio Then
            ant = DataFine : data_tmp2 = DataInizio
            segno = -1
        ElseIf DataFine = DataInizio Then
            Giorno = 1
            Exit Sub
        Else
            ant = DataInizio
            data_tmp2 = DataFine
            segno = 1
        End If

        'aggiunto 1 perchè il calcolo parte dalle 00:00 e non dalle 23:59
        data_tmp2 = data_tmp2.AddDays(1)

        pass_GG = DatePart("D", ant)
        pass_MM = DatePart("M", ant)
        anno1 = DatePart("YYYY", ant)
        pass_GG2 = DatePart("D", data_tmp2)
        pass_MM2 = DatePart("M", data_tmp2)
        anno2 = DatePart("YYYY", data_tmp2)


        ' A date's day and month are never 0, so in practice this rejects either date when its
        ' year is before 1600.
        If pass_GG = 0 Or pass_MM = 0 Or anno1 < 1600 _
                   Or pass_GG2 = 0 Or pass_MM2 = 0 Or anno2 < 1600 Then
            Call VbAvvioCarriera.MsgBar("Errore nelle date", 0)
            Stato = -1
            Exit Sub
        End If

        delta_anni = CInt(DateDiff(DateInterval.Year, ant, data_tmp2))
        delta_mesi = CInt(DateDiff(DateInterval.Month, ant, data_tmp2))

        ' DateSerial rolls months above 12 into later years and days past the month's end into the
        ' next month, so this candidate can overshoot the end date.
        dat_finale = DateSerial(anno1, pass_MM + delta_mesi, pass_GG)

        ' Steps back one month at a time until the candidate is not past the end, leaving
        ' delta_mesi as the count of whole months.
        While dat_finale > data_tmp2
            dat_finale = dat_finale.AddMonths(-1)
            delta_mesi = delta_mesi - 1
        End While

        ' An exact landing means whole months only. Otherwise the remaining days are counted from
        ' the last whole-month date. Example: 15/01/2020 to 10/03/2020 gives 15/02/2020 to
        ' 11/03/2020, which is 1 month and 25 days.
        If dat_finale = data_tmp2 Then
            ' calcola anche anno mese e giorno
            Anno = CInt(delta_mesi \ 12)
            Mese = CInt(delta_mesi Mod 12)
            Anno = Anno * segno
            Mese = Mese * segno
            delta_mesi = delta_mesi * segno
            Giorno = 0

            Stato = 0
            Exit Sub
        Else
            Giorno = CInt(DateDiff("d", dat_finale, data_tmp2))
            If delta_mesi >= 12 Then
                Anno = Anno + CInt(delta_mesi \ 12)
                delta_mesi = delta_mesi Mod 12
            Else
                Anno = 0
            End If

            Anno = Anno * segno
            Mese = delta_mesi * segno
            Giorno = Giorno * segno
            Stato = 0
            Exit Sub
        End If


ERR_Diffdate:
        Call VbAvvioCarriera.MsgBar("Calcola periodi tra due date", 1)
        Call ShowError()
    End Sub

    Public Sub DividiGiorni(ByVal GiorniTotali As Integer, _
                     ByRef Anni As Integer, ByRef Mesi As Integer, _
                     ByRef Giorni As Integer, _
                     Optional ByVal Stato As Integer = 0 _
                    )
        ' Zero or negative totals only show a status message; the split still runs, and because
        ' VB's \ and Mod truncate toward zero, -45 gives 0 years, -1 month and -15 days.
        If GiorniTotali <= 0 Then
            Call MsgBar("Errore nel calcolo dei mesi DG", 0)
        End If
        Try
            ' Splits on a 360-day year of 30-day months. Example: 400 days gives 1 year, (400 Mod
            ' 360)\30 = 1 month and 10 days.
            Anni = GiorniTotali \ 360
            Mesi = (GiorniTotali Mod 360) \ 30
            Giorni = GiorniTotali - (Anni * 360 + Mesi * 30)
            Stato = 1
        Catch ex As Exception
            Anni = 0
            Mesi = 0
            Giorni = 0
            Call VbAvvioCarriera.MsgBar("Errore nella divisione dei giorni", 0)
        End Try

    End Sub
    Public Sub DividiMesi(ByVal MesiTotali As Integer, _
                  ByRef Anni As Integer, ByRef Mesi As Integer, _
                  Optional ByVal Stato As Integer = 0 _
    )
        ' A zero or negative total is reset to 0 after the message, so both outputs come back as
        ' 0.
        If MesiTotali <= 0 Then
            Call MsgBar("Errore nel calcolo, mesi=0  DM", 0)
            MesiTotali = 0
        End If
        Try
            ' Example: 27 months gives 2 years and 3 months.
            Anni = MesiTotali \ 12
            Mesi = MesiTotali Mod 12
            Stato = 1
        Catch ex As Exception
            Anni = 0
            Mesi = 0
            Call VbAvvioCarriera.MsgBar( _
            "Errore nella divisione dei mesi DM", 0)
        End Try

    End Sub
    Public Sub LimitaAvvio(ByVal Tipo As Integer, _
                            ByVal Mio As Object, _
                            ByVal Messaggio As String)
        Try
            ' Tipo 0 performs no check; any other value outside 1 and 2 does nothing either.
            If Tipo = 0 Then ' assegnazione valori
                'Servizi.vbc non es più nessun controllo

            ElseIf Tipo = 1 Then 'limitazione a una sola istanza
                ' non esegue programma se già in esecuzione
                If UBound(Process.GetProcessesByName( _
                             Process.GetCurrentProcess.ProcessName)) > 0 Then
                    MsgBox(Messaggio)
                    End
                End If
            ElseIf Tipo = 2 Then 'limitazione a una sola istanza
                ' ma attiva la finestra precedente
                ' Servizi.vbc non usa
                If UBound(Process.GetProcessesByName( _
                            Process.GetCurrentProcess.ProcessName)) > 0 Then
                    Dim tempo As String = ""
                    ' Renaming this form to its handle before AppActivate stops the call from
                    ' matching this window, so the earlier instance with the old title is brought
                    ' forward before this one ends.
                    tempo = Mio.Text
                    Mio.text = Mio.handle.ToString
                    AppActivate(tempo)
                    End
                End If

            End If
        Catch ex As Exception
            End
        End Try
    End Sub
    Friend Function CambiaLireEuro(ByVal Importo As Decimal, ByVal Data As Date) As Boolean
        Dim limite_euro As String
        Dim Dataoggi As Date
        Dataoggi = Data
        Select Case FlagImportiInEuro
            Case 0 : Importo = Importo / 1936.27
            Case 1 : 'gestione in euro quindi uguale
            Case 2 : Importo = Importo / 1936.27
        End Select
        Return False
    End Function
    Friend Sub CreaComandi(ByVal da As OleDbDataAdapter)
        Try
            ' The command builder derives update, delete and insert SQL from the adapter's
            ' SelectCommand, so that select must already be set and must return key columns for
            ' the update and delete commands to be built.
            Dim cb As OleDbCommandBuilder = _
               New OleDbCommandBuilder(da)
            da.UpdateCommand = cb.GetUpdateCommand
            da.DeleteCommand = cb.GetDeleteCommand
            da.InsertCommand = cb.GetInsertCommand
        Catch ex As Exception
            MostraErrore(ex, "crea comando salvataggio")
        End Try

    End Sub
    Friend Sub CheckForErrors(ByVal dS As DataSet)

        ' Row errors go to the console only; the status bar message appears only when the DataSet
        ' has none.
        If dS.HasErrors Then
            PrintRowErrs(dS)
        Else
            Dim myinfo As String = "Nessun Errore"
            Call VbAvvioCarriera.MsgBar(myinfo, 0)
        End If

    End Sub
    ''' <summary>
    ''' Visits every row of every table and writes each non-empty RowError, such as those stored by
    ''' OnRowUpdated.
    ''' </summary>
    Private Sub PrintRowErrs(ByVal dataSet As DataSet)

        ' Cycle through tables in the DataSet object
        Dim tabl As DataTable
        For Each tabl In dataSet.Tables
            ' Cycle through all rows in each DataTable object
            Dim row As DataRow
            For Each row In tabl.Rows
                ' Check for errors in each row
                If row.HasErrors Then
                    Console.WriteLine(row.RowError)
                End If
            Next row
        Next tabl

    End Sub
    Friend Sub Separatore_Decimale()
        Dim FNInfo As NumberFormatInfo = _
                   NumberFormatInfo.CurrentInfo
        ' Reads the first character of the current culture's decimal separator into the global Sep
        ' as a character code.
        Sep = Asc(FNInfo.NumberDecimalSeparator)
        ' Codes 46 and 44 are '.' and ','; SepC receives the other one, for example ',' as decimal
        ' gives '.' in SepC. Any other separator leaves SepC unchanged.
        If Sep = 46 Then
            SepC = 44
        ElseIf Sep = 44 Then
            SepC = 46
        End If
    End Sub
    Friend Sub OnRowUpdating(ByVal sender As Object, _
           ByVal args As OleDbRowUpdatingEventArgs)

        ' Runs before each row is sent; only deletions are logged, appended to Deletes.log in the
        ' current directory.
        If (args.StatementType = StatementType.Delete) Then
            ' Open file to record deletes.
            Dim sw As TextWriter = File.AppendText("Deletes.log")
            ' A deleted row has only its Original version, so the CustomerID column is read from
            ' that version.
            sw.WriteLine("{0}: Customer {1} Deleted.", _
                DateTime.Now, args.Row("CustomerID", _
                DataRowVersion.Original))
            sw.Close()
        End If
    End Sub
    Friend Sub OnRowUpdated(ByVal sender As Object, _
            ByVal args As OleDbRowUpdatedEventArgs)

        If (args.Status = UpdateStatus.ErrorsOccurred) _
        Then
            ' Storing the provider's message on the row lets CheckForErrors report it after the
            ' adapter update.
            args.Row.RowError = args.Errors.Message
        End If

    End Sub
    ''' <summary>
    ''' Returns True and overwrites Cartella only when the user confirms a folder; on cancel
    ''' Cartella keeps its value and a message says nothing was saved.
    ''' </summary>
    Friend Function TrovaCartellaPerArchivi(ByRef Cartella As String, _
                                            ByVal Archivioest As String) As Boolean
        ' crea un'istanza della finestra di dialogo per 
        ' scegliere la directory
        Dim cercacartella As New FolderBrowserDialog

        ' un po' di testo per il controllo
        cercacartella.Description = _
           "Scegliere la cartella di memorizzazione, file: " & Archivioest

        ' faccio partire la ricerca dalla cartella attuale
        cercacartella.SelectedPath = CartellaArchivi

        ' mostra la finestra di dialogo
        If cercacartella.ShowDialog() <> _
           System.Windows.Forms.DialogResult.OK Then
            ' se il risultato non è OK vuol dire che l'utente
            ' ha cliccato "cancella" e non è stata scelta 
            ' nessuna directory, non facciamo nulla e usciamo
            MsgBox("Salvataggio NON effettuato")
            Return False
        End If

        ' se invece il risultato è stato ok l'utente ha
        ' scelto una directory per cui aggiorniamo Cartella

        Cartella = cercacartella.SelectedPath
        Return True

    End Function
    ''' <summary>
    ''' Late-bound: Valore and Nome are Object, so Nome must expose a Text property and comparisons
    ''' resolve at run time. Any type not listed leaves Text untouched and still returns True.
    ''' </summary>
    Friend Function AggiornaEtichetta(ByVal Valore As Object, _
                         ByRef Nome As Object, _
                         Optional ByVal NumeroDecimali As String = "" _
                          ) As Boolean
        Dim Vreale As Decimal
        Try
            Select Case Valore.GetType.ToString
                Case "System.DateTime"
                    ' Dates on or before 01/01/1900 are shown as blank.
                    If Valore <= #1/1/1900# Then

                        Nome.Text = ""

                    Else
                        Nome.Text = Valore.ToShortDateString
                    End If

                Case "System.String"
                    Nome.Text = Valore.ToString
                Case "System.Int32", "System.Decimal", "System.Single"
                    ' Numbers below -200 blank the label. Other values are shown as their absolute
                    ' value, so -5 displays as 5.
                    If Valore < -200 Then
                        Nome.Text = ""
                        Return True
                    End If
                    Vreale = System.Math.Abs(Valore)
                    ' A non-empty format string overrides the per-type rules below.
                    If NumeroDecimali > "" Then
                        Nome.Text = Vreale.ToString(NumeroDecimali)
                    ElseIf Valore.GetType.ToString = "System.Int32" Then
                        If Valore <= -200 Then
                            Nome.Text = ""
                        Else
                            Nome.Text = Vreale.ToString
                        End If
                    ElseIf Valore.GetType.ToString = "System.Decimal" Then
                        ' Decimal magnitudes up to one million get two decimals and larger ones
                        ' none, for example 1500000 becomes "1.500.000" in an Italian culture.
                        Select Case System.Math.Abs(Valore)
                            Case 0 To 1000000
                                Nome.Text = Vreale.ToString("N2")
                            Case Is > 1000000
                                Nome.Text = Vreale.ToString("N0")
                        End Select
                    ElseIf Valore.GetType.ToString = "System.Single" Then
                        If Valore <= -200 Then
                            Nome.Text = ""
                        Else
                            ' Select Case takes the first matching range, so a boundary value goes
                            ' to the lower range: 10 uses N3 and 12.5 uses N2, giving "12,50" in
                            ' an Italian culture.
                            Select Case System.Math.Abs(Valore)
                                Case 0
                                    Nome.Text = Vreale.ToString("N0")
                                Case 0 To 0.0001
                                    Nome.Text = Vreale.ToString("N5")
                                Case 0.0001 To 0.001
                                    Nome.Text = Vreale.ToString("N4")
                                Case 0.001 To 10
                                    Nome.Text = Vreale.ToString("N3")
                                Case 10 To 100
                                    Nome.Text = Vreale.ToString("N2")
                                Case 100 To 1000
                                    Nome.Text = Vreale.ToString("N1")
                                Case Is > 1000
                                    Nome.Text = Vreale.ToString("N0")
                            End Select
                        End If
                    End If

            End Select
            Return True
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta")
            Return False
        End Try

    End Function
    Public Function LeggeFileINI() As Boolean

        ' Only checks that Pensione.ini exists and can be opened; nothing is read. The integer
        ' returns 0 and 1 convert to False and True.
        If Not File.Exists("Pensione.ini") Then
            MessageBox.Show("Impossibile aprire il file INI", _
                                 " ", MessageBoxButtons.OK, MessageBoxIcon.Stop, _
                                  MessageBoxDefaultButton.Button1, _
                                  MessageBoxOptions.RightAlign, True)
            Return 0
        End If
        Try
            ' apre il file INI
            Dim oFs As StreamReader = File.OpenText("Pensione.ini")
            oFs.Close()
        Catch ex As Exception
            MostraErrore(ex, "Apre file INI")
            Return False
        End Try

        Return 1
    End Function
    Friend Function LeggePensLic() As Boolean
        'leegge il file per le pensioni rilasciate con
        ' licenza
        If Not File.Exists("PensLic.txt") Then
            Call ScrivePenslic()
            Return False
        End If
        Return True
    End Function
    Friend Function ScrivePenslic() As Boolean
        Dim letto As Boolean
        letto = False
        ' Any existing file is deleted first, so the empty Using block leaves a new, empty file.
        If File.Exists("PensLic.txt") Then
            File.Delete("PensLic.txt")

        End If

        Using w As StreamWriter = _
                 New StreamWriter("Penslic.txt", True)
        End Using
        Return True

    End Function
    Friend Function CaricaRiga(ByVal Tabella As DataTable, _
                               ByVal Rigacor As DataRow, _
                               ByRef RigaNuova As DataRow) As Boolean
        'carica RIGANUOVA di TABELLA con  RIGACOR

        Dim ncolon As Integer
        ' Copies by column position using the target table's column count, so the source row is
        ' expected to have at least as many columns in the same order.
        ncolon = Tabella.Columns.Count
        Dim j As Integer
        For j = 0 To ncolon - 1
            ' A column that fails to copy is skipped silently; the new row keeps its previous
            ' value there and the loop continues.
            Try
                RigaNuova(j) = Rigacor(j)
            Catch ex As Exception

            End Try
        Next j
        Return True
    End Function
    Public Function ControllaSePossibileMemorizza(ByRef FlagControlli As Integer) As Boolean
        'controlliamo alcuni dati che devono essere certamente presenti
        'prima di memorizzare

        If Not IsDate(C_Anagrafe.DataNascita) OrElse _
            CDate(C_Anagrafe.DataNascita) < DateSerial(1900, 1, 1) Then
            MsgBox("Dati incompleti, data di nascita necessaria, impossibile memorizzare", _
                   MsgBoxStyle.Critical, "Attenzione")

            Return False

        End If
        If C_Anagrafe.Sesso = "" Then
            MsgBox("Dati incompleti, manca il sesso, impossibile memorizzare", _
                   MsgBoxStyle.Critical, "Attenzione")

            Return False
        End If
        If C_Anagrafe.Cognome = "" Then
            MsgBox("Dati incompleti, manca il Cognome, impossibile memorizzare", _
                   MsgBoxStyle.Critical, "Attenzione")

            Return False
        End If


        FlagControlli = 0
        Return True


    End Function
    Friend Function ControllaData(ByRef DataCorrente As String, _
                                  Optional ByVal DataPrecedente As Date = #1/1/1900#, _
                                  Optional ByVal DataSuccessiva As Date = #1/1/1900#) As Boolean

        Dim NDataCorrente As Date

        Dim vett() As String
        Dim vettanno As String
        Dim Anno As Integer
        Try

            'trasforma in numero
            NDataCorrente = CDate(DataCorrente)

            vett = Split(DataCorrente, "/")

            vettanno = vett(2).ToString
            Anno = CInt(vettanno)

            ' Rejects short years, so "05/03/21" parses as a date but fails here.
            If Anno < 1000 Then
                Call VbAvvioCarriera.MsgBar("Anno Mancante", 0)
                Return 0
            End If

            ' 01/01/1900 is the "no bound" marker for both optional limits; only limits given
            ' explicitly are checked, with the date itself allowed to equal them.
            If Not DataPrecedente = #1/1/1900# Then
                If NDataCorrente < DataPrecedente Then
                    Dim myCaption As String = _
                    "Datacorrente #" & NDataCorrente & "# minore  di #" & DataPrecedente & "#"
                    MsgBox(myCaption, MsgBoxStyle.Critical, _
                                             "Controllo Data")
                    Return 0
                End If
            End If
            If Not DataSuccessiva = #1/1/1900# Then
                If NDataCorrente > DataSuccessiva Then
                    Dim myCaption As String = _
                    "Datacorrente #" & NDataCorrente & "# maggiore  di #" & DataSuccessiva & "#"
                    MsgBox(myCaption, MsgBoxStyle.Critical, _
                                             "Controllo Data")

                    Return 0
                End If
            End If
        Catch ex As Exception
            Return 0

        End Try
        Return 1
    End Function
    Friend Function ControllaDataCor(ByVal TestoCor As String) As Boolean
        Dim DataCorrente As Date
        Dim vett() As String

        Try
            ''trasforma in numero
            DataCorrente = CDate(TestoCor)

            vett = TestoCor.Split("/"c)
            ' Requires non-empty day and month parts and a year of at least four characters; fewer
            ' than three parts throws and returns False.
            If vett(0).Length = 0 Then
                Return 0
            End If
            If vett(1).Length = 0 Then
                Return 0
            End If
            If vett(2).Length < 4 Then
                Return 0
            End If

        Catch ex As Exception
            Return 0
        End Try
        Return 1


    End Function
    ''' <summary>
    ''' Typed overload for a Label: unlike the Object version, the range is chosen on the absolute
    ''' value but the signed value is formatted, so -5 shows as "-5,000" in an Italian culture.
    ''' </summary>
    Friend Function AggiornaEtichetta(ByVal Valore As Single, _
                            ByRef Nome As Label) As Boolean

        Dim Vreale As Single

        Try
            If Valore <= -200 Then

                Nome.Text = ""
                ' Exit Try jumps past End Try, so a blanked label still returns True.
                Exit Try
            End If
            Vreale = System.Math.Abs(Valore)
            Select Case Vreale
                Case 0
                    Nome.Text = Valore.ToString("N0")
                Case 0 To 0.0001
                    Nome.Text = Valore.ToString("N5")
                Case 0.0001 To 0.001
                    Nome.Text = Valore.ToString("N4")
                Case 0.001 To 10
                    Nome.Text = Valore.ToString("N3")
                Case 10 To 100
                    Nome.Text = Valore.ToString("N2")
                Case 100 To 1000
                    Nome.Text = Valore.ToString("N1")
                Case Is > 1000
                    Nome.Text = Valore.ToString("N0")
            End Select
        Catch ex As Exception
            MostraErrore(ex, "Aggiorna Etichetta")
            Return False
        End Try
        Return True

    End Function

End Module
