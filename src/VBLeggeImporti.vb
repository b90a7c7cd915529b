''' <summary>
''' Looks up the pay components and tax deductions for a job code (mansione) on a given date.
''' Amounts before the end of 1995 come from fixed Select Case tables. Later amounts come from
''' date-stamped rows in DsStipendi, reached through the job's salary level in TabMansione. Most
''' table lookups build a filter string with invariant-culture dates, keep rows whose start date is
''' on or before the calculation date, and take the last, most recent row. Deductions are read from
''' database tables over CnIrpef into a throwaway DataSet on every call. CalcolaImpScattiStip fills
''' DsCalcoli.ImportiScattiStip, which ImpScattiStip later reads, so it must run first.
''' </summary>
Module VBLeggeImporti

    ''' <summary>
    ''' Job codes matched against the TabMansione keys and the Select Case tables below; 15 and 22
    ''' to 24 are not defined here.
    ''' </summary>
    Friend Const Ausil As Integer = 1
    Friend Const AssAm As Integer = 2
    Friend Const RespAm As Integer = 3
    Friend Const Mater As Integer = 4
    Friend Const Eleme As Integer = 5
    Friend Const Diplo As Integer = 6
    Friend Const Media As Integer = 7
    Friend Const Secon As Integer = 8
    Friend Const Conse As Integer = 9
    Friend Const Diret As Integer = 10
    Friend Const Presi As Integer = 11
    Friend Const DSGA As Integer = 12
    Friend Const DirigSco As Integer = 13
    Friend Const AltraAmm As Integer = 14
    Friend Const EnteLoc As Integer = 16
    Friend Const AssTe As Integer = 17
    Friend Const GuardaRob As Integer = 18
    Friend Const AiutCuoco As Integer = 19
    Friend Const Inferm As Integer = 20
    Friend Const Cuoc As Integer = 21

    ''' <summary>
    ''' RelMed is numbered below RelEle, so RelEle (26) is the highest code defined and serves as
    ''' the upper bound in Oremansione.
    ''' </summary>
    Friend Const RelEle As Integer = 26
    Friend Const RelMed As Integer = 25


    ''' <summary>
    ''' Returns the increase for the job code multiplied by Conta, only for dates up to 31 Dec 1995;
    ''' later dates, Conta 0 and unlisted codes return 0. Example: Media with Conta 3 gives 48000 *
    ''' 3 = 144000.
    ''' </summary>
    Public Function ImpAumentiFunz(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal Conta As Byte) As Decimal
        Dim MensiliRetr As Integer
        Dim Importo As Long

        'RIF contratto 1.2.2005

        If DataCalcolo > #12/31/1995# Then Return 0
        If Conta = 0 Then Return 0

        ' Codes that share an amount are grouped in one Case; DSGA, DirigSco, AltraAmm and the
        ' other unlisted codes fall to Case Else and return 0.
        Select Case Mansione
            Case Ausil
                Importo = 12000
            Case AssAm, AssTe
                Importo = 24000
            Case RespAm
                Importo = 36000
            Case Eleme, Mater, RelEle
                Importo = 36000
            Case Diplo
                Importo = 36000
            Case Media
                Importo = 48000
            Case Secon, RelMed
                Importo = 48000
            Case Conse
                Importo = 60000
            Case Diret, Presi
                Importo = 132000
            Case Else
                Return 0
        End Select
        ' The product is formed in Long before conversion, and Conta is a Byte (at most 255), so
        ' even 132000 * 255 fits.
        Return CDec(Importo * Conta)
    End Function

    ''' <summary>
    ''' Same shape as ImpAumentiFunz but with stipend amounts, and DirigSco is included. There is no
    ''' Case Else, so an unlisted code leaves Importo at its default 0 and the result is 0. Example:
    ''' Secon with Conta 2 gives 384000 * 2 = 768000.
    ''' </summary>
    Public Function ImpAumentiStip(ByVal DataCalcolo As Date, ByVal Mansione As Integer, ByVal Conta As Byte, ByVal chiamante As Integer) As Decimal
        Dim MensiliRetr As Integer
        Dim Importo As Long

        If DataCalcolo > #12/31/1995# Then Return 0

        Select Case Mansione
            Case Ausil
                Importo = 216000
            Case AssAm, AssTe
                Importo = 264000
            Case RespAm
                Importo = 324000
            Case Mater, Eleme, RelEle
                Importo = 324000
            Case Diplo
                Importo = 324000
            Case Media
                Importo = 324000
            Case Secon, RelMed
                Importo = 384000
            Case Conse
                Importo = 528000
            Case Diret, Presi, DirigSco
                Importo = 600000
        End Select
        ' The Long product is widened to the Decimal return type; Conta 0 simply gives 0 here.
        Return Importo * Conta
    End Function

    ''' <summary>
    ''' Maps a job code to a rank from 1 to 10, grouping the same code pairs as the amount tables
    ''' above; any other code returns -1.
    ''' </summary>
    Public Function PosizMansione(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Integer

        Select Case Mansione
            Case Ausil
                Return 1
            Case AssAm, AssTe
                Return 2
            Case RespAm
                Return 3
            Case Mater, Eleme, RelEle
                Return 4
            Case Diplo
                Return 5
            Case Media
                Return 6
            Case Secon, RelMed
                Return 7
            Case Conse
                Return 8
            Case Diret, Presi, DirigSco
                Return 9
            Case DSGA
                Return 10
            Case Else
                Return -1
        End Select

    End Function
    ''' <summary>
    ''' Returns a fixed amount. DSGA from 31 Dec 2002 on gets 647.79. DirigSco and AltraAmm always
    ''' get 0. Every other code, including DSGA before that date, gets 240000 inside the dated
    ''' window and 0 outside it.
    ''' </summary>
    Public Function ImportiFissi(ByVal Mansione As Integer, ByVal DataCalcolo As Date) As Decimal

        If Mansione = DSGA And DataCalcolo >= DateSerial(2002, 12, 31) Then
            Return 647.79D
        Else
            Select Case Mansione
                Case DirigSco, AltraAmm
                    Return 0
                Case Else
                    Select Case DataCalcolo
                        ' The range is inclusive at both ends. #12/31/1995# is midnight, so a
                        ' DataCalcolo carrying a time later that day falls outside and returns 0.
                        Case DateSerial(1992, 9, 19) To #12/31/1995#
                            Return CDec(240000)
                        Case Else
                            Return 0
                    End Select
            End Select
        End If

    End Function

    ''' <summary>
    ''' Reads the additional compensation from the CompensoAggiuntivo table. Dates before 1 Jul 1999
    ''' and DirigSco return 0. Any row with anno up to Classe qualifies, not only an exact class. An
    ''' unknown job code gives level -1, which matches no row and so returns 0.
    ''' </summary>
    Public Function ImpCompAggiuntivo(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, ByVal AnnoRif As Integer) As Decimal
        Dim StringaSel As String
        Dim StringaOrd As String
        Dim Livello As Byte
        Dim TabRCompAgg As DataRow()

        'RIF contratto 1.2.2005

        On Error GoTo Errore

        If DataCalcolo < DateSerial(1999, 7, 1) Then Return 0
        If Mansione = DirigSco Then Return 0
        Livello = LivelloStipendio(Mansione)
        ' Dates are written M/dd/yyyy with the invariant culture because #...# literals in
        ' DataTable filter expressions are parsed in that month-first form whatever the machine
        ' locale.
        StringaSel = "anno <= " & CStr(Classe) & " and livello =" & Livello & " and datainizio <=#" & _
        DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        StringaOrd = "DataInizio ASC"
        ' Rows are sorted by DataInizio ascending, so Last is the row that started most recently
        ' on or before DataCalcolo.
        TabRCompAgg = DsStipendi.Tables("CompensoAggiuntivo").Select(StringaSel, StringaOrd)
        If TabRCompAgg.Length > 0 Then
            Return CDec(TabRCompAgg.Last.Item("Importo"))
        End If
        Return 0
' After ShowError, Resume Next carries on at the statement after the one that failed, so the
' function can still reach a Return.
Errore:
        ShowError()
        Resume Next
    End Function

    ''' <summary>
    ''' Returns the yearly increase (monthly Importo times 12) and sets TipoAumento to a label. The
    ''' chosen row must have a period that contains the date: datainizio on or before it and
    ''' datatermine after it. Example: Importo 50 with code "Va" returns 600 and "Vacanza Contr.".
    ''' </summary>
    Public Function VacanzAumento(ByVal DataCalcolo As Date, ByVal Classe As Integer, ByVal Mansione As Integer, ByRef TipoAumento As String) As Decimal
        ' Aumenti contrattuali per gli iscritti alla cassa
        Dim TabNM As DataView

        Dim TabAumenti As DataRow()
        Dim StringaSel As String
        Dim StringaOrd As String
        Dim Livello As Byte

        Dim DataAum As Date

        On Error GoTo Errore

        Livello = LivelloStipendio(Mansione)

        ' Before 1 Sep 1995 and from 1 Jul 2008 the class is forced to 0, so only class-0 rows can
        ' qualify then.
        If DataCalcolo < DateSerial(1995, 9, 1) Then Classe = 0
        If DataCalcolo >= DateSerial(2008, 7, 1) Then
            Classe = 0
        End If
        StringaSel = "anno <= " & CStr(Classe) & " and livello = " & Livello & " and datainizio <= #" & _
                     DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and datatermine >#" & _
                     DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"

        ' No sort order is passed, so Last is the last matching row in table order, not
        ' necessarily the latest date.
        TabAumenti = DsStipendi.Tables("VacaAumenti").Select(StringaSel)
        If TabAumenti.Length <= 0 Then
            MsgBar("Nessuna data trovata in compenso aggiuntivo", 0)
            VacanzAumento = 0
            TipoAumento = ""
        Else
            DataAum = CDate(TabAumenti.Last.Item("dataInizio"))
            Dim StrasAum As String = CStr(TabAumenti.Last.Item("TipoAumento"))
            VacanzAumento = CDec(TabAumenti.Last.Item("Importo") * 12)

            ' "AuNo" keeps the amount with an empty label. Any code not listed clears the label
            ' and returns 0 even though a row matched.
            Select Case StrasAum
                Case "Au"
                    TipoAumento = "Aumento"
                Case "Va"
                    TipoAumento = "Vacanza Contr."
                Case "AuNo"
                    TipoAumento = ""
                Case Else
                    TipoAumento = ""
                    Return 0
            End Select
        End If

        Return VacanzAumento
