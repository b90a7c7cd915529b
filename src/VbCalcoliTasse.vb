Imports System.Data.OleDb

Module VbCalcoliTasse
#Region "Funzioni per calcolo redditi da lavoro dipendente e tassazione relativa"


    ''' <summary>
    ''' Returns the income allowance for dates from 1 Jan 2003 to 1 Jan 2007 inclusive, and 0
    ''' outside that window. TipoReddito 1 uses a 33000 ceiling and 7000 maximum; any other value
    ''' uses 33500 and 7500. The full maximum applies up to 7000 of income (7500 for other types),
    ''' falling to 0 at the ceiling.
    ''' </summary>
    Friend Function CalcoloNoTaxArea(ByVal ImponibileLordo As Decimal, ByVal DataCalcolo As Date, ByVal Giorni As Integer, ByVal TipoReddito As Integer) As Decimal

        'calcola il NO TAX AREA
        '************************
        '   ritorna 0  se il data di calcolo non è compresa tra 01/01/2003 e 31/12/2006
        '           0  se la data di calcolo è maggiore del 31/12/2006 in quanto i dati verranno inseriti manualmente


        If DataCalcolo < DateSerial(2003, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If
        'se la data di calcolo è maggiore o uguale a 01/01/2007 DOGNI CALCOLO E' A ZERO
        'IN QUANTO NON PIU' PREVISTO - 
        If DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If

        If Giorni <= 0 Or Giorni > 365 Then Giorni = 365
        Dim Coeff As Single
        Dim A As Integer
        'se il tipo reddito è 1 (impiego)  oppure 2 (professionale)
        If TipoReddito = 1 Then
            Coeff = (33000 - ImponibileLordo) / 26000
        Else
            Coeff = (33500 - ImponibileLordo) / 26000
        End If
        If Coeff < 0 Then
            Coeff = 0
        ElseIf Coeff > 1 Then
            Coeff = 1
        Else
            Coeff = Coeff * 1000
            ' CLng rounds to the nearest integer, halves to even, before the integer division. The
            ' coefficient is therefore rounded, not cut, to three decimals. Example: type 1 and
            ' income 15000 give 18000 / 26000 = 0.6923, kept as 0.692, so the allowance is 0.692 *
            ' 7000 = 4844.
            A = CLng(Coeff) \ 1
            Coeff = A / 1000
        End If
        'IN RELAZIONE AL TIPO DI REDDITO SI CALCOLA IL CREDITO DEL NO TAX AREA
        ' 7500 EURO SE DA PROFESSIONALE
        ' 7000 EURO SE DA IMPIEGO 

        If TipoReddito = 1 Then
            Return Coeff * 7000
        Else
            Return Coeff * 7500
        End If


    End Function
    Public Function DetrazioniConiuge(ByVal DataCalcolo As Date, ByRef DetMoglie As Decimal, ByVal DetMin As Decimal, ByVal ImpMax As Decimal, ByVal ImpMin As Decimal, ByVal ImpCor As Decimal) As Decimal

        '   calcola la detrazione per il CONIUGE
        '******************************************************************************************


        Dim BonusModuloFiscaleX As Decimal
        Dim Coefficiente As Single
        Dim DetrConiuge As Decimal


        ' ImpMax must differ from ImpMin, because equal values make the Decimal division throw.
        Coefficiente = (ImpMax - ImpCor) / (ImpMax - ImpMin)
        If Coefficiente < 0 Then Coefficiente = 0

        If DataCalcolo > DateSerial(2010, 1, 1) Then
            ' Case ranges are inclusive and the first match wins, so 29001 to 29200 get 10, not
            ' 20. An amount with cents that falls between two ranges, such as 34700.50, matches no
            ' case and gets 0.
            Select Case ImpCor
                Case 29000 To 29200
                    BonusModuloFiscaleX = 10
                Case 29001 To 34700
                    BonusModuloFiscaleX = 20
                Case 34701 To 35000
                    BonusModuloFiscaleX = 30
                Case 35001 To 35100
                    BonusModuloFiscaleX = 20
                Case 35101 To 35200
                    BonusModuloFiscaleX = 10
                Case Else
                    BonusModuloFiscaleX = 0
            End Select
        End If
        ' Only the lower bound is clamped, so an ImpCor below ImpMin gives a coefficient above 1.
        ' Example: ImpMax 80000, ImpMin 15000, ImpCor 40000 gives 40000 / 65000, rounded to
        ' 0.6154.
        Coefficiente = Math.Round(Coefficiente, 4)

        DetrConiuge = CDec(DetMin) + CDec(DetMoglie) * Coefficiente + CDec(BonusModuloFiscaleX)

        Return DetrConiuge

    End Function




    Public Function DetrazioniFigli(ByVal DataCalcolo As Date, ByRef NumFigliMag3 As Integer, ByRef NumFigliMin3 As Integer, ByRef DetFigli As Decimal, ByVal DetMin As Decimal, ByVal ImpMax As Decimal, ByVal ImpMin As Decimal, ByVal ImpCor As Decimal) As Decimal
        '****************************************************************************************
        'calcola la detrazione per figli
        '****************************************************************************************
        Dim NumFigli As Integer
        Dim Calcolo As Decimal

        Dim TotFigli As Integer
        TotFigli = NumFigliMag3 + NumFigliMin3
        Dim NumFigliOltre3 As Integer
        If TotFigli > 3 Then
            NumFigliOltre3 = TotFigli
        Else
            NumFigliOltre3 = 0
        End If


        Dim DetraPerFigli As Integer

        ' Once there are more than three children, the extra 200 counts for every child, not only
        ' those after the third. Example: two under three, two older, DetFigli 800 gives 800 + 200
        ' + 4 * 200 = 1800, then times 4 children and the coefficient. CInt rounds halves to even,
        ' so cents of DetFigli are lost.
        DetraPerFigli = CInt(DetFigli + (100 * NumFigliMin3) + (200 * NumFigliOltre3))

        Dim Coeff As Single
        ' Same precondition and lower clamp as the spouse credit, but this coefficient is not
        ' rounded to four decimals.
        Coeff = (ImpMax - ImpCor) / (ImpMax - ImpMin)
        If Coeff < 0 Then Coeff = 0
        Calcolo = TotFigli * (DetraPerFigli * Coeff)
        Return Calcolo

    End Function
    ''' <summary>
    ''' Returns the dependants' allowance for dates from 1 Jan 2005 to 1 Jan 2007 inclusive. It
    ''' returns 0 outside that window, when NoTaxFamiglia is empty, or when no row starts on or
    ''' before DataCalcolo. Family counts come from C_Anagrafe, not from the arguments.
    ''' </summary>
    Public Function CalcoloNoFamiliArea(ByVal ImponibileLordo As Decimal, ByVal OneriDeducibili As Decimal, ByVal DataCalcolo As Date, ByVal Giorni As Integer, ByVal TipoReddito As Integer, _
    ByVal Stato As Integer) As Decimal
        'calcola il NO TAX AREA Relativo ai familiari a carico
        'CONFRONTARE CON IL MODELLO PRESENTE SU GIORNALE DEL 9.02.2006
        '*************************************************************
        '   ritorna 0  se il data di calcolo non è compresa tra 01/01/2005 e 31/12/2006
        '           0  se la data di calcolo è maggiore del 31/12/2006 

        If DataCalcolo < DateSerial(2005, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If
        'se la data di calcolo è maggiore o uguale a 01/01/2007 DOGNI CALCOLO E' A ZERO
        'IN QUANTO NON PIU' PREVISTO - 
        If DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If

        If Giorni <= 0 Or Giorni > 365 Then Giorni = 365
        Dim SommaDeduzione As Decimal
        Dim Deduzionea_conjuge As Decimal
        Dim DeduzioneaFiglio As Decimal
        Dim conduzioneAltri As Decimal
        Dim NumAltriFam As Integer
        Dim Coeff As Single
        Dim NumFigliMin3 As Integer
        Dim NumFigliMag3 As Integer
        Dim TotFigli As Integer
        Dim ButtaViaFam As Decimal
        Dim TotalePerFamiliari As Decimal
        Dim conjuge As Integer
        Dim NumFam As Integer
        Dim RigaTabella() As DataRow
        '***********************************************
        'ATTENZIONE: LA TABELLA NoTaxFamiglia
        'DOVETTE RIMOSSA DAL DB IRPEF2004  PERCHE'CONTENEVA DATI
        'RELATIVI ALL'ANNO 1998
        'È STATA RIPRISTINATA  E MODIFICATA PER LA PARTE CHE 
        'IMPORTAVA DATI RELATIVI ALLA DATA INIZIO ='01/01/1998'
        '***********************************************
        Dim StringaSql As String = "select * from NotaxFamiglia order by DataInizio"
        Dim DbCmdNoTaxFamiglie As New OleDbCommand(StringaSql, CnIrpef)
        Dim dbDaNoTaxFamiglie As New OleDbDataAdapter(DbCmdNoTaxFamiglie)
        Dim DsNoTaxFamiglie As New DataSet
        Try
            CnIrpef.Open()
            dbDaNoTaxFamiglie.Fill(DsNoTaxFamiglie, "NoTaxFamiglia")
        Catch ex As Exception
            MostraErrore(ex, "Calcolo No Tax Famiglia")
            Return 0
        Finally
            CnIrpef.Close()
        End Try

        If DsNoTaxFamiglie.Tables("NoTaxFamiglia").Rows.Count = 0 Then Return 0
        'seleziona le date che precedono quella di calcolo
        ' e le mette in ordine decrescente in modo di usare sempre l'ultima cioè quella che più si avvicina
        'alla data di calcolo

        StringaSql = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        ' The query orders rows by DataInizio, so Last picks the latest DataInizio on or before
        ' DataCalcolo.
        RigaTabella = DsNoTaxFamiglie.Tables("NoTaxFamiglia").Select(StringaSql)
        If RigaTabella.Length = 0 Then
            Call MsgBar("ERRORE: Non trovato data in NO tax Family", 0)
            Return 0
        End If
        '
        ' Numero totale di familiari 
        NumFam = C_Anagrafe.NumeroFamiliari
        NumFigliMin3 = C_Anagrafe.NumeroFigliMin3
        NumFigliMag3 = C_Anagrafe.NumeroFigliMag3
        TotFigli = NumFigliMin3 + NumFigliMag3
        NumAltriFam = C_Anagrafe.NumeroAltriFam
        conjuge = C_Anagrafe.DatoConiuge

        '
        'per ogni conguanto compreso nella tabella prendo in considerazione
        ' l'ultimo record in modo di selezionare il piu recente rispetto alla data di calcolo
        ' la base di calcilo (ButtaVia) compresa nel ricordo preso in considerazione'
        ' viene presa applicando la detrazione per il conjuge = 0
        ' qualora il conjuge sia presente come lavoratore si metterà il valore
        ' di 30 compreso nel record selezionato


        'calcola la Buttavia e Deduzioni

        ButtaViaFam = CDec(RigaTabella.Last.Item("BaseCalcoloDeduzione"))
        ' conjuge 0 grants the spouse deduction, while 1 and 2 grant none for the spouse. With 2
        ' and at least one child, the spouse amount is credited once as a child deduction, on top
        ' of the per-child amounts added below.
        If conjuge = 0 Then
            Deduzionea_conjuge = RigaTabella.Last.Item("DeduzioneConiuge")
        ElseIf conjuge = 1 Then
            Deduzionea_conjuge = 0
            If DataCalcolo > DateSerial(2002, 1, 1) Then TotFigli = TotFigli / 2
        ElseIf conjuge = 2 Then
            Deduzionea_conjuge = 0
            If TotFigli > 0 Then
                DeduzioneaFiglio = RigaTabella.Last.Item("DeduzioneConiuge")
                TotFigli = TotFigli - 1
                If TotFigli < 0 Then TotFigli = 0
            End If

        End If


        DeduzioneaFiglio += NumFigliMag3 * RigaTabella.Last.Item("Deduzioneperfiglio") 'Deduzionea_figlioMaggioreTre
        DeduzioneaFiglio += NumFigliMin3 * RigaTabella.Last.Item("Deduzionefigliomenotreanni")
        conduzioneAltri = RigaTabella.Last.Item("Deduzionealtrifamiliari") * NumAltriFam
        'SOMMARE SOLO DUE DEDUZIONI POTREBBERO SUPERARE LO STIPENDIO LORDO DAL QUALE SI DEVONO DETRARRE
        SommaDeduzione = Deduzionea_conjuge + DeduzioneaFiglio + conduzioneAltri
        ' ButtaViaFam must not be zero. Example: base 78000, no deductible charges, income 30000,
        ' deductions 3200 give (78000 - 30000 + 3200) / 78000 = 0.656, so the allowance is 0.656 *
        ' 3200 = 2099.20.
        Coeff = (ButtaViaFam + OneriDeducibili - ImponibileLordo + SommaDeduzione) / ButtaViaFam
        'in questo caso bisogna estrarre i primi tre decimali
        Dim A As Integer


        If Coeff < 0 Then
            Coeff = 0
        ElseIf Coeff > 1 Then
            Coeff = 1
        Else

            Coeff = Coeff * 1000
            A = CLng(Coeff) \ 1
            Coeff = A / 1000
        End If

        Return Coeff * CSng(SommaDeduzione)

    End Function
    ''' <summary>
    ''' Gives the same result as the four-argument overload, which has the same thresholds; both
    ''' need the same change when they move.
    ''' </summary>
    Public Function CalcoloNoTaxArea(ByVal ImponibileLordo As Decimal, ByVal DataCalcolo As Date, ByVal Giorni As Integer, ByVal TipoReddito As Integer, ByVal Stato As Integer) As Decimal
        'calcola il NO TAX AREA
        '************************
        '   ritorna 0  se il data di calcolo non è compresa tra 01/01/2003 e 31/12/2006

        If DataCalcolo < DateSerial(2003, 1, 1) Or DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If
        'se la data di calcolo è maggiore o uguale a 01/01/2007 DOGNI CALCOLO E' A ZERO
        'IN QUANTO NON PIU' PREVISTO - 
        If DataCalcolo > DateSerial(2007, 1, 1) Then
            Return 0
        End If

        If Giorni <= 0 Or Giorni > 365 Then Giorni = 365
        Dim Coeff As Single
        Dim A As Integer
        'se il tipo reddito è 1 (impiego)  oppure 2 (professionale)
        If TipoReddito = 1 Then
            Coeff = (33000 - ImponibileLordo) / 26000
        Else
            Coeff = (33500 - ImponibileLordo) / 26000
        End If
        If Coeff < 0 Then
            Coeff = 0
        ElseIf Coeff > 1 Then
            Coeff = 1
        Else
            Coeff = Coeff * 1000
            A = CLng(Coeff) \ 1
            Coeff = A / 1000
        End If
        'IN RELAZIONE AL TIPO DI REDDITO SI CALCOLA IL CREDITO DEL NO TAX AREA
        ' 7500 EURO SE DA PROFESSIONALE
        ' 7000 EURO SE DA IMPIEGO 

        If TipoReddito = 1 Then
            Return Coeff * 7000
        Else
            Return Coeff * 7500
        End If


    End Function

    ''' <summary>
    ''' Returns DetrLav when it exceeds DetMin. A positive result not above DetMin returns DetLav
    ''' instead. Any other case, including a negative result, gives 0.
    ''' </summary>
    Public Function DetrazioniLavDip(ByVal DataCalcolo As Date, ByRef DetLav As Decimal, ByVal DetMin As Decimal, ByVal ImpMax As Decimal, ByVal ImpMin As Decimal, ByVal ImpCor As Decimal) As Decimal

        'CALCOLA LE DETRAZIONI PER LAVORO
        Dim BonusModuloFiscaleX As Decimal 'Questo parametro serve a fare i conteggi per Bonus Irpef ( Dal gennaio 2010 ).
        Dim DetrLav As Decimal
        Dim Coefficiente As Single
        If DataCalcolo > DateSerial(2010, 1, 1) Then

            ' Same ranges as the spouse credit: the first match wins, and amounts between two
            ' ranges get 0.
            Select Case ImpCor
                Case 29000 To 29200
                    BonusModuloFiscaleX = 10
                Case 29001 To 34700
                    BonusModuloFiscaleX = 20
                Case 34701 To 35000
                    BonusModuloFiscaleX = 30
                Case 35001 To 35100
                    BonusModuloFiscaleX = 20
                Case 35101 To 35200
                    BonusModuloFiscaleX = 10
                Case Else
                    BonusModuloFiscaleX = 0
            End Select
        End If
        ' ImpMax must differ from ImpMin. Only the lower bound is clamped, as in the spouse
        ' credit.
        Coefficiente = (ImpMax - ImpCor) / (ImpMax - ImpMin)
        If Coefficiente < 0 Then Coefficiente = 0
        Coefficiente = Math.Round(Coefficiente, 4)

        DetrLav = CDec(DetMin) + CDec(DetLav) * Coefficiente + CDec(BonusModuloFiscaleX)
        If DetrLav > DetMin Then
            Return DetrLav
        ElseIf DetrLav > 0 And DetrLav <= DetLav + DetMin Then
            Return DetLav
        ElseIf DetrLav < 0 Then
            Return 0

        End If
    End Function
#End Region

#Region "Calcolo IRPEF Regionale"

    ''' <summary>
    ''' Returns 0 for a non-positive amount, an empty region code, or a date before 1 Jan 2008.
    ''' CodiceRegione is matched with LIKE, so wildcard characters in it widen the match.
    ''' </summary>
    Friend Function CalcoloIrpefRegionale(ByVal CodiceRegione As String, ByVal ImportoCorrente As Decimal, ByVal DataCalcolo As Date) As Decimal
        'calcola l'imposta Regionale Irpef
        '*********************************************************************************************************


        If ImportoCorrente <= 0 Or ImportoCorrente <= 0 Then Return 0
        If CodiceRegione = "" Then Return 0
        If DataCalcolo < DateSerial(2008, 1, 1) Then Return 0
        Dim ImportoIniziale As Decimal
        Dim ImportoFinale As Decimal
        Dim StringaImporto As String
        Dim GiornoCalcolo As Integer
        Dim ImpostaMassima As Decimal
        Dim Percentuale As Single

        Dim StringaSql As String


        'apre una riga nella tabella dateIrpef per selezionare sempre
        ' l'ultima data inferiore a quella di applicazione dell'imposta
        Dim DsIrpefRegione As New DataSet
        StringaSql = "SELECT * From IrpefRegionale  WHERE codiceregione like ? ORDER BY Datainizio,ImportoFinale"

        Dim DbCmdIrpefRegione As New OleDbCommand(StringaSql, CnIrpef)
        DbCmdIrpefRegione.Parameters.AddWithValue("?", CodiceRegione)
        Dim DbDaIrpefRegione As New OleDbDataAdapter(DbCmdIrpefRegione)
        StringaSql = "SELECT  DISTINCT Datainizio From IRPEFregionale WHERE codiceregione like ?  ORDER BY Datainizio"
        Dim DbCmdDateIrpefRegione As New OleDbCommand(StringaSql, CnIrpef)
        DbCmdDateIrpefRegione.Parameters.AddWithValue("?", CodiceRegione)
        Dim DbDaDateIrpefRegione As New OleDbDataAdapter(DbCmdDateIrpefRegione)
        Try
            CnIrpef.Open()
            DbDaIrpefRegione.Fill(DsIrpefRegione, "IrpefRegione")
            DbDaDateIrpefRegione.Fill(DsIrpefRegione, "DateIrpefRegione")

        Catch Exc As Exception
            MostraErrore(Exc, "Calcolo Irpef Regionale")
            Return 0
        Finally
            CnIrpef.Close()
        End Try

        'serve per controllare se è stato selezionato qualcosa
        'causa problemi per la sostituzione della virgola con il
        'punto
        If DsIrpefRegione.Tables("DateIrpefRegione").Rows.Count = 0 Then Return 0

        'serve per sostituire il punto con la virgola quindi tradurre la
        ' variabile ImportoCorrente in formato Stringa
        StringaImporto = ImportoCorrente.ToString

        ' A può essere o una virgola o un punto dipende
        ' dalla configurazione del pc
        'in questa funzione viene chiesto di sostituire
        ' la virgola con il punto

        StringaImporto = Replace(StringaImporto, ",", ".")

        'calcola il giorno esatto in cui deve essere applicato il calcolo IRPEF
        GiornoCalcolo = DataCalcolo.Day

        'apre una riga nella tabella dateIrpef per selezionare sempre
        ' l'ultima data inferiore a quella di applicazione dell'imposta
        'SELZIONA L'ULTIMO RECORD CARICATO IN ORDINE DI DATA PER CARICARE 
        ' L'ULTIMA TABELLA DELLE ALIQUOTE


        StringaSql = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        Dim RigheTabella As DataRow()
        ' At least one rate date on or before DataCalcolo must exist for the region, otherwise
        ' Last below throws.
        RigheTabella = DsIrpefRegione.Tables("DateIrpefRegione").Select(StringaSql)


        'selezione delle ultime aliquote Irpef in vigore alal data di calcolo
        Dim DataCaricata As Date = RigheTabella.Last.Item("DataInizio")
        ' DataTable.Select only reads a dot as the decimal separator, but Decimal.ToString follows
        ' the machine's culture. That is why an Italian "20000,50" becomes "20000.50" before it is
        ' joined into this filter.
        StringaSql = "datainizio = #" & DataCaricata.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & StringaImporto & ""

        ' Last relies on Select keeping the fill order (Datainizio, ImportoFinale). The final row
        ' is then the bracket with the highest start at or below the amount.
        Dim righeTabella2 As DataRow() = DsIrpefRegione.Tables("IrpefRegione").Select(StringaSql)
        ImportoFinale = righeTabella2.Last.Item("ImportoFinale")
        ImportoIniziale = righeTabella2.Last.Item("importoiniziale")
        Percentuale = righeTabella2.Last.Item("Percentuale")
        ImpostaMassima = righeTabella2.Last.Item("ImpostaMassima")

        'L'altra riga che mi seleziona tutte
        'le righe da applicare anche se per un solo 
        'decimale, la ragione mi sfugge, ma mi erano state date
        'alcune precisazioni che come al solito non ricordo
        'LOGICA: SE IL NUMERO DI RIGHE SELEZIONATO è > 1
        'VERIFICA CHE IL NUMERO DEVE ESSERE COMPRESO TRA 
        'IMPORTO MINIMO E IMPORTO MASSIMO
        If righeTabella2.Length > 1 And (ImportoIniziale > ImportoCorrente Or ImportoFinale < ImportoCorrente) Then
            ' This only shows a message. The tax is still computed from the selected row.
            Call MsgBar("Irpef Regionale: Errore nel calcolo dell'Irpef ", 0)
        End If


        ' With ImpostaMassima zero, the rate applies to the whole amount, not just the part above
        ' ImportoIniziale.
        If ImpostaMassima = 0 Then
            Return CSng(ImportoCorrente) * Percentuale / 100
        Else
            ' ImpostaMassima is the tax already due at the bracket start, and only the part above
            ' ImportoIniziale takes the bracket rate. Example: bracket from 15000, ImpostaMassima
            ' 3450, rate 27, amount 20000 gives 3450 + 5000 * 27 / 100 = 4800.
            Return (CSng(ImpostaMassima) + (CSng(ImportoCorrente - ImportoIniziale) * Percentuale / 100))
        End If

    End Function
#End Region

#Region "funzioni per calcolo riduzioni e IRPEF"

    ''' <summary>
    ''' Returns the national tax on ImportoCorrente from the IRPEF brackets in force at DataCalcolo,
    ''' and sets PercMax to that bracket's rate. PercMax is reset to 0 only on the early exit for a
    ''' non-positive amount or a year before 1980; the exits with no table in force leave it as passed.
    ''' </summary>
    Public Function CalcoloIrpef(ByVal ImportoCorrente As Decimal, ByRef PercMax As Single, ByVal DataCalcolo As Date) As Decimal

        If ImportoCorrente <= 0 Or ImportoCorrente <= 0 Or DataCalcolo.Year < 1980 Then
            PercMax = 0
            Return 0
        End If


        Dim ImportoIniziale As Decimal
        Dim ImportoFinale As Decimal
        Dim StringaImporto As String

        Dim GiornoCalcolo As Integer
        Dim ImpostaMassima As Decimal
        Dim Percentuale As Single

        Dim StringaSql As String

        Dim ImpostaIrpef As Decimal
        Dim DsIrpef As New DataSet
        StringaSql = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"

        Dim DbCmdIrpef As New OleDbCommand(StringaSql, CnIrpef)
        Dim DbDaIrpef As New OleDbDataAdapter(DbCmdIrpef)
        StringaSql = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        Dim DbCmdDateIrpef As New OleDbCommand(StringaSql, CnIrpef)
        Dim DbDaDateIrpef As New OleDbDataAdapter(DbCmdDateIrpef)
        Try
            CnIrpef.Open()
            DbDaIrpef.Fill(DsIrpef, "AliquoteIrpef")
            DbDaDateIrpef.Fill(DsIrpef, "DateIrpef")

        Catch Exc As Exception
            MostraErrore(Exc, "Calcolo Irpef")
            Return 0
        Finally
            CnIrpef.Close()
        End Try

        'serve per controllare se è stato selezionato qualcosa
        'causa problemi per la sostituzione della virgola con il
        'punto
        If DsIrpef.Tables("DateIrpef").Rows.Count = 0 Then Return 0

        StringaImporto = ImportoCorrente.ToString

        ' A può essere o una virgola o un punto dipende
        ' dalla configurazione del pc
        'in questa funzione viene chiesto di sostituire
        ' la virgola con il punto

        StringaImporto = Replace(StringaImporto, ",", ".")


        GiornoCalcolo = DataCalcolo.Day


        StringaSql = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        Dim RigheTabella As DataRow()
        RigheTabella = DsIrpef.Tables("DateIrpef").Select(StringaSql)
        ' Nessuna tabella in vigore alla data: come senza tabelle, imposta zero
        If RigheTabella.Length = 0 Then Return 0


        'selezione delle ultime apliquote Irpef in vigore alal data di calcolo
        Dim DataCaricata As Date = RigheTabella.Last.Item("DataInizio")
        StringaSql = "datainizio = #" & DataCaricata.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & StringaImporto & ""

        ' Relies on rows keeping the fill order, as in the regional calculation. The last row is
        ' the bracket with the highest start not above the amount.
        Dim righeTabella2 As DataRow() = DsIrpef.Tables("AliquoteIrpef").Select(StringaSql)
        ImportoFinale = righeTabella2.Last.Item("ImportoFinale")
        ImportoIniziale = righeTabella2.Last.Item("importoiniziale")
        PercMax = righeTabella2.Last.Item("Percentuale")
        ImpostaMassima = righeTabella2.Last.Item("ImpostaMassima")


        ' This only shows a message. The tax is still computed from the selected bracket.
        If ImportoIniziale > ImportoCorrente Or ImportoFinale < ImportoCorrente Then
            Call MsgBar("Calcolo Irpef:  Errore nel calcolo dell'Irpef ", 0)
        End If
        ImpostaIrpef = CSng(ImpostaMassima) + CSng(ImportoCorrente - ImportoIniziale) * PercMax / 100

        DsIrpef.Dispose()
        Return ImpostaIrpef


    End Function
    ''' <summary>
    ''' Appends one CLSRiduzione for each row of the latest Riduzioni date not after DataCalcolo,
    ''' and adds to TotaleRid, TotaleRitAggiunte and TotaleRid13 with +=. Callers therefore pass an empty
    ''' collection and zeroed totals. Returns False only when no Riduzioni date is in force at DataCalcolo.
    ''' </summary>
    Public Function CalcoloRiduzioni(ByVal stipendio As Decimal, _
                                     ByVal Contingenza As Decimal, _
                                     ByVal RetribuzProfessionale As Decimal, _
                                     ByVal Aggiunte As Decimal, _
                                     ByVal Mansione As Integer, _
                                     ByVal DataCalcolo As Date, _
                                     ByRef Riduz As Collection, _
                                     ByRef TotaleRid As Decimal, _
                                     ByRef TotaleRitAggiunte As Decimal, _
                                        ByRef TotaleRid13 As Decimal) As Boolean

        Dim StringaSql As String
        Dim DsRiduzioni As New DataSet
        StringaSql = "SELECT DISTINCT Datainizio From Riduzioni  ORDER BY Datainizio"

        Dim DbCmdDateRiduzioni As New OleDbCommand(StringaSql, CnIrpef)
        Dim DbDaDateRiduzioni As New OleDbDataAdapter(DbCmdDateRiduzioni)
        StringaSql = "SELECT Riduzioni.*, TipoRiduzioni.NomeRiduzione FROM Riduzioni , TipoRiduzioni where " _
                              & "Riduzioni.CodiceRiduzione = TipoRiduzioni.CodiceRiduzione;"

        Dim DbCmdRiduzioni As New OleDbCommand(StringaSql, CnIrpef)
        Dim DbdaRiduzioni As New OleDbDataAdapter(DbCmdRiduzioni)
        Try
            ' Open throws on a connection that is already open, hence the state check. The
            ' connection is closed afterwards either way.
            If CnIrpef.State = ConnectionState.Closed Then CnIrpef.Open()
            DbDaDateRiduzioni.Fill(DsRiduzioni, "DateRiduzioni")
            DbdaRiduzioni.Fill(DsRiduzioni, "Qriduzioni")
        Catch ex As Exception
            MostraErrore(ex, "Calcola Riduzioni")
            Return False
        Finally
            CnIrpef.Close()
        End Try
        'qUESTA PARTE E' FONDAMENTALE PER OTTENERE LA DATA DA CERCARE CON IL SELECT
        'L'ULTIMA DATA INSERITA OLTRE QUELLA DI DECORRENZA

        Dim GiornoCalcolo As Integer
        Dim MeseCalcolo As Integer
        Dim Conti As Integer

        MeseCalcolo = DataCalcolo.Month
        GiornoCalcolo = DataCalcolo.Day

        Dim SQLContingControl As String
        Dim StipendControl As Decimal
        Dim ContingControl As Decimal
        StipendControl = stipendio
        ContingControl = Contingenza
        'Responsabile della duplicazione delle ritenute 
        'Sono state messe in modo cronologico Speriamo che bastino

        If DsRiduzioni.Tables("DateRiduzioni").Rows.Count = 0 Then Return False


        SQLContingControl = "datainizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        Dim RigheTabella As DataRow()
        RigheTabella = DsRiduzioni.Tables("DateRiduzioni").Select(SQLContingControl)
        If RigheTabella.Length = 0 Then Return False
        Dim DataCaricata As Date = RigheTabella.Last.Item("DataInizio")
        SQLContingControl = "DataInizio = #" & DataCaricata.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        Dim righeTabella1 As DataRow()


        righeTabella1 = DsRiduzioni.Tables("QRiduzioni").Select(SQLContingControl)
        Dim riduzione As CLSRiduzione
        Dim rigaTabella As DataRow

        'aPERTURA RIGA RELATIVA AL CODICE TRIBUTO b8=700 rigataxdim E RITORNA 0 SE VUOTA
        Dim StiBaseCalcTrattIrpef As Decimal
        Dim StiBaseCalcPerDetrazioni As Decimal
        Dim ContinBaseCalcTrattIrpef As Decimal
        Dim COntinBaseCalcrdetrazioni As Decimal
        Dim RediffStiBaseCalcPerDetrazioni As Decimal


        For Each rigaTabella In righeTabella1

            riduzione = New CLSRiduzione

            riduzione.CodiceRiduzione = rigaTabella.Item("CodiceRiduzione")
            riduzione.NomeRiduzione = rigaTabella.Item("NomeRiduzione")
            riduzione.TipoRiduzione = rigaTabella.Item("CodiceRiduzione")

            riduzione.PercentDiStipendio = rigaTabella.Item("percstipendio")
            riduzione.PercentSuStipendio = rigaTabella.Item("percsustipendio")
            riduzione.PercentDiContingenza = rigaTabella.Item("perccontingenza")
            riduzione.PercentSuContingenza = rigaTabella.Item("percsucontingenza")
            Select Case riduzione.TipoRiduzione
                Case "TES", "INP"
                    StiBaseCalcTrattIrpef = stipendio + RetribuzProfessionale + Aggiunte
                    ContinBaseCalcTrattIrpef = Contingenza
                    StiBaseCalcPerDetrazioni = stipendio
                    COntinBaseCalcrdetrazioni = Contingenza
                    RediffStiBaseCalcPerDetrazioni = 0

                ' OPR is the only type whose taxable base leaves out RetribuzProfessionale and
                ' Aggiunte. Aggiunte goes to Calcolo as the fifth argument instead; every other
                ' type passes the same bases.
                Case "OPR"
                    StiBaseCalcTrattIrpef = stipendio
                    ContinBaseCalcTrattIrpef = Contingenza
                    StiBaseCalcPerDetrazioni = stipendio
                    COntinBaseCalcrdetrazioni = Contingenza
                    RediffStiBaseCalcPerDetrazioni = Aggiunte

                Case "FCR"
                    StiBaseCalcTrattIrpef = stipendio + RetribuzProfessionale + Aggiunte
                    ContinBaseCalcTrattIrpef = Contingenza
                    StiBaseCalcPerDetrazioni = stipendio
                    COntinBaseCalcrdetrazioni = Contingenza
                    RediffStiBaseCalcPerDetrazioni = 0

                Case "GES", "ASS"
                    StiBaseCalcTrattIrpef = stipendio + RetribuzProfessionale + Aggiunte
                    ContinBaseCalcTrattIrpef = Contingenza
                    StiBaseCalcPerDetrazioni = stipendio
                    COntinBaseCalcrdetrazioni = Contingenza
                    RediffStiBaseCalcPerDetrazioni = 0


                Case Else
                    StiBaseCalcTrattIrpef = stipendio + RetribuzProfessionale + Aggiunte
                    ContinBaseCalcTrattIrpef = Contingenza
                    StiBaseCalcPerDetrazioni = stipendio
                    COntinBaseCalcrdetrazioni = Contingenza
                    RediffStiBaseCalcPerDetrazioni = 0

            End Select


            riduzione.Calcolo(StiBaseCalcTrattIrpef, ContinBaseCalcTrattIrpef, StiBaseCalcPerDetrazioni, COntinBaseCalcrdetrazioni, _
                                RediffStiBaseCalcPerDetrazioni)

            TotaleRid += riduzione.TotaleRiduz
            TotaleRid13 += riduzione.TotaleRiduz13
            TotaleRitAggiunte += riduzione.RiduzioneAggiunte
            ' Each reduction is added and totalled first, then taken back out when excluded.
            ' Remove(Riduz.Count) drops the item just added, since Collection indexes start at 1,
            ' and the three totals fall by the same amounts.
            Riduz.Add(riduzione)
            ' ENA is kept only for Mansione 4, 5 or 10.
            If riduzione.TipoRiduzione = "ENA" And Not (Mansione = 4 Or Mansione = 5 Or Mansione = 10) Then
                Conti = Riduz.Count
                Riduz.Remove(Conti)
                TotaleRid -= (riduzione.TotaleRiduz)
                TotaleRid13 -= (riduzione.TotaleRiduz13)
                TotaleRitAggiunte -= (riduzione.RiduzioneAggiunte)


            ElseIf ((riduzione.PercentDiStipendio * riduzione.PercentSuStipendio) = 0) And _
               ((riduzione.PercentDiContingenza * riduzione.PercentSuContingenza) = 0) Then

                ' A reduction whose two percentage pairs both multiply to zero contributes nothing
                ' and is dropped.
                Conti = Riduz.Count
                Riduz.Remove(Conti)
                TotaleRid -= (riduzione.TotaleRiduz)
                TotaleRid13 -= (riduzione.TotaleRiduz13)
                TotaleRitAggiunte -= (riduzione.RiduzioneAggiunte)

            End If

        Next
        DsRiduzioni.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' Returns the marginal rate of the bracket holding Importo at DataCalcolo. It returns 0 when
    ''' the table is empty or Importo lies outside the selected bracket.
    ''' </summary>
    Public Function PercMaxsuIrpef(ByVal Importo As Decimal, ByVal DataCalcolo As Date, ByVal PercMed As Single) As Single

        Dim ImportoIniziale As Decimal
        Dim ImportoFinale As Decimal
        Dim StringaImporto As String
        Dim GiornoCalcolo As Integer
        Dim ImpostaMassima As Decimal
        Dim Percentuale As Single

        Dim StringaSql As String

        Dim ImpostaIrpef As Decimal
        Dim DifferenzaImportoIniziale As Decimal
        Dim DifferenzaImporto As Decimal

        Dim DsAliquoteIrpef As New DataSet
        StringaSql = "SELECT * From IRPEF ORDER BY Datainizio,ImportoFinale"

        Dim DbCmdIrpef As New OleDbCommand(StringaSql, CnIrpef)
        Dim DbDaIrpef As New OleDbDataAdapter(DbCmdIrpef)
        StringaSql = "SELECT DISTINCT Datainizio From IRPEF ORDER BY Datainizio"
        Dim DbCmdDateIrpef As New OleDbCommand(StringaSql, CnIrpef)
        Dim DbDaDateIrpef As New OleDbDataAdapter(DbCmdDateIrpef)
        Try
            CnIrpef.Open()
            DbDaIrpef.Fill(DsAliquoteIrpef, "AliquoteIrpef")
            DbDaDateIrpef.Fill(DsAliquoteIrpef, "DateIrpef")

        Catch Exc As Exception
            MostraErrore(Exc, "Percentuale Max su Irpef")
            Return 0
        Finally
            CnIrpef.Close()
        End Try

        'serve per controllare se è stato selezionato qualcosa
        'causa problemi per la sostituzione della virgola con il
        'punto
        If DsAliquoteIrpef.Tables("DateIrpef").Rows.Count = 0 Then Return 0

        StringaImporto = Importo.ToString

        ' A può essere o una virgola o un punto dipende
        ' dalla configurazione del pc
        'in questa funzione viene chiesto di sostituire
        ' la virgola con il punto

        StringaImporto = Replace(StringaImporto, ",", ".")


        GiornoCalcolo = DataCalcolo.Day


        StringaSql = "DataInizio <= #" & DataCalcolo.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        Dim RigheTabella As DataRow()
        RigheTabella = DsAliquoteIrpef.Tables("DateIrpef").Select(StringaSql)


        'selezione delle ultime aliquote Irpef in vigore alal data di calcolo
        Dim DataCaricata As Date = RigheTabella.Last.Item("DataInizio")
        StringaSql = "datainizio = #" & DataCaricata.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "# and ImportoIniziale <= " & StringaImporto & ""

        Dim righeTabella2 As DataRow() = DsAliquoteIrpef.Tables("AliquoteIrpef").Select(StringaSql)
        ImportoFinale = righeTabella2.Last.Item("ImportoFinale")
        ImportoIniziale = righeTabella2.Last.Item("importoiniziale")
        Percentuale = righeTabella2.Last.Item("Percentuale")
        ImpostaMassima = righeTabella2.Last.Item("ImpostaMassima")


        If ImportoIniziale > Importo Or ImportoFinale < Importo Then
            Call MsgBar("Percentuale Max su Irpef - Errore nel calcolo ", 0)
            Return 0

        End If
        DifferenzaImportoIniziale = Importo - ImportoIniziale
        DifferenzaImporto = CSng(DifferenzaImportoIniziale) * Percentuale / 100
        ImpostaIrpef = DifferenzaImporto + ImpostaMassima   ' is the Total Irpef applying the max
        If Importo > 0 Then
            PercMed = ImpostaIrpef * 100 / Importo
            DsAliquoteIrpef.Dispose()
        Else
            PercMed = 0
        End If

        Return Percentuale
    End Function

#End Region


End Module