Errore:
        ShowError()
        Resume Next

    End Function

    Public Function ImpContingenza(ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date, Optional ByRef Stato As Integer = 0) As Decimal
        Dim Anno As Integer
        Dim TabContingenza As DataView
        Dim RigaContingenza As DataRowView
        Dim StringaSel As String
        Dim ImportoCa As Long
        Dim ImportoP As Decimal
        Dim ImportoA As Decimal
        Dim Livello As Integer
        Dim i As Integer

        ' Stato reports why 0 came back: 1 for DirigSco from 2002 on, -1 for an unknown level. In
        ' every other case Stato keeps the value the caller passed in.
        Livello = LivelloStipendio(CodiceMansione)

        'RIF contratto feb2005
        If CodiceMansione = DirigSco And DataCalcolo >= DateSerial(2002, 1, 1) Then
            Stato = 1
            Return 0
        End If

        If Livello <= 0 Then
            Stato = -1
            Return 0
        End If

        Anno = 0
        TabContingenza = New DataView(DsStipendi.Tables("Contingenza"))
        ' Anno is fixed at 0, so only year-0 rows are read, unlike ImpStipendi, which takes the
        ' year as a parameter.
        StringaSel = "anno = " & CStr(Anno) & " and livello =" & Livello & " and datainizio <=#" & _
        DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        TabContingenza.RowFilter = StringaSel
        If TabContingenza.Count > 0 Then
            ' Sorting after the filter puts the latest DataInizio last; the item at Count - 1 is
            ' that row, and its monthly amount is multiplied by 12.
            TabContingenza.Sort = "DataInizio"

            i = TabContingenza.Count
            ImportoP = CDec((TabContingenza.Item(i - 1).Item("Importo")) * 12)
            ImportoA = ImportoP
            Return ImportoA
        End If
        Return 0
    End Function


    Public Function ImpStipendi(ByVal Anno As Integer, ByVal CodiceMansione As Integer, _
                                ByVal DataCalcolo As Date) _
                                As Decimal
        ' Anno: solo gli anni 0 1 2 3 su tabella

        Dim TabRStipendi() As DataRow
        Dim StringaSel As String
        Dim StringaOrd As String
        Dim Livello As Integer

        On Error GoTo Errore
        ' Rejects negative years; year 0 is valid and is the one CalcolaImpScattiStip uses.
        If Anno + 1 <= 0 Then
            MsgBar("Errore nella ricerca degli stipendi", 0)
            Return 0
        End If

        ' DirigSco salaries are only looked up up to the end of 2001; later dates return 0 with a
        ' status message.
        If CodiceMansione = DirigSco And DataCalcolo > #12/31/2001# Then
            MsgBar("Stipendi dirgenti non presenti", 0)
            Return 0
        End If

        Livello = LivelloStipendio(CodiceMansione)

        ' The year must match exactly, while the date only needs to be on or after the row's
        ' start. The last row of the ascending sort is the salary in force.
        StringaSel = "anno = " & CStr(Anno) & " and livello =" & Livello & " and datainizio <=#" & _
        DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        StringaOrd = "DataInizio ASC"
        TabRStipendi = DsStipendi.Tables("Stipendi").Select(StringaSel, StringaOrd)
        If TabRStipendi.Length > 0 Then
            ImpStipendi = CDec(TabRStipendi.Last.Item("Importo"))
            Return ImpStipendi
        End If
        ImpStipendi = 0
        Return ImpStipendi
Errore:
        ShowError()
        Resume Next
    End Function
    ''' <summary>
    ''' Returns the function allowance, only for dates from 1 Jan 1989 through 31 Dec 1995 and for
    ''' years of 0 or more; every other input returns 0.
    ''' </summary>
    Public Function ImpFunzione(ByVal Anno As Integer, ByVal CodiceMansione As Integer, ByVal DataCalcolo As Date) As Decimal
        ' Anno: solo gli anni 0 1 2 3
        Dim TabRFunzione() As DataRow
        Dim StringaSel As String
        Dim StringaOrd As String
        Dim Livello As Integer

        On Error GoTo Errore
        If Anno + 1 <= 0 Then Return 0
        If DataCalcolo > #12/31/1995# Then Return 0
        If DataCalcolo < DateSerial(1989, 1, 1) Then Return 0

        'RIF contratto 1.2.2005
        Livello = LivelloStipendio(CodiceMansione)

        StringaSel = "anno = " & CStr(Anno) & " and livello =" & Livello & " and datainizio <=#" & _
        DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"
        StringaOrd = "DataInizio ASC"
        TabRFunzione = DsStipendi.Tables("Funzione").Select(StringaSel, StringaOrd)
        If TabRFunzione.Length > 0 Then
            Return CDec(TabRFunzione.Last.Item("Importo"))
        End If
        Return 0
Errore:
        ShowError()
        ' On error the function returns its current value, which is still 0 unless it was assigned
        ' before the failure.
        Return ImpFunzione
    End Function


    ''' <summary>
    ''' Returns the hours for a job code, or 0 with a message when the code is negative, above 26 or
    ''' not found. Rows.Find needs TabMansione to have a primary key on the code.
    ''' </summary>
    Public Function Oremansione(ByVal CodiceMansione As Integer) As Integer
        Dim MyRow As DataRow
        ' Codes above RelEle (26), the highest defined, are rejected before the lookup.
        If CodiceMansione < 0 Or CodiceMansione > RelEle Then
            MsgBar("Errore: Manca il codice della Mansione", 0)
            Return 0
        End If
        MyRow = DsStipendi.Tables("TabMansione").Rows.Find(CodiceMansione)
        If MyRow Is Nothing = False Then
            Return CInt(MyRow("OreMansione"))
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the salary level used by every amount lookup; -1 means the code was not found.
    ''' ImpContingenza turns a level of 0 or less into Stato -1.
    ''' </summary>
    Public Function LivelloStipendio(ByVal CodiceMansione As Integer) As Integer
        Dim MyRow As DataRow
        MyRow = DsStipendi.Tables("TabMansione").Rows.Find(CodiceMansione)
        If MyRow Is Nothing = False Then
            Return CInt(MyRow("LivelloStipendio"))
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            Return -1
        End If
    End Function

    Public Sub DatiMansione(ByVal CodiceMansione As Integer, ByRef NomeMansione As String, ByRef OrarioMansione As String, Optional ByRef TipoMansione As String = "")
        Dim MyRow As DataRow
        ' Outputs are cleared first, so a caller sees blanks when the code is not found.
        ' OrarioMansione is a String and receives "0".
        NomeMansione = ""
        OrarioMansione = 0
        TipoMansione = ""
        If CodiceMansione.ToString = "" Then
            MsgBar("Errore: Manca il codice della Mansione", 0)
            Return
        End If
        ' When the code is found, type, name and hours are copied from the row through implicit
        ' conversions.
        MyRow = DsStipendi.Tables("TabMansione").Rows.Find(CodiceMansione)
        If MyRow Is Nothing = False Then
            TipoMansione = MyRow("TipoMansione")
            NomeMansione = CStr(MyRow("NomeMansione"))
            OrarioMansione = MyRow("OreMansione")
        Else
            MsgBar("Errore nel codice della Mansione", 0)
        End If
    End Sub


    Public Function DatiMotivazione(ByVal CodiceMotivazione As Integer, ByRef Nomemotivazione As String) As Boolean
        Dim MyRow As DataRow
        If CodiceMotivazione.ToString = "" Then
            MsgBar("Errore: Manca il codice della Mansione", 0)
            Return False
        End If
        ' Looks the code up in TabMotivazione; when it is missing, a message is shown and
        ' Nomemotivazione keeps whatever the caller passed.
        MyRow = DsStipendi.Tables("TabMotivazione").Rows.Find(CodiceMotivazione)
        If MyRow Is Nothing = False Then
            Nomemotivazione = CStr(MyRow("NomeMotivazione"))
        Else
            MsgBar("Errore nel codice della Mansione", 0)
        End If
        ' True is returned whether or not the code was found.
        Return True
    End Function

    Friend Function ImpScattiStip(ByVal DataCorrente As Date) As Decimal
        Dim TabRDatiCar As DataRow()

        Try
            ' Reads rows that CalcolaImpScattiStip stored, keeping those dated on or before
            ' DataCorrente. With no sort given, Last is the last such row in insertion order. No
            ' rows gives 0, and an exception is reported and also gives 0.
            TabRDatiCar = DsCalcoli.ImportiScattiStip.Select("DataCorrente <= #" & DataCorrente.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#")
            If TabRDatiCar.Length = 0 Then Return 0
            Return CDec(TabRDatiCar.Last.Item("ImportoScattoStip"))
        Catch ex As Exception
            MostraErrore(ex, "Cerca Importo Scatti")
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Computes the monthly work, spouse, children and other-family deductions for the yearly
    ''' income ImportoCor. It reloads all deduction tables from CnIrpef on each call. It returns
    ''' False when loading fails or when the work, spouse or children date lists are empty. Each
    ''' output is an annual table amount divided by 12.
    ''' </summary>
    Friend Function ImpDetrazioni(ByVal DataCalcolo As Date, ByVal ImportoCor As Long, ByRef DetMoglie As Single, _
                                  ByRef DetFigli As Single, ByRef DetFam As Single, ByRef DetLav As Single) As Boolean

        Dim CNDet As OleDb.OleDbCommand
        Dim CNDDetMoglie As OleDb.OleDbCommand
        Dim CNDDetFiglio As OleDb.OleDbCommand
        Dim CNDDetAltriF As OleDb.OleDbCommand
        Dim CNDDateDetLav As OleDb.OleDbCommand
        Dim CNDDateDetMoglie As OleDb.OleDbCommand
        Dim CNDDateDetFiglio As OleDb.OleDbCommand
        Dim CNDDateDetAltriF As OleDb.OleDbCommand

        Dim DaDateDetLav As OleDb.OleDbDataAdapter
        Dim DaDateDetMoglie As OleDb.OleDbDataAdapter
        Dim DaDateDetFiglio As OleDb.OleDbDataAdapter
        Dim DaDateDetAltriF As OleDb.OleDbDataAdapter
        Dim DaDetLav As OleDb.OleDbDataAdapter
        Dim DaDetMoglie As OleDb.OleDbDataAdapter
        Dim DaDetFiglio As OleDb.OleDbDataAdapter
        Dim DaDetAltriF As OleDb.OleDbDataAdapter

        Dim Dataset As DataSet
        Dim StringaSql As String
        Dim MDetMoglie As Integer
        Dim ImportoD As Decimal
        Dim ImportoDtmp As Decimal
        Dim ImpFam As Decimal
        Dim ImpMoglie, ImpFiglio As Decimal
        Dim ImportoAltriF As Decimal
        Dim NFigli As Integer
        Dim i As Integer, j As Integer


        ImportoD = ImportoCor

        Dataset = New DataSet

        ' Each table is paired with a DISTINCT Datainizio query; only the row counts of those date
        ' lists are used, as guards.
        StringaSql = "SELECT  *  From DetrazioniLavoro  " & _
        "ORDER BY Datainizio,ImportoFinale"
        CNDet = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetLav = New OleDb.OleDbDataAdapter(CNDet)
        StringaSql = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
        CNDDateDetLav = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetLav = New OleDb.OleDbDataAdapter(CNDDateDetLav)
        StringaSql = "SELECT  *  From DetrazioniMoglie  " & _
        "ORDER BY Datainizio,ImportoFinale"
        CNDDetMoglie = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetMoglie = New OleDb.OleDbDataAdapter(CNDDetMoglie)
        StringaSql = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        CNDDateDetMoglie = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetMoglie = New OleDb.OleDbDataAdapter(CNDDateDetMoglie)
        StringaSql = "SELECT  *  From DetrazioniFigli  " & _
        "ORDER BY Datainizio,ImportoFinale"
        CNDDetFiglio = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetFiglio = New OleDb.OleDbDataAdapter(CNDDetFiglio)
        StringaSql = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        CNDDateDetFiglio = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetFiglio = New OleDb.OleDbDataAdapter(CNDDateDetFiglio)
        StringaSql = "SELECT  *  From Detrazionialtrifamiliari  " & _
        "ORDER BY Datainizio,ImportoFinale"
        CNDDetAltriF = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetAltriF = New OleDb.OleDbDataAdapter(CNDDetAltriF)
        StringaSql = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        CNDDateDetAltriF = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetAltriF = New OleDb.OleDbDataAdapter(CNDDateDetAltriF)

        Try

            ' The connection is opened explicitly so all eight fills share it; Finally closes it
            ' even when a fill throws.
            CnIrpef.Open()

            DaDetLav.Fill(Dataset, "DetrazioniLav")
            DaDateDetLav.Fill(Dataset, "DateDetrazioniLav")
            DaDetMoglie.Fill(Dataset, "DetrazioniMoglie")
            DaDateDetMoglie.Fill(Dataset, "DateDetrazioniMoglie")
            DaDetFiglio.Fill(Dataset, "DetrazioniFigli")
            DaDateDetFiglio.Fill(Dataset, "DateDetrazioniFigli")
            DaDetAltriF.Fill(Dataset, "DetrazioniAltriFam")
            DaDateDetAltriF.Fill(Dataset, "DateDetrazioniAltriFam")
        Catch ex As Exception
            Return False
        Finally
            CnIrpef.Close()
        End Try

        If Dataset.Tables("DateDetrazioniLav").Rows.Count = 0 Or _
           Dataset.Tables("DateDetrazioniMoglie").Rows.Count = 0 Then
            Return False
        End If
        If Dataset.Tables("DateDetrazioniFigli").Rows.Count = 0 Then
            Return False
        End If

        j = DataCalcolo.Day
        Dim StringaSel As String
        Dim TabRDetLav As DataRow()
        Dim TabRDetMoglie As DataRow()
        Dim TabRDetFiglio As DataRow()

        ' The income bracket is half-open: ImportoIniziale <= income < ImportoFinale. Rows arrive
        ' ordered by Datainizio, so Last is the latest start date among matching rows.
        StringaSel = "Datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and  ImportoFinale > " & CStr(ImportoD) & _
                    " and  ImportoIniziale <= " & CStr(ImportoD) & ""

        TabRDetLav = Dataset.Tables("DetrazioniLav").Select(StringaSel)
        ' Nessuna tabella in vigore alla data: nessuna detrazione, come senza tabelle
        If TabRDetLav.Length = 0 Then Return False
        DetLav = TabRDetLav.Last.Item("importodetrazione") / 12


        ' The spouse and children tables use the same date and bracket filter as the work table.
        TabRDetMoglie = Dataset.Tables("DetrazioniMoglie").Select(StringaSel)
        ImpMoglie = TabRDetMoglie.Last.Item("detrazionemoglie")
        TabRDetFiglio = Dataset.Tables("DetrazioniFigli").Select(StringaSel)
        ImpFiglio = TabRDetFiglio.Last.Item("detrazionefiglio")

        Dim TabRDetAltriF As DataRow()
        Dim DetrAltriFam As Single
        Dim NAltriF As Integer

        ' DetFam is written only when other-family dates exist; otherwise it keeps the caller's
        ' value.
        If Dataset.Tables("DateDetrazioniAltriFam").Rows.Count > 0 Then
            TabRDetAltriF = Dataset.Tables("DetrazioniAltriFam").Select(StringaSel)
            DetrAltriFam = CSng(TabRDetAltriF.Last.Item("importodetrazione") / 12)
            NAltriF = C_Anagrafe.NumeroAltriFam
            DetFam = NAltriF * DetrAltriFam
        End If

        ' The dependent data comes from C_Anagrafe. DatoConiuge selects one of three modes: 0
        ' gives the full spouse deduction, 1 gives none, and 2 moves the spouse deduction onto the
        ' first child.
        MDetMoglie = CInt(C_Anagrafe.DatoConiuge)
        ' AUMENTI FIGLI A PARTIRE DAL 1/1/2002
        NFigli = C_Anagrafe.NumeroFigliMag3

        If MDetMoglie = 0 Then
            DetMoglie = CSng(ImpMoglie / 12)
        ElseIf MDetMoglie = 1 Then
            DetMoglie = 0
            ' Integer assignment rounds half to even, so 3 children become 2 (1.5 rounds to 2) and
            ' 5 become 2 (2.5 rounds to 2). The test is strictly after 1 Jan 2002, while mode 2
            ' switches rules on that date itself.
            If DataCalcolo > DateSerial(2002, 1, 1) Then NFigli = NFigli / 2
        ElseIf MDetMoglie = 2 Then ' Non è a carico, ma lo sarà forse in seguito
            DetMoglie = 0
            If NFigli > 0 Then
                ' In mode 2 the first child gets the spouse amount. Before 2002 each remaining
                ' child counts twice, for example 3 children become (3 - 1) * 2 = 4 child amounts;
                ' from 2002 they become 2.
                DetFigli = CSng(ImpMoglie / 12)
                If DataCalcolo < DateSerial(2002, 1, 1) Then
                    NFigli = (NFigli - 1) * 2
                Else
                    NFigli = (NFigli - 1)
                End If
            End If
        End If

        ' DetFigli is added to rather than assigned, so the caller must pass it in as 0; otherwise
        ' the previous value is carried into the result.
        DetFigli = DetFigli + CSng(NFigli * ImpFiglio / 12)
        Return True
    End Function
    ''' <summary>
    ''' Newer deduction rules in which amounts shrink linearly across each income bracket. When
    ''' TipoLavoro is "Pensione", the work deduction is read from DetrazioniPensioni instead of
    ''' DetrazioniLavoro. Outputs with no matching row keep the caller's values.
    ''' </summary>
    Friend Function ImpDetrazioni2007(ByVal DataCalcolo As Date, ByVal ImportoCor As Long, ByRef DetMoglie As Single, _
                                ByRef DetFigli As Single, ByRef DetFam As Single, ByRef DetLav As Single, _
                                 Optional ByRef TipoLavoro As String = "") As Boolean
        Dim ImpMoglie As Single
        Dim CNDetFiglio As OleDb.OleDbCommand
        Dim CNDetLav As OleDb.OleDbCommand
        Dim CNDetMoglie As OleDb.OleDbCommand
        Dim CNDetAltriF As OleDb.OleDbCommand
        Dim CNDateDetFiglio As OleDb.OleDbCommand
        Dim CNDateDetLav As OleDb.OleDbCommand
        Dim CNDateDetMoglie As OleDb.OleDbCommand
        Dim CNDateDetAltriF As OleDb.OleDbCommand

        Dim DainizioDetrLav As Date

        Dim DaDetFiglio As OleDb.OleDbDataAdapter
        Dim DaDetLav As OleDb.OleDbDataAdapter
        Dim DaDetMoglie As OleDb.OleDbDataAdapter
        Dim DaDetAltriF As OleDb.OleDbDataAdapter
        Dim DaDateDetFiglio As OleDb.OleDbDataAdapter
        Dim DaDateDetLav As OleDb.OleDbDataAdapter
        Dim DaDateDetMoglie As OleDb.OleDbDataAdapter
        Dim DaDateDetAltriF As OleDb.OleDbDataAdapter

        Dim ImportoA As Decimal
        Dim ImportoP As Single
        Dim ImportoD As Decimal
        Dim ImpMinimaA As Decimal
        Dim ImpMinimaP As Decimal
        Dim ImportoDtmp As Decimal
        Dim ImpFam As Decimal
        Dim ImportoAltriF As Decimal
        Dim Dataset As DataSet

        Dim TabDetrLav As DataView
        Dim TabDDetrLav As DataView
        Dim TabDetrMoglie As DataView
        Dim TabDDetrMoglie As DataView
        Dim TabDetrFiglio As DataView
        Dim TabDDetrFiglio As DataView
        Dim TabDetrAltriF As DataView
        Dim TabDDetrAltriF As DataView

        Dim TabRDetAltriF As DataRow()

        Dim DetrMoglie As Single
        Dim CDetMoglie As Single
        Dim DetrFiglio As Single
        Dim Nfigli As Integer
        Dim Detrfam As Single
        Dim CMoglie As Integer
        Dim MDetMoglie As Single
        Dim NAltriF As Integer
        Dim Condiz As Boolean
        Dim StringaSql As String
        Dim StringaSel As String
        Dim StringaOrd As String
        Dim NDDetrLav As Integer

        Dim NDDetrMoglie As Integer
        Dim NDDetrFiglio As Integer

        Dim NDDetrAltrfam As Integer
        Dim IMp As Decimal
        Dim i As Integer
        Dim IMpFiglio As Single

        ' CMoglie, Nfigli and NAltriF start at 0 here. The first branch therefore sets MDetMoglie
        ' to 1, the children block below is skipped, and DetFam comes out 0.
        ImportoD = ImportoCor
        CMoglie = 0
        Nfigli = 0
        NAltriF = 0

        If CMoglie = 0 Then
            MDetMoglie = 1
        ElseIf CMoglie = 1 Then
            MDetMoglie = 0
        ElseIf CMoglie = 2 And Nfigli > 0 Then
            MDetMoglie = 1
            Nfigli = Nfigli - 1
            If Nfigli < 0 Then Nfigli = 0
        End If


        Dataset = New DataSet

        DaDetLav = New OleDb.OleDbDataAdapter()
        DaDateDetLav = New OleDb.OleDbDataAdapter()
        If TipoLavoro = "Pensione" Then
            StringaSql = "SELECT  *  From DetrazioniPensioni  " & _
                        "ORDER BY Datainizio, ImportoFinale"
            CNDetLav = New OleDb.OleDbCommand(StringaSql, CnIrpef)
            DaDetLav.SelectCommand = CNDetLav
            StringaSql = "SELECT DISTINCT Datainizio From DetrazioniPensioni  ORDER BY Datainizio"
            CNDateDetLav = New OleDb.OleDbCommand(StringaSql, CnIrpef)
            DaDateDetLav.SelectCommand = CNDateDetLav
        Else
            StringaSql = "SELECT  *  From DetrazioniLavoro  " & _
                        "ORDER BY Datainizio, ImportoFinale"
            CNDetLav = New OleDb.OleDbCommand(StringaSql, CnIrpef)
            DaDetLav.SelectCommand = CNDetLav
            StringaSql = "SELECT DISTINCT Datainizio From detrazionilavoro  ORDER BY Datainizio"
            CNDateDetLav = New OleDb.OleDbCommand(StringaSql, CnIrpef)
            DaDateDetLav.SelectCommand = CNDateDetLav
        End If

        StringaSql = "SELECT  *  From DetrazioniMoglie  " & _
                     "ORDER BY Datainizio, ImportoFinale"
        CNDetMoglie = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetMoglie = New OleDb.OleDbDataAdapter(CNDetMoglie)

        StringaSql = "SELECT DISTINCT Datainizio From Detrazionimoglie  ORDER BY Datainizio"
        CNDateDetMoglie = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetMoglie = New OleDb.OleDbDataAdapter(CNDateDetMoglie)

        StringaSql = "SELECT  *  From DetrazioniFigli  " & _
                    "ORDER BY Datainizio,ImportoFinale"
        CNDetFiglio = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetFiglio = New OleDb.OleDbDataAdapter(CNDetFiglio)

        StringaSql = "SELECT DISTINCT Datainizio From Detrazionifigli  ORDER BY Datainizio"
        CNDateDetFiglio = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetFiglio = New OleDb.OleDbDataAdapter(CNDateDetFiglio)

        StringaSql = "SELECT  *  From Detrazionialtrifamiliari  " & _
                      "ORDER BY Datainizio,ImportoFinale"
        CNDetAltriF = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDetAltriF = New OleDb.OleDbDataAdapter(CNDetAltriF)


        StringaSql = "SELECT DISTINCT Datainizio From Detrazionialtrifamiliari  ORDER BY Datainizio"
        CNDateDetAltriF = New OleDb.OleDbCommand(StringaSql, CnIrpef)
        DaDateDetAltriF = New OleDb.OleDbDataAdapter(CNDateDetAltriF)


        ' All eight tables are loaded over one open connection. A failure is reported and returns
        ' False, and the connection is closed in both cases.
        Try
            CnIrpef.Open()
            DaDetLav.Fill(Dataset, "DetrazioniLav")
            DaDateDetLav.Fill(Dataset, "DateDetrazioniLav")
            DaDetMoglie.Fill(Dataset, "DetrazioniMoglie")
            DaDateDetMoglie.Fill(Dataset, "DateDetrazioniMoglie")
            DaDetFiglio.Fill(Dataset, "DetrazioniFigli")
            DaDateDetFiglio.Fill(Dataset, "DateDetrazioniFigli")
            DaDetAltriF.Fill(Dataset, "Detrazionialtrifamiliari")
            DaDateDetAltriF.Fill(Dataset, "DateDetrazionialtrifamiliari")
        Catch ex As Exception
            MostraErrore(ex, "Calcolo Detrazioni")
            Return False
        Finally
            CnIrpef.Close()
        End Try

        TabDetrLav = New DataView(Dataset.Tables("DetrazioniLav"))
        TabDDetrLav = New DataView(Dataset.Tables("DateDetrazioniLav"))
        NDDetrLav = TabDDetrLav.Count

        TabDetrMoglie = New DataView(Dataset.Tables("DetrazioniMoglie"))
        TabDDetrMoglie = New DataView(Dataset.Tables("DateDetrazioniMoglie"))
        NDDetrMoglie = TabDDetrMoglie.Count


        TabDetrFiglio = New DataView(Dataset.Tables("DetrazioniFigli"))
        TabDDetrFiglio = New DataView(Dataset.Tables("DateDetrazioniFigli"))
        NDDetrFiglio = TabDDetrFiglio.Count


        TabDetrAltriF = New DataView(Dataset.Tables("Detrazionialtrifamiliari"))
        TabDDetrAltriF = New DataView(Dataset.Tables("DateDetrazionialtrifamiliari"))
        NDDetrAltrfam = TabDDetrAltriF.Count


        Dim TabRDetrLav As DataRow()
        Dim STabRDetrLav As Single
        Dim TabRDetrMoglie As DataRow()
        Dim STabRDetrMoglie As Single
        Dim TabRDetrFiglio As DataRow()
        Dim STabRDetrFiglio As Single
        Dim CDetrfAltri As Single

        StringaSel = "Datainizio <= #" & DataCalcolo.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and  ImportoFinale > " & CStr(ImportoD) & _
                     " and  ImportoIniziale <= " & CStr(ImportoD) & ""
        StringaOrd = "DataInizio ASC"

        ' False is returned only when both the work and the spouse date lists are empty; either
        ' one alone is enough to continue.
        If NDDetrLav = 0 And NDDetrMoglie = 0 Then Return False

        ImpMinimaA = 0
        If NDDetrLav > 0 Then
            TabRDetrLav = Dataset.Tables("DetrazioniLav").Select(StringaSel, StringaOrd)
            If TabRDetrLav.Length > 0 Then
                DetLav = CSng(TabRDetrLav.Last.Item("importodetrazione"))
                ImpMinimaA = CDec(TabRDetrLav.Last.Item("DetrazioneMinima"))
                ImportoA = CDec(TabRDetrLav.Last.Item("ImportoFinale"))
                ImpMinimaP = CDec(TabRDetrLav.Last.Item("importoiniziale"))
                ' Taper fraction = (ImportoFinale - income) / (ImportoFinale - ImportoIniziale): 1
                ' at the bottom of the bracket, falling toward 0 at the top. Example: bracket 8000
                ' to 15000 and income 10000 give 5000 / 7000, about 0.714.
                STabRDetrLav = CSng((ImportoA - ImportoCor) / (ImportoA - ImpMinimaP))
                ' The minimum is added to the tapered deduction before taking the monthly amount.
                ' Example: minimum 100 and deduction 700 give (100 + 700 * 0.714) / 12 = 600 / 12
                ' = 50.
                DetLav = (CSng(ImpMinimaA) + DetLav * STabRDetrLav) / 12
            End If
        End If

        If NDDetrMoglie > 0 And MDetMoglie > 0 Then
            TabRDetrMoglie = Dataset.Tables("DetrazioniMoglie").Select(StringaSel, StringaOrd)
            If TabRDetrMoglie.Length > 0 Then
                ImpMinimaA = CDec(TabRDetrMoglie.Last.Item("DetrazioneMinima"))
                ImportoA = CDec(TabRDetrMoglie.Last.Item("ImportoFinale"))
                ImpMinimaP = CDec(TabRDetrMoglie.Last.Item("importoiniziale"))
                CDetMoglie = CSng(TabRDetrMoglie.Last.Item("detrazionemoglie"))
                ' The spouse deduction uses the same taper, then is raised to DetrazioneMinima if
                ' it falls below it, and is scaled by MDetMoglie before dividing by 12.
                STabRDetrMoglie = CSng((ImportoA - ImportoCor) / (ImportoA - ImpMinimaP))
                CDetMoglie = CDetMoglie * STabRDetrMoglie
                If CDetMoglie < ImpMinimaA Then CDetMoglie = CSng(ImpMinimaA)
                DetMoglie = MDetMoglie * CDetMoglie / 12
            End If
        End If

        If NDDetrFiglio > 0 And Nfigli > 0 Then
            TabRDetrFiglio = Dataset.Tables("DetrazioniFigli").Select(StringaSel, StringaOrd)
            If TabRDetrFiglio.Length > 0 Then
                DetrFiglio = CSng(TabRDetrFiglio.Last.Item("detrazionefiglio"))
                ImportoA = CDec(TabRDetrFiglio.Last.Item("ImportoFinale"))
                ImpMinimaP = CDec(TabRDetrFiglio.Last.Item("importoiniziale"))

                ' With a single child the fraction stays 1, so the full per-child amount applies.
                STabRDetrFiglio = 1
                If Nfigli > 1 Then
                    ' Each child beyond the first raises the upper limit by 15000, and the
                    ' fraction is measured from 0 rather than from ImportoIniziale. Example: limit
                    ' 95000, 2 children and income 55000 give (110000 - 55000) / 110000 = 0.5.
                    STabRDetrFiglio = CSng((ImportoA + 15000 * (Nfigli - 1) - ImportoCor) / (ImportoA + 15000 * (Nfigli - 1)))
                    ' The fraction is clamped to the range 0 to 1, so incomes above the raised
                    ' limit give 0 instead of a negative deduction.
                    If STabRDetrFiglio > 1 Then
                        STabRDetrFiglio = 1
                    ElseIf STabRDetrFiglio < 0 Then
                        STabRDetrFiglio = 0
                    End If
                End If

                DetFigli = Nfigli * DetrFiglio * STabRDetrFiglio / 12
            End If
        End If

        ' Detrazioni altri familiari
        If NDDetrAltrfam > 0 Then
            TabRDetAltriF = Dataset.Tables("Detrazionialtrifamiliari").Select(StringaSel, StringaOrd)
            If TabRDetAltriF.Length > 0 Then
                Detrfam = CSng(TabRDetAltriF.Last.Item("detrazionealtri"))
                ' The other-family amount is the per-person deduction times NAltriF, per month.
                DetFam = NAltriF * Detrfam / 12
            End If
        End If
        ' The DataSet and views are released only after the results have been copied into the
        ' ByRef outputs.
        Dataset.Dispose()
        TabDetrAltriF.Dispose()
        TabDetrAltriF.Dispose()

        TabDDetrLav.Dispose()

        TabDDetrAltriF.Dispose()

        TabDetrMoglie.Dispose()

        TabDetrFiglio.Dispose()

        TabDDetrMoglie.Dispose()
        TabDDetrFiglio.Dispose()
        TabDetrAltriF.Dispose()
        TabDDetrAltriF.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' Rebuilds DsCalcoli.ImportiScattiStip for the current worker (C_Anagrafe.CodiceDipende),
    ''' taking only career rows with ScattoStip above 0. Each row is priced by calling ImpStipendi
    ''' with year 0 at the row's date. A row that fails is reported and skipped, and the loop goes
    ''' on.
    ''' </summary>
    Friend Function CalcolaImpScattiStip(ByVal TabDatiCarriera As DataTable) As Boolean

        Dim NRDCarriera As DataRow
        Dim ImpStip As Decimal
        Dim ImpAsp As Decimal
        Dim dcor As Date
        Dim CodiceMansione As Integer
        Dim Scatto As Integer
        Dim NrScatto As DataRow

        ' The table is cleared first, so rows from an earlier worker or run never mix into
        ' ImpScattiStip lookups.
        DsCalcoli.ImportiScattiStip.Clear()

        Try

            Dim TabRDatiCar As DataRow() = TabDatiCarriera.Select("CodiceLavoratore = '" & C_Anagrafe.CodiceDipende & _
                                                       "' and Scattostip >0")
            For Each NRDCarriera In TabRDatiCar
                Try
                    dcor = CDate(NRDCarriera.Item("DataCorrente"))
                    Scatto = NRDCarriera.Item("ScattoStip")
                    CodiceMansione = NRDCarriera.Item("CodiceMansioneStipendio")
                    ImpStip = ImpStipendi(0, CodiceMansione, dcor)
                    ' Each step is worth 2.5% of the base salary. Example: salary 20000 with 3
                    ' steps gives 20000 * 3 * 2.5 / 100 = 1500.
                    ImpAsp = CDec(ImpStip * Scatto * 2.5 / 100)
                    ' Math.Round with two digits uses the default round-half-to-even.
                    ImpAsp = Math.Round(ImpAsp, 2)
                    Dim NewRowimpScatto As DataRow = DsCalcoli.ImportiScattiStip.NewRow
                    With NewRowimpScatto
                        .Item("CodiceLavoratore") = NRDCarriera.Item("CodiceLavoratore")
                        .Item("DataCorrente") = NRDCarriera.Item("DataCorrente")
                        .Item("CodiceMotivazione") = NRDCarriera.Item("CodiceMotivazione")
                        .Item("C_motivazione") = NRDCarriera.Item("C_motivazione")
                        .Item("ImportoScattoStip") = ImpAsp
                    End With
                    ' Adding the row enforces the table's constraints; a duplicate key raises
                    ' ConstraintException, which is caught separately below so its message names
                    ' the duplicate.
                    DsCalcoli.ImportiScattiStip.Rows.Add(NewRowimpScatto)

                Catch ex0 As ConstraintException
                    MostraErrore(ex0, "Calcolo Scatti: Valore Duplicato")
                Catch ex As Exception
                    MostraErrore(ex, "Calcolo Scatti")
                End Try
            Next

        Catch ex As Exception
            MostraErrore(ex, "Calcolo Scatti_Tutti")
            Return False
        End Try

        ' False is returned when no row was stored, including when every row failed or none had
        ' steps.
        If DsCalcoli.ImportiScattiStip.Rows.Count <= 0 Then Return False
        Return True
    End Function
    Public Function ImpAdPersona(ByVal DataCalcolo As Date, ByVal Stato As Integer) As Decimal

        Return 0
    End Function

    ''' <summary>
    ''' Reads TabMansione from DsArchivi, not DsStipendi. OrarioMansione is set only when the code
    ''' is found; a missing code returns an empty name with a message.
    ''' </summary>
    Public Function TrovaNomeMansione(ByVal Codice As Integer, Optional ByRef OrarioMansione As Integer = 0) As String
        Dim MyRow As DataRow
        MyRow = DsArchivi.Tables("TabMansione").Rows.Find(Codice)
        If MyRow Is Nothing = False Then
            OrarioMansione = MyRow("OreMansione")
            Return MyRow("NomeMansione").ToString
        Else
            MsgBar("Errore nel codice della Mansione", 0)
            Return ""
        End If
    End Function

    Public Function TrovaNomeMotivazione(ByVal Codice As Integer) As String
        Dim MyRow As DataRow

        ' Code 100 returns a fixed label without touching the table.
        If Codice = 100 Then Return "DatoFornito"
        Try
            ' A code that is not found leaves MyRow as Nothing; indexing it then throws, and the
            ' catch reports the error and returns an empty string.
            MyRow = DsArchivi.Tables("TabMotivazione").Rows.Find(Codice)
            Return MyRow("NomeMotivazione").ToString
        Catch ex As Exception
            MostraErrore(ex, "Tabella Motivazione")
            Return ""
        End Try

    End Function
End Module
