Imports System.Drawing.Printing

Module VBStampaReport

    ''' <summary>
    ''' These fonts are shared by every table here. They live as long as the module and are not
    ''' rebuilt for each page.
    ''' </summary>
    Private Font8 As New Font("Arial", 8, FontStyle.Regular)
    Private Font9 As New Font("Arial", 9, FontStyle.Regular)
    Private Font9I As New Font("Arial", 9, FontStyle.Italic)

    ''' <summary>
    ''' A width of 0.05 is below one device unit. GDI+ draws such a pen at the thinnest width the
    ''' device shows, so cell borders stay hairlines.
    ''' </summary>
    Private PennaCor As New Pen(Color.Black, 0.05)       'Colore della penna

    'Altezza stringa base Font8 e Font9
    Private Altezza8 As Integer = Font8.Height
    ''' <summary>
    ''' The heights are read once, when the module is first used. Assigning another font to Font8 or
    ''' Font9 later does not update them.
    ''' </summary>
    Private Altezza9 As Integer = Font9.Height
#Region "Stampe Tabelle"

#Region "Anni Preruolo/Religione"

    ''' <summary>
    ''' Corpo degli anni di preruolo/religione
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiPreRuolo"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="YIN"></param>
    ''' <param name="YFIN"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function StampaCorpoDatiPreRuoloReligione(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As PrintPageEventArgs) As Boolean

        ' Dichiarazione variabili
        Dim RipetiIntesta As Boolean

        ' Eleven columns from a fixed left offset, filled in (column, row) order. Records stop
        ' being placed once PosiY passes YFIN.
        Dim Intesta(11) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaC(11) As Integer
        Dim PosiX(11) As Integer
        Dim Titolo(12) As String
        Dim Altezza As Integer = Altezza8
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer


        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************

        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase
        Dim TitoloSize As Integer = 12

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        Dim Colonna6 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(15)
        Dim Colonna4 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(105)
        Dim Colonna3 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(135)
        Dim Colonna2 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(145)
        Dim Colonna1 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(155)

        'Larghezza colonne
        ReDim Titolo(11)                    'Dimensiona Titolo
        ReDim Intesta(11)                    'Dimensiona Intesta
        ReDim LarghezzaC(11)                 'Dimensiona LarghezzaC
        ReDim PosiX(11)                      'Dimensiona PosiX

        Titolo(1) = "Nomina"
        Titolo(2) = "Mansione"
        Titolo(3) = "Data Inizio"
        Titolo(4) = "Data Fine"
        Titolo(5) = "Ore Fatte"
        Titolo(6) = "Scuola"
        Titolo(7) = "Anni"
        Titolo(8) = "Mesi"
        Titolo(9) = "Gior"
        Titolo(10) = "Pos Tit"
        Titolo(11) = "Rg. Str"

        ' Widths are in the units taken by TrasformainCentPollici and are converted one column at
        ' a time. Scuola gets 35, and the five count and flag columns get 8 each.
        LarghezzaC(1) = (TrasformainCentPollici(33))
        LarghezzaC(2) = (TrasformainCentPollici(42))
        LarghezzaC(3) = (TrasformainCentPollici(18))
        LarghezzaC(4) = (TrasformainCentPollici(18))
        LarghezzaC(5) = (TrasformainCentPollici(8))
        LarghezzaC(6) = (TrasformainCentPollici(35))
        LarghezzaC(7) = (TrasformainCentPollici(8))
        LarghezzaC(8) = (TrasformainCentPollici(8))
        LarghezzaC(9) = (TrasformainCentPollici(8))
        LarghezzaC(10) = (TrasformainCentPollici(8))
        LarghezzaC(11) = (TrasformainCentPollici(8))

        'Costruzione dell'array Delle Posizioni (X)
        PosiX(1) = (TrasformainCentPollici(7))
        ' Each column starts where the previous one ends. PosiX(3) = TrasformainCentPollici(7) +
        ' width 1 + width 2. The eleven widths sum to 194 before conversion.
        For Numero As Integer = 2 To 11
            PosiX(Numero) = PosiX(Numero - 1) + LarghezzaC(Numero - 1)
        Next

        ' **********************************************
        ' ** Varie / Inizializzazioni
        ' **********************************************

        Dim IndiceColonna As Integer = 1        'Inizializza la Colonna
        Dim Indice As Integer = 2               'Indice colonna da stampare
        Dim IndiceColEff As Integer = 1
        ' PosiY starts one line below YIN, leaving a blank line above the header.
        Dim PosiY As Integer = YIN + Altezza


        ' The header loop also advances IndiceColonna, so the title of column N goes to second
        ' index N. With 11 columns the titles fill indexes 1 to 11, and after the extra step below
        ' the first record goes to index 13.
        For Colonna As Integer = 1 To 11
            ' Creazione delle intestazioni da stampare
            DatiStampa(Colonna, IndiceColonna).Nome = "Nome"
            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(Colonna)

            DatiStampa(Colonna, IndiceColonna).Font = Font8                                     'Carattere testo
            DatiStampa(Colonna, IndiceColonna).Coloretesto = Brushes.Black                      'Colore Testo
            DatiStampa(Colonna, IndiceColonna).PennaRettangolo = PennaCor                       'Colore Penna
            DatiStampa(Colonna, IndiceColonna).PennaTesto = PennaCor
            DatiStampa(Colonna, IndiceColonna).ColoreRettangolo = Brushes.Black                 'Colore Rettangolo
            DatiStampa(Colonna, IndiceColonna).ColoraRettangolo = False                         'Colora Rettangolo
            DatiStampa(Colonna, IndiceColonna).DisegnaRettangolo = True                         'Disegna Rettangolo
            ' Indice is 2, so header cells are two lines tall. PosiY is moved down by the same two
            ' lines after the loop, and the two values must stay equal or the body overlaps the
            ' header.
            DatiStampa(Colonna, IndiceColonna).RapportoAltezzaRiga = Indice                     'Moltiplicatore Altezza Riga
            ' Dati sistemazione delle colonne
            DatiStampa(Colonna, IndiceColonna).Larghezza = LarghezzaC(Colonna)
            DatiStampa(Colonna, IndiceColonna).LarghezzaF = LarghezzaC(Colonna)
            DatiStampa(Colonna, IndiceColonna).AllineamentoF = StringAlignment.Center
            DatiStampa(Colonna, IndiceColonna).PosiX = PosiX(Colonna)                           'Posizione X
            DatiStampa(Colonna, IndiceColonna).PosiY = PosiY                                    'Posizione Y

            ' Passa alla cella successiva
            IndiceColonna += 1
        Next

        PosiY += Altezza * Indice
        IndiceColonna += 1

        ' Imposta l'indice di corsa a partire dall'inizio
        IndiceCor = 0

        Dim Nomina As String
        Dim Mansione As String


        Dim Allineamento As StringAlignment = StringAlignment.Center

        Try
            ' The outer Try sees only errors outside the cells, such as DatiPreRuolo being
            ' Nothing. The error is then shown and False returned, with the header cells already
            ' filled.
            For Each rigaserv As DataRow In DatiPreRuolo.Rows
                ' IndiceCor counts the records placed, the last one included. It is reset to 0
                ' above, so every call starts again from the first record of the table.
                IndiceCor += 1

                For ColonnaDati As Integer = 1 To 11                    'Legge le colonne da stampare
                    ' Each cell has its own Try. A value that fails to convert (CStr or CBool on
                    ' DBNull, or a null date assigned to Date) skips this cell's text and
                    ' formatting, and the cell keeps whatever it held before. The remaining
                    ' columns of the row are still filled.
                    Try
                        Select Case ColonnaDati
                            Case 1
                                ' Columns 1 and 2 use ToString, which turns DBNull into an empty
                                ' string instead of failing. The other columns go through CStr or
                                ' a conversion, and a DBNull there leaves the cell unfilled.
                                DatiStampa(1, IndiceColonna).Testo = rigaserv("C_Nomina").ToString
                                Allineamento = StringAlignment.Near
                            Case 2
                                DatiStampa(2, IndiceColonna).Testo = rigaserv("C_Mansione").ToString
                                Allineamento = StringAlignment.Near
                            Case 3
                                ' Implicit conversion to Date fails on DBNull, so a period with no
                                ' start date loses only this cell. ToShortDateString follows the
                                ' current culture.
                                Dim DataInizio As Date = rigaserv("DataInizio")
                                DatiStampa(3, IndiceColonna).Testo = DataInizio.ToShortDateString
                                Allineamento = StringAlignment.Center
                            Case 4
                                Dim DataFine As Date = rigaserv("DataFine")
                                DatiStampa(4, IndiceColonna).Testo = DataFine.ToShortDateString
                                Allineamento = StringAlignment.Center
                            Case 5
                                DatiStampa(5, IndiceColonna).Testo = CStr(rigaserv("OrarioSvolto"))
                                Allineamento = StringAlignment.Center
                            Case 6
                                DatiStampa(6, IndiceColonna).Testo = CStr(rigaserv("C_scuola"))
                                Allineamento = StringAlignment.Near
                            Case 7
                                DatiStampa(7, IndiceColonna).Testo = CStr(rigaserv("Anni"))
                                Allineamento = StringAlignment.Center
                            Case 8
                                DatiStampa(8, IndiceColonna).Testo = CStr(rigaserv("Mesi"))
                                Allineamento = StringAlignment.Center
                            Case 9
                                DatiStampa(9, IndiceColonna).Testo = CStr(rigaserv("Giorni"))
                                Allineamento = StringAlignment.Center
                            Case 10
                                ' CBool on DBNull throws, so a missing flag leaves the cell
                                ' unfilled instead of printing N.
                                Dim PossTitolo As Boolean = CBool(rigaserv("PossessoTitolo"))
                                If PossTitolo = True Then
                                    ' Only True prints SI. False prints N.
                                    DatiStampa(10, IndiceColonna).Testo = "SI"
                                Else
                                    DatiStampa(10, IndiceColonna).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                            Case 11
                                Dim Ragionistrutturali As Boolean = CBool(rigaserv("RagioniStrutturali"))
                                If Ragionistrutturali = True Then
                                    DatiStampa(11, IndiceColonna).Testo = "SI"
                                Else
                                    DatiStampa(11, IndiceColonna).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                        End Select

                        ' Crea e formatta la variabili per la stampa dei dati
                        DatiStampa(ColonnaDati, IndiceColonna).Nome = Titolo(ColonnaDati)
                        DatiStampa(ColonnaDati, IndiceColonna).Font = Font8                     'Carattere testo
                        DatiStampa(ColonnaDati, IndiceColonna).Coloretesto = Brushes.Black      'Colore Testo
                        DatiStampa(ColonnaDati, IndiceColonna).PennaRettangolo = PennaCor       'Colore Penna
                        DatiStampa(ColonnaDati, IndiceColonna).PennaTesto = PennaCor
                        DatiStampa(ColonnaDati, IndiceColonna).ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                        DatiStampa(ColonnaDati, IndiceColonna).ColoraRettangolo = False         'Colora Rettangolo
                        DatiStampa(ColonnaDati, IndiceColonna).DisegnaRettangolo = True         'Disegna Rettangolo
                        DatiStampa(ColonnaDati, IndiceColonna).RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                        ' Dati sull'orientamento delle colonne
                        DatiStampa(ColonnaDati, IndiceColonna).Larghezza = LarghezzaC(ColonnaDati)
                        DatiStampa(ColonnaDati, IndiceColonna).LarghezzaF = LarghezzaC(ColonnaDati)
                        DatiStampa(ColonnaDati, IndiceColonna).AllineamentoF = Allineamento
                        DatiStampa(ColonnaDati, IndiceColonna).PosiX = PosiX(ColonnaDati)      'Posizione X
                        DatiStampa(ColonnaDati, IndiceColonna).PosiY = PosiY                       'Posizione Y

                    Catch ex As Exception

                    End Try
                Next

                ' Inserisce il diario corrente
                IndiceColonna += 1

                ' Inserisce il diario successivo
                PosiY += Altezza

                ' The loop stops once PosiY passes YFIN, and any remaining records are left out.
                ' With YIN 100, Altezza 13 and YFIN 300, the header is at 113 and the first record
                ' at 139. Thirteen records fit, starting from 139 up to 295. The last one ends at
                ' 308, so a row can reach one line height below YFIN.
                If PosiY > YFIN Then Exit For
            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Stampa il corpo degli anni di preruolo/religione raggruppati
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiPreRuolo"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="YIN"></param>
    ''' <param name="YFIN"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function AbakStampaCorpoAnniPreRuoloReligione(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As PrintPageEventArgs) As Boolean
        ' School-year rows in eight columns, centred on BaseAreaStampa instead of starting from a
        ' fixed offset.
        Dim Intesta(11) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaC(11) As Integer
        Dim PosiX(11) As Integer
        Dim Altezza As Integer = Altezza8
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer
        Dim TotaleLarghezze As Integer
        Dim MI As Integer
        Dim Mf As Integer
        Dim nColonne As Integer = 8
        Dim aTitolo(nColonne) As String
        Dim aCampo(nColonne) As String

        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************

        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase
        Dim TitoloSize As Integer = 12

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        Dim Colonna6 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(15)
        Dim Colonna4 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(105)
        Dim Colonna3 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(135)
        Dim Colonna2 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(145)
        Dim Colonna1 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(155)

        'Larghezza colonne
        ReDim aTitolo(nColonne)
        ReDim aCampo(nColonne)
        ReDim Intesta(nColonne)
        ReDim LarghezzaC(nColonne)
        ReDim PosiX(nColonne)

        aCampo(1) = "C_AnnoScolastico"
        aCampo(2) = "DataInizio"
        aCampo(3) = "DataFine"
        aCampo(4) = "Giorni"
        aCampo(5) = "OrarioSvolto"
        aCampo(6) = "PossessoTitolo"
        aCampo(7) = "Ragionistrutturali"
        aCampo(8) = "C_Mansione"


        aTitolo(1) = "Anno Scolastico"
        aTitolo(2) = "Data Inizio"
        aTitolo(3) = "Data Fine"
        aTitolo(4) = "Giorni"
        aTitolo(5) = "Ore Fatte"
        aTitolo(6) = "Pos Tit"
        aTitolo(7) = "Rg. Str"
        aTitolo(8) = "Mansione"

        LarghezzaC(1) = (TrasformainCentPollici(35))
        LarghezzaC(2) = (TrasformainCentPollici(20))
        LarghezzaC(3) = (TrasformainCentPollici(20))
        LarghezzaC(4) = (TrasformainCentPollici(10))
        LarghezzaC(5) = (TrasformainCentPollici(10))
        LarghezzaC(6) = (TrasformainCentPollici(10))
        LarghezzaC(7) = (TrasformainCentPollici(10))
        LarghezzaC(8) = (TrasformainCentPollici(45))

        'Calcola larghezza totale
        TotaleLarghezze = 0
        ' The total of the converted widths centres the table: PosiX(1) = (BaseArea - total) / 2.
        ' The eight widths sum to 160 before conversion. With BaseArea 750 and a converted total
        ' of 630, PosiX(1) is 60. The Integer assignment rounds a half to even, so a gap of 121
        ' gives 60.5, stored as 60.
        For J = 1 To nColonne
            TotaleLarghezze = TotaleLarghezze + LarghezzaC(J)
        Next J

        'Calcola margine
        PosiX(1) = (BaseArea - TotaleLarghezze) / 2

        'Controllo margine inesistente
        If PosiX(1) < 0 Then
            ' When the columns are wider than BaseArea, the table starts at 0 and runs past the
            ' right edge. It is not narrowed.
            PosiX(1) = 0
        End If

        'Costruzione dell'array Delle Posizioni (X)
        For Numero As Integer = 2 To 8
            ' The bound 8 must match nColonne. Otherwise the last columns keep position 0.
            PosiX(Numero) = PosiX(Numero - 1) + LarghezzaC(Numero - 1)
        Next


        ' **********************************************
        ' ** Varie / Inizializzazioni
        ' **********************************************

        MI = 1                      'Inizializza la Colonna
        ' Mf is the header height multiplier: header cells are two lines tall, and PosiY moves by
        ' the same amount after the header.
        Mf = 2                      'Indice colonna da stampare

        Dim PosiY As Integer = YIN + Altezza


        ' MI moves with each header cell, so the eight titles land at second indexes 1 to 8 and
        ' the first record at 10.
        For J = 1 To nColonne
            ' Creazione delle intestazioni da stampare
            DatiStampa(J, MI).Nome = "Nome"
            DatiStampa(J, MI).Testo = aTitolo(J)

            DatiStampa(J, MI).Font = Font8                                          'Carattere testo
            DatiStampa(J, MI).Coloretesto = Brushes.Black                           'Colore Testo
            DatiStampa(J, MI).PennaRettangolo = PennaCor                            'Colore Penna
            DatiStampa(J, MI).PennaTesto = PennaCor
            DatiStampa(J, MI).ColoreRettangolo = Brushes.Black                      'Colore Rettangolo
            DatiStampa(J, MI).ColoraRettangolo = False                              'Colora Rettangolo
            DatiStampa(J, MI).DisegnaRettangolo = True                              'Disegna Rettangolo
            DatiStampa(J, MI).RapportoAltezzaRiga = Mf                              'Moltiplicatore Altezza Riga

            ' Dati sistemazione delle colonne
            DatiStampa(J, MI).Larghezza = LarghezzaC(J)
            DatiStampa(J, MI).LarghezzaF = LarghezzaC(J)
            DatiStampa(J, MI).AllineamentoF = StringAlignment.Center
            DatiStampa(J, MI).PosiX = PosiX(J)                                      'Posizione X
            DatiStampa(J, MI).PosiY = PosiY                                         'Posizione Y
            MI = MI + 1
        Next

        PosiY += Altezza * Mf
        MI = MI + 1

        ' Imposta l'indice di corsa a partire dall'inizio
        IndiceCor = 0

        Dim Nomina As String
        Dim Mansione As String


        Dim Allineamento As StringAlignment


        ' Continua ad inserire il corpo
        Try
            Allineamento = StringAlignment.Center
            For Each row As DataRow In DatiPreRuolo.Rows

                ' Cambio della riga
                IndiceCor += 1

                'Scorre la colonna
                For LoopColonna As Integer = 1 To nColonne

                    Try
                        Select Case LoopColonna
                            Case 1
                                ' Assigning the raw item to a String fails on DBNull and leaves
                                ' this cell unfilled. The remaining columns are still filled.
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Center
                            Case 2
                                Dim DefDatInizio As Date = row.Item(aCampo(LoopColonna))
                                DatiStampa(LoopColonna, MI).Testo = (DefDatInizio).ToShortDateString
                                Allineamento = StringAlignment.Center
                            Case 3
                                Dim DefDataFine As Date = row.Item(aCampo(LoopColonna))
                                DatiStampa(LoopColonna, MI).Testo = (DefDataFine).ToShortDateString
                                Allineamento = StringAlignment.Center
                            Case 4
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Center
                            Case 5
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Center
                            Case 6
                                ' CBool fails on DBNull and the cell stays unfilled. True prints
                                ' SI and anything else prints N.
                                Dim possessotitolo As Boolean = CBool(row.Item("PossessoTitolo"))
                                If possessotitolo = True Then
                                    DatiStampa(LoopColonna, MI).Testo = "SI"
                                Else
                                    DatiStampa(LoopColonna, MI).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                            Case 7
                                Dim rgstrutt As Boolean = CBool(row.Item("RagioniStrutturali"))
                                If rgstrutt = True Then
                                    DatiStampa(LoopColonna, MI).Testo = "SI"
                                Else
                                    DatiStampa(LoopColonna, MI).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                            Case 8
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                ' Mansione is free text, so it is the only left-aligned column.
                                Allineamento = StringAlignment.Near
                        End Select

                        ' Crea e formatta la variabili per la stampa dei dati
                        DatiStampa(LoopColonna, MI).Nome = aTitolo(LoopColonna)
                        DatiStampa(LoopColonna, MI).Font = Font8                     'Carattere testo
                        DatiStampa(LoopColonna, MI).Coloretesto = Brushes.Black      'Colore Testo
                        DatiStampa(LoopColonna, MI).PennaRettangolo = PennaCor       'Colore Penna
                        DatiStampa(LoopColonna, MI).PennaTesto = PennaCor
                        DatiStampa(LoopColonna, MI).ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                        DatiStampa(LoopColonna, MI).ColoraRettangolo = False         'Colora Rettangolo
                        DatiStampa(LoopColonna, MI).DisegnaRettangolo = True         'Disegna Rettangolo
                        DatiStampa(LoopColonna, MI).RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                        ' Dati sull'orientamento delle colonne
                        DatiStampa(LoopColonna, MI).Larghezza = LarghezzaC(LoopColonna)
                        DatiStampa(LoopColonna, MI).LarghezzaF = LarghezzaC(LoopColonna)
                        DatiStampa(LoopColonna, MI).AllineamentoF = Allineamento
                        DatiStampa(LoopColonna, MI).PosiX = PosiX(LoopColonna)      'Posizione X
                        DatiStampa(LoopColonna, MI).PosiY = PosiY                       'Posizione Y

                    Catch ex As Exception

                    End Try


                Next

                'Prossima Colonna dell'Array Tabella
                MI = MI + 1

                ' Prossima Riga
                PosiY += Altezza

                ' This is the same page bound as the ungrouped table. IndiceCor is reset at every
                ' call, so a caller cannot resume with the records that did not fit.
                If PosiY > YFIN Then Exit For
            Next

        Catch ex As Exception
            ' Any error outside a cell, for example a Nothing table, is shown and ends the call
            ' with False.
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function


    ''' <summary>
    ''' Corpo della stampa partendo dal preruolo/religione
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiPreRuolo"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="YIN"></param>
    ''' <param name="YFIN"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function AbakStampaCorpoAnniPreRuoloReligioneTotale(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As PrintPageEventArgs) As Boolean
        ' Per-year totals in six columns, with no dates. Centring, header height and page bound
        ' follow the grouped table above.
        Dim Intesta(11) As VbStampaFunzioni.TipoDatiStampa
        Dim LarghezzaC(11) As Integer
        Dim PosiX(11) As Integer
        Dim Altezza As Integer = Altezza8
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer
        Dim TotaleLarghezze As Integer
        Dim MI As Integer
        Dim Mf As Integer
        Dim nColonne As Integer = 6
        Dim aTitolo(nColonne) As String
        Dim aCampo(nColonne) As String

        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************

        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase
        Dim TitoloSize As Integer = 12

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        Dim Colonna6 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(15)
        Dim Colonna4 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(105)
        Dim Colonna3 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(135)
        Dim Colonna2 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(145)
        Dim Colonna1 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(155)

        'Larghezza colonne
        ReDim aTitolo(nColonne)
        ReDim aCampo(nColonne)
        ReDim Intesta(nColonne)
        ReDim LarghezzaC(nColonne)
        ReDim PosiX(nColonne)

        aCampo(1) = "C_AnnoScolastico"
        aCampo(2) = "Giorni"
        aCampo(3) = "OrarioSvolto"
        aCampo(4) = "PossessoTitolo"
        aCampo(5) = "Ragionistrutturali"
        aCampo(6) = "C_Mansione"


        aTitolo(1) = "Anno Scolastico"
        aTitolo(2) = "Giorni"
        aTitolo(3) = "Ore Fatte"
        aTitolo(4) = "Pos Tit"
        aTitolo(5) = "Rg. Str"
        aTitolo(6) = "Mansione"


        LarghezzaC(1) = (TrasformainCentPollici(25))
        LarghezzaC(2) = (TrasformainCentPollici(15))
        LarghezzaC(3) = (TrasformainCentPollici(15))
        LarghezzaC(4) = (TrasformainCentPollici(10))
        LarghezzaC(5) = (TrasformainCentPollici(10))
        LarghezzaC(6) = (TrasformainCentPollici(45))

        'Calcola larghezza totale
        TotaleLarghezze = 0
        ' The six widths sum to 120 before conversion. The left margin is half of what BaseArea
        ' leaves, and it never goes below 0.
        For J = 1 To nColonne
            TotaleLarghezze = TotaleLarghezze + LarghezzaC(J)
        Next J

        'Calcola margine
        PosiX(1) = (BaseArea - TotaleLarghezze) / 2

        'Controllo margine inesistente
        If PosiX(1) < 0 Then
            PosiX(1) = 0
        End If

        'Costruzione dell'array Delle Posizioni (X)
        For Numero As Integer = 2 To nColonne
            PosiX(Numero) = PosiX(Numero - 1) + LarghezzaC(Numero - 1)
        Next


        ' **********************************************
        ' ** Varie / Inizializzazioni
        ' **********************************************

        MI = 1                      'Inizializza la Colonna
        Mf = 2                      'Indice colonna da stampare

        Dim PosiY As Integer = YIN + Altezza


        ' The six titles land at second indexes 1 to 6, and the first total at 8.
        For J = 1 To nColonne
            ' Creazione delle intestazioni da stampare
            DatiStampa(J, MI).Nome = "Nome"
            DatiStampa(J, MI).Testo = aTitolo(J)

            DatiStampa(J, MI).Font = Font8                                          'Carattere testo
            DatiStampa(J, MI).Coloretesto = Brushes.Black                           'Colore Testo
            DatiStampa(J, MI).PennaRettangolo = PennaCor                            'Colore Penna
            DatiStampa(J, MI).PennaTesto = PennaCor
            DatiStampa(J, MI).ColoreRettangolo = Brushes.Black                      'Colore Rettangolo
            DatiStampa(J, MI).ColoraRettangolo = False                              'Colora Rettangolo
            DatiStampa(J, MI).DisegnaRettangolo = True                              'Disegna Rettangolo
            DatiStampa(J, MI).RapportoAltezzaRiga = Mf                              'Moltiplicatore Altezza Riga

            ' Dati sistemazione delle colonne
            DatiStampa(J, MI).Larghezza = LarghezzaC(J)
            DatiStampa(J, MI).LarghezzaF = LarghezzaC(J)
            DatiStampa(J, MI).AllineamentoF = StringAlignment.Center
            DatiStampa(J, MI).PosiX = PosiX(J)                                      'Posizione X
            DatiStampa(J, MI).PosiY = PosiY                                         'Posizione Y
            MI = MI + 1
        Next

        PosiY += Altezza * Mf
        MI = MI + 1

        ' Imposta l'indice di corsa a partire dall'inizio
        IndiceCor = 0

        Dim Nomina As String
        Dim Mansione As String


        Dim Allineamento As StringAlignment


        ' Continua ad inserire il corpo
        Try
            Allineamento = StringAlignment.Center
            For Each row As DataRow In DatiPreRuolo.Rows

                ' Cambio della riga
                IndiceCor += 1

                'Scorre la colonna
                For LoopColonna As Integer = 1 To nColonne

                    Try
                        Select Case LoopColonna
                            Case 1
                                ' Columns 1 to 3 and 6 take the row value as it is, and a DBNull
                                ' in any of them leaves that cell unfilled. The flag columns read
                                ' their names from aCampo.
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Center
                            Case 2
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Center
                            Case 3
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Center
                            Case 4
                                Dim possessotitolo As Boolean = CBool(row.Item(aCampo(LoopColonna)))
                                If possessotitolo = True Then
                                    DatiStampa(LoopColonna, MI).Testo = "SI"
                                Else
                                    DatiStampa(LoopColonna, MI).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                            Case 5
                                Dim rgstrutt As Boolean = CBool(row.Item(aCampo(LoopColonna)))
                                If rgstrutt = True Then
                                    DatiStampa(LoopColonna, MI).Testo = "SI"
                                Else
                                    DatiStampa(LoopColonna, MI).Testo = "N"
                                End If
                                Allineamento = StringAlignment.Center
                            Case 6
                                DatiStampa(LoopColonna, MI).Testo = row.Item(aCampo(LoopColonna))
                                Allineamento = StringAlignment.Near
                        End Select

                        ' Crea e formatta la variabili per la stampa dei dati
                        DatiStampa(LoopColonna, MI).Nome = aTitolo(LoopColonna)
                        DatiStampa(LoopColonna, MI).Font = Font8                     'Carattere testo
                        DatiStampa(LoopColonna, MI).Coloretesto = Brushes.Black      'Colore Testo
                        DatiStampa(LoopColonna, MI).PennaRettangolo = PennaCor       'Colore Penna
                        DatiStampa(LoopColonna, MI).PennaTesto = PennaCor
                        DatiStampa(LoopColonna, MI).ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                        DatiStampa(LoopColonna, MI).ColoraRettangolo = False         'Colora Rettangolo
                        DatiStampa(LoopColonna, MI).DisegnaRettangolo = True         'Disegna Rettangolo
                        DatiStampa(LoopColonna, MI).RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                        ' Dati sull'orientamento delle colonne
                        DatiStampa(LoopColonna, MI).Larghezza = LarghezzaC(LoopColonna)
                        DatiStampa(LoopColonna, MI).LarghezzaF = LarghezzaC(LoopColonna)
                        DatiStampa(LoopColonna, MI).AllineamentoF = Allineamento
                        DatiStampa(LoopColonna, MI).PosiX = PosiX(LoopColonna)      'Posizione X
                        DatiStampa(LoopColonna, MI).PosiY = PosiY                       'Posizione Y

                    Catch ex As Exception

                    End Try


                Next

                'Prossima Colonna dell'Array Tabella
                MI = MI + 1

                ' Prossima Riga
                PosiY += Altezza

                ' A row may start at YFIN and end one line height below it. Records after that are
                ' left for no further call, since IndiceCor restarts from 0.
                If PosiY > YFIN Then Exit For
            Next

        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function

#End Region ' Anni Preruolo/Religione

#Region "Corpo Stampe da fare con la griglia"

    ''' <summary>
    ''' Corpo Stampe dati Ruolo
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiRuolo"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function StampaCorpoDatiRuolo(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean

        ' Dichiarazione costante
        Dim Intesta(10) As VbStampaFunzioni.TipoDatiStampa
        ' Role history in ten columns from a fixed left offset. Every record is placed in one call
        ' with no page bound, and IndiceCor is left unchanged, so the caller must make sure the
        ' rows fit.
        Dim LargColonne(10) As Integer
        ' The fonts and pen are created on every call. Within this function they take the place of
        ' the module-level ones with the same role.
        Dim StampaTestoBase As New Font("Arial", 9, FontStyle.Regular)
        Dim StampaTestoini As New Font("Arial", 9, FontStyle.Italic)
        Dim PosiX(10) As Integer
        Dim Titolo(10) As String
        Dim PennaCor As New Pen(Color.Black, 0.05)          'Colore della penna
        Dim Altezza As Integer = StampaTestoBase.Height
        Dim DeltaY As Integer
        Dim PosiPier As Integer         'Posizione piede
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa


        ' Punto di inizio della stampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************
        Dim TitoloSize As Integer = 12
        'Sistemazione intestazione
        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase

        Dim Colonna6 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(15)
        Dim Colonna4 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(105)
        Dim Colonna3 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(135)
        Dim Colonna2 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(145)
        Dim Colonna1 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(155)

        ' Dimensionamento dell'array
        ReDim Titolo(10)                    'Dimensiona Titolo
        ReDim Intesta(10)                    'Dimensiona Colonne
        ReDim LargColonne(10)                 'Dimensiona Larghezz
        ReDim PosiX(10)                      'Dimensiona PosINIX
        'Titolo dell'intestazione
        Titolo(1) = "Mot."
        Titolo(2) = "Data"
        Titolo(3) = "Mansione"
        Titolo(4) = "Posiz Retrib."
        Titolo(5) = "Scatto"
        Titolo(6) = "Posiz Retrib."
        Titolo(7) = "Ore Fatte"
        Titolo(8) = "Ore Aggiunt."
        Titolo(9) = "Ore Mansione"
        Titolo(10) = "Imp. ad Pers."

        'Larghezza colonne
        LargColonne(1) = (TrasformainCentPollici(10))
        LargColonne(2) = (TrasformainCentPollici(20))
        LargColonne(3) = (TrasformainCentPollici(50))
        LargColonne(4) = (TrasformainCentPollici(10))
        LargColonne(5) = (TrasformainCentPollici(15))
        LargColonne(6) = (TrasformainCentPollici(10))
        LargColonne(7) = (TrasformainCentPollici(10))
        LargColonne(8) = (TrasformainCentPollici(10))
        LargColonne(9) = (TrasformainCentPollici(10))
        LargColonne(10) = (TrasformainCentPollici(20))

        'Costruzione dell'array Delle Posizioni (X)
        PosiX(1) = (TrasformainCentPollici(20))
        For Numero As Integer = 2 To 10
            PosiX(Numero) = PosiX(Numero - 1) + LargColonne(Numero - 1)
        Next

        ' ** Inizializzazioni
        Dim IndiceColonna As Integer = 1        ' Inizializza la Colonna
        Dim Mf As Integer                       ' Indice colonna da stampare
        ' The header always starts TrasformainCentPollici(60) below PosiYIn, whatever the caller
        ' has already printed.
        Dim PosiY As Integer = PointInizio.Y + TrasformainCentPollici(60)       ' Inizializza la posizione base
        Dim Allineamento As StringAlignment

        'Crea l'intestazione vera e propria
        For Colonna As Integer = 1 To 10

            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(5)           ' Testo del titolo della colonna

            ' Creazione delle intestazioni da stampare
            DatiStampa(Colonna, IndiceColonna).Nome = "NOme"
            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(Colonna)

            DatiStampa(Colonna, IndiceColonna).Font = StampaTestoBase                                          'Carattere testo
            DatiStampa(Colonna, IndiceColonna).Coloretesto = Brushes.Black                           'Colore Testo
            DatiStampa(Colonna, IndiceColonna).PennaRettangolo = PennaCor                            'Colore Penna
            DatiStampa(Colonna, IndiceColonna).PennaTesto = PennaCor
            DatiStampa(Colonna, IndiceColonna).ColoreRettangolo = Brushes.Black                      'Colore Rettangolo
            DatiStampa(Colonna, IndiceColonna).ColoraRettangolo = False                              'Colora Rettangolo
            DatiStampa(Colonna, IndiceColonna).DisegnaRettangolo = True                              'Disegna Rettangolo
            ' Header cells are one line tall here, but the body starts one and a half lines below
            ' the header's top.
            DatiStampa(Colonna, IndiceColonna).RapportoAltezzaRiga = 1              'Moltiplicatore Altezza Riga

            ' Dati sistemazione delle colonne
            DatiStampa(Colonna, IndiceColonna).Larghezza = LargColonne(Colonna)
            DatiStampa(Colonna, IndiceColonna).LarghezzaF = LargColonne(Colonna)
            DatiStampa(Colonna, IndiceColonna).AllineamentoF = StringAlignment.Center
            DatiStampa(Colonna, IndiceColonna).PosiX = PosiX(Colonna)                                      'Posizione X
            DatiStampa(Colonna, IndiceColonna).PosiY = PosiY                                         'Posizione Y

            ' This also advances the second index, so the title of column N goes to index N.
            IndiceColonna = IndiceColonna + 1
        Next

        ' Posizionamento sulla prima riga aggiuntiva della Descrizione
        PosiY = PosiY + Altezza * 1.5
        ' The step above mixes Integer and Double, and the sum is rounded back to Integer, half to
        ' even. With PosiY 100 and Altezza 15 it gives 122.5, stored as 122. After ten header
        ' cells and this extra step, the first record goes to second index 12.
        IndiceColonna = IndiceColonna + 1

        Try
            For Each row As DataRow In DatiRuolo.Rows

                ' Per ogni diario dei calcoli di ruolo presenta i dati
                For Colonna As Integer = 1 To 10
                    Try
                        Select Case Colonna
                            Case 1
                                ' CodiceMotivazione and DataInizio use ToString, so a DBNull
                                ' prints empty. DataInizio then prints in the full
                                ' DateTime.ToString form, time of day included. The other columns
                                ' use CStr, and a DBNull drops the cell.
                                DatiStampa(1, IndiceColonna).Testo = row("CodiceMotivazione").ToString
                            Case 2
                                DatiStampa(2, IndiceColonna).Testo = row("DataInizio").ToString
                            Case 3
                                DatiStampa(3, IndiceColonna).Testo = CStr(row("NomeMansione"))
                            Case 4
                                DatiStampa(4, IndiceColonna).Testo = CStr(row("AnnoClasseStipendio"))
                            Case 5
                                DatiStampa(5, IndiceColonna).Testo = CStr(row("NomeClasseStipendio"))
                            Case 6
                                DatiStampa(6, IndiceColonna).Testo = CStr(row("PosizioneStipendio"))
                            Case 7
                                DatiStampa(7, IndiceColonna).Testo = CStr(row("OrarioSvolto"))
                            Case 8
                                DatiStampa(8, IndiceColonna).Testo = CStr(row("OreAggiuntive"))
                            Case 9
                                DatiStampa(9, IndiceColonna).Testo = CStr(row("OreMansione"))
                            Case 10
                                DatiStampa(10, IndiceColonna).Testo = CStr(row("ImportoAdpersonam"))
                        End Select

                        ' Crea e formatta la variabili per la stampa dei dati
                        DatiStampa(Colonna, IndiceColonna).Nome = Titolo(Colonna)
                        DatiStampa(Colonna, IndiceColonna).Font = StampaTestoBase                     'Carattere testo
                        DatiStampa(Colonna, IndiceColonna).Coloretesto = Brushes.Black      'Colore Testo
                        DatiStampa(Colonna, IndiceColonna).PennaRettangolo = PennaCor       'Colore Penna
                        DatiStampa(Colonna, IndiceColonna).PennaTesto = PennaCor
                        DatiStampa(Colonna, IndiceColonna).ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                        DatiStampa(Colonna, IndiceColonna).ColoraRettangolo = False         'Colora Rettangolo
                        DatiStampa(Colonna, IndiceColonna).DisegnaRettangolo = True         'Disegna Rettangolo
                        DatiStampa(Colonna, IndiceColonna).RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                        ' Dati sull'orientamento delle colonne
                        DatiStampa(Colonna, IndiceColonna).Larghezza = LargColonne(Colonna)
                        DatiStampa(Colonna, IndiceColonna).LarghezzaF = LargColonne(Colonna)
                        ' Every body cell is right-aligned, the text columns included.
                        DatiStampa(Colonna, IndiceColonna).AllineamentoF = StringAlignment.Far
                        DatiStampa(Colonna, IndiceColonna).PosiX = PosiX(Colonna)      'Posizione X
                        DatiStampa(Colonna, IndiceColonna).PosiY = PosiY
                    Catch ex As Exception

                    End Try

                Next

                ' Prossima Colonna dell'Array Tabella
                IndiceColonna = IndiceColonna + 1
                ' Prossima Riga
                PosiY += Altezza
            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try



        Return True

    End Function

    ''' <summary>
    ''' Corpo della stampa del Preruolo
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiPreRuolo"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function StampaCorpoDatiPreRuolo(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean
        ' Pre-role periods in nine data columns from a fixed left offset. Every record is placed
        ' in one call with no page bound, and IndiceCor is left unchanged.
        Dim Intesta(10) As VbStampaFunzioni.TipoDatiStampa
        Dim LargColonne(10) As Integer
        Dim StampaTestoBase As New Font("Arial", 9, FontStyle.Regular)
        Dim StampaTestoini As New Font("Arial", 9, FontStyle.Italic)
        Dim PosiX(10) As Integer
        Dim Titolo(10) As String
        Dim PennaCor As New Pen(Color.Black, 0.05)          'Colore della penna
        Dim Altezza As Integer = StampaTestoBase.Height
        Dim DeltaY As Integer
        Dim PosiPier As Integer         'Posizione piede
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa


        ' Punto di inizio della stampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************
        Dim TitoloSize As Integer = 12
        'Sistemazione intestazione
        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase

        Dim Colonna6 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(15)
        Dim Colonna4 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(105)
        Dim Colonna3 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(135)
        Dim Colonna2 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(145)
        Dim Colonna1 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(155)

        ' Dimensionamento dell'array
        ReDim Titolo(10)                    'Dimensiona Titolo
        ReDim Intesta(10)                    'Dimensiona Colonne
        ReDim LargColonne(10)                 'Dimensiona Larghezz
        ReDim PosiX(10)                      'Dimensiona PosINIX
        'Titolo  dell'intestazione
        Titolo(1) = "Mansione"
        Titolo(2) = "Data Inizio"
        Titolo(3) = "Data Finale"
        Titolo(4) = "Ore Fatte"
        Titolo(5) = "Ore Mansione"
        Titolo(6) = "Tipo Preruolo"
        Titolo(7) = "Anni"
        Titolo(8) = "Mesi"
        Titolo(9) = "Giorni"

        ' Preimposta la larghezza delle colonne
        LargColonne(1) = (TrasformainCentPollici(50))
        LargColonne(2) = (TrasformainCentPollici(20))
        LargColonne(3) = (TrasformainCentPollici(20))
        LargColonne(4) = (TrasformainCentPollici(13))
        LargColonne(5) = (TrasformainCentPollici(13))
        LargColonne(6) = (TrasformainCentPollici(35))
        LargColonne(7) = (TrasformainCentPollici(9))
        LargColonne(8) = (TrasformainCentPollici(9))
        LargColonne(9) = (TrasformainCentPollici(9))

        'Costruzione dell'array Delle Posizioni (X)
        PosiX(1) = (TrasformainCentPollici(15))

        'Costruzione dell'array Delle Posizioni (X)
        For Numero As Integer = 2 To 9
            PosiX(Numero) = PosiX(Numero - 1) + LargColonne(Numero - 1)
        Next

        ' ** Inizializzazioni
        Dim IndiceColonna As Integer = 1        ' Inizializza la Colonna
        Dim Mf As Integer                       ' Indice colonna da stampare
        Dim PosiY As Integer = PointInizio.Y + TrasformainCentPollici(60)      ' Inizializza la posizione base

        ' Header cells are two lines tall, and the body starts two lines below the header's top.
        Mf = 2

        'Crea l'intestazione vera e propria
        For Colonna As Integer = 1 To 9

            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(5)           ' Testo del titolo della colonna

            ' Creazione delle intestazioni da stampare
            DatiStampa(Colonna, IndiceColonna).Nome = "NOme"
            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(Colonna)

            DatiStampa(Colonna, IndiceColonna).Font = StampaTestoBase                     'Carattere testo
            DatiStampa(Colonna, IndiceColonna).Coloretesto = Brushes.Black                        'Colore Testo
            DatiStampa(Colonna, IndiceColonna).PennaRettangolo = PennaCor                         'Colore Penna
            DatiStampa(Colonna, IndiceColonna).PennaTesto = PennaCor
            DatiStampa(Colonna, IndiceColonna).ColoreRettangolo = Brushes.Black                   'Colore Rettangolo
            DatiStampa(Colonna, IndiceColonna).ColoraRettangolo = False                           'Colora Rettangolo
            DatiStampa(Colonna, IndiceColonna).DisegnaRettangolo = True                                   'Disegna Rettangolo
            DatiStampa(Colonna, IndiceColonna).RapportoAltezzaRiga = Mf                              'Moltiplicatore Altezza Riga

            ' Dati sistemazione delle colonne
            DatiStampa(Colonna, IndiceColonna).Larghezza = LargColonne(Colonna)
            DatiStampa(Colonna, IndiceColonna).LarghezzaF = LargColonne(Colonna)
            DatiStampa(Colonna, IndiceColonna).AllineamentoF = StringAlignment.Center
            DatiStampa(Colonna, IndiceColonna).PosiX = PosiX(Colonna)                                   'Posizione X
            DatiStampa(Colonna, IndiceColonna).PosiY = PosiY                                      'Posizione Y

            IndiceColonna = IndiceColonna + 1
        Next

        ' Posizionamento sulla prima riga aggiuntiva della Descrizione
        PosiY += Altezza * Mf
        ' Ten header cells advance the second index, so the first record goes to index 12.
        IndiceColonna = IndiceColonna + 1

        'Crea il corpo
        Try
            Dim Allineamento = StringAlignment.Center
            For Each row As DataRow In DatiPreRuolo.Rows
                For ColonnaDati As Integer = 1 To 10                    'Legge le colonne da stampare
                    Try
                        Select Case ColonnaDati
                            Case 1
                                ' ToString keeps a null role name as empty text instead of
                                ' dropping the cell.
                                DatiStampa(1, IndiceColonna).Testo = row("NomeMansione").ToString
                                Allineamento = StringAlignment.Near
                            Case 2
                                ' DataInizio uses ToString, which prints the time of day and turns
                                ' DBNull into empty text. DataFine goes through CStr, which drops
                                ' a midnight time and fails on DBNull, leaving that cell unfilled.
                                DatiStampa(2, IndiceColonna).Testo = row("DataInizio").ToString
                                Allineamento = StringAlignment.Center
                            Case 3
                                DatiStampa(3, IndiceColonna).Testo = CStr(row("DataFine"))
                                Allineamento = StringAlignment.Center
                            Case 4
                                DatiStampa(4, IndiceColonna).Testo = CStr(row("OrarioSvolto"))
                                Allineamento = StringAlignment.Center
                            Case 5
                                DatiStampa(5, IndiceColonna).Testo = CStr(row("Oremansione"))
                                Allineamento = StringAlignment.Center
                            Case 6
                                DatiStampa(6, IndiceColonna).Testo = CStr(row("Tipopreruolo"))
                                Allineamento = StringAlignment.Near
                            Case 7
                                DatiStampa(7, IndiceColonna).Testo = CStr(row("Anni"))
                                Allineamento = StringAlignment.Center
                            Case 8
                                DatiStampa(8, IndiceColonna).Testo = CStr(row("Mesi"))
                                Allineamento = StringAlignment.Center
                            Case 9
                                DatiStampa(9, IndiceColonna).Testo = CStr(row("Giorni"))
                                Allineamento = StringAlignment.Center
                        End Select

                        ' Crea e formatta la variabili per la stampa dei dati
                        DatiStampa(ColonnaDati, IndiceColonna).Nome = Titolo(ColonnaDati)
                        DatiStampa(ColonnaDati, IndiceColonna).Font = StampaTestoBase                     'Carattere testo
                        DatiStampa(ColonnaDati, IndiceColonna).Coloretesto = Brushes.Black      'Colore Testo
                        DatiStampa(ColonnaDati, IndiceColonna).PennaRettangolo = PennaCor       'Colore Penna
                        DatiStampa(ColonnaDati, IndiceColonna).PennaTesto = PennaCor
                        DatiStampa(ColonnaDati, IndiceColonna).ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                        DatiStampa(ColonnaDati, IndiceColonna).ColoraRettangolo = False         'Colora Rettangolo
                        DatiStampa(ColonnaDati, IndiceColonna).DisegnaRettangolo = True         'Disegna Rettangolo
                        DatiStampa(ColonnaDati, IndiceColonna).RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                        ' Dati sull'orientamento delle colonne
                        DatiStampa(ColonnaDati, IndiceColonna).Larghezza = LargColonne(ColonnaDati)
                        DatiStampa(ColonnaDati, IndiceColonna).LarghezzaF = LargColonne(ColonnaDati)
                        DatiStampa(ColonnaDati, IndiceColonna).AllineamentoF = Allineamento
                        DatiStampa(ColonnaDati, IndiceColonna).PosiX = PosiX(ColonnaDati)      'Posizione X
                        DatiStampa(ColonnaDati, IndiceColonna).PosiY = PosiY

                    Catch ex As Exception

                    End Try
                Next

                ' Inserisce il diario corrente
                IndiceColonna = IndiceColonna + 1

                ' Inserisce il diario successivo
                PosiY += Altezza
            Next

        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function


#End Region

    ''' <summary>
    ''' Corpo della stampa delle previsioni
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiRuolo"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function StampaCorpoDatiPrevisioni(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean

        ' Dichiarazione costante
        Dim Intesta(10) As VbStampaFunzioni.TipoDatiStampa
        ' Forecasts use the same columns, titles, widths, field names and spacing as
        ' StampaCorpoDatiRuolo. A change to one layout has to be repeated in the other for both
        ' prints to match.
        Dim LargColonne(10) As Integer
        Dim StampaTestoBase As New Font("Arial", 9, FontStyle.Regular)
        Dim StampaTestoini As New Font("Arial", 9, FontStyle.Italic)
        Dim PosiX(10) As Integer
        Dim Titolo(10) As String
        Dim PennaCor As New Pen(Color.Black, 0.05)          'Colore della penna
        Dim Altezza As Integer = StampaTestoBase.Height
        Dim DeltaY As Integer
        Dim PosiPier As Integer         'Posizione piede
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa


        ' Punto di inizio della stampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************
        Dim TitoloSize As Integer = 12
        'Sistemazione intestazione
        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase

        Dim Colonna6 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(15)
        Dim Colonna4 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(105)
        Dim Colonna3 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(135)
        Dim Colonna2 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(145)
        Dim Colonna1 As Integer = PosINIXBase + VBGenerali.TrasformainCentPollici(155)

        ' Dimensionamento dell'array
        ReDim Titolo(10)                    'Dimensiona Titolo
        ReDim Intesta(10)                   'Dimensiona Colonne
        ReDim LargColonne(10)                 'Dimensiona Larghezz
        ReDim PosiX(10)                      'Dimensiona PosINIX
        'Titolo  dell'intestazione
        Titolo(1) = "Mot."
        Titolo(2) = "Data"
        Titolo(3) = "Mansione"
        Titolo(4) = "Posiz Retrib."
        Titolo(5) = "Scatto"
        Titolo(6) = "Posiz Retrib."
        Titolo(7) = "Ore Fatte"
        Titolo(8) = "Ore Aggiunt."
        Titolo(9) = "Ore Mansione"
        Titolo(10) = "Imp. ad Pers."

        'Larghezza colonne
        LargColonne(1) = (TrasformainCentPollici(10))
        LargColonne(2) = (TrasformainCentPollici(20))
        LargColonne(3) = (TrasformainCentPollici(50))
        LargColonne(4) = (TrasformainCentPollici(10))
        LargColonne(5) = (TrasformainCentPollici(15))
        LargColonne(6) = (TrasformainCentPollici(10))
        LargColonne(7) = (TrasformainCentPollici(10))
        LargColonne(8) = (TrasformainCentPollici(10))
        LargColonne(9) = (TrasformainCentPollici(10))
        LargColonne(10) = (TrasformainCentPollici(20))

        'Costruzione dell'array Delle Posizioni (X)
        PosiX(1) = (TrasformainCentPollici(20))
        For Numero As Integer = 2 To 10
            PosiX(Numero) = PosiX(Numero - 1) + LargColonne(Numero - 1)
        Next

        ' ** Inizializzazioni
        Dim IndiceColonna As Integer = 1        ' Inizializza la Colonna
        Dim Mf As Integer                       ' Indice colonna da stampare
        Dim PosiY As Integer = PointInizio.Y + TrasformainCentPollici(60)       ' Inizializza la posizione base
        Dim Allineamento As StringAlignment

        'Crea l'intestazione vera e propria
        For Colonna As Integer = 1 To 10

            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(5)           ' Testo del titolo della colonna

            ' Creazione delle intestazioni da stampare
            DatiStampa(Colonna, IndiceColonna).Nome = "NOme"
            DatiStampa(Colonna, IndiceColonna).Testo = Titolo(Colonna)

            DatiStampa(Colonna, IndiceColonna).Font = StampaTestoBase                                          'Carattere testo
            DatiStampa(Colonna, IndiceColonna).Coloretesto = Brushes.Black                           'Colore Testo
            DatiStampa(Colonna, IndiceColonna).PennaRettangolo = PennaCor                            'Colore Penna
            DatiStampa(Colonna, IndiceColonna).PennaTesto = PennaCor
            DatiStampa(Colonna, IndiceColonna).ColoreRettangolo = Brushes.Black                      'Colore Rettangolo
            DatiStampa(Colonna, IndiceColonna).ColoraRettangolo = False                              'Colora Rettangolo
            DatiStampa(Colonna, IndiceColonna).DisegnaRettangolo = True                              'Disegna Rettangolo
            DatiStampa(Colonna, IndiceColonna).RapportoAltezzaRiga = 1              'Moltiplicatore Altezza Riga

            ' Dati sistemazione delle colonne
            DatiStampa(Colonna, IndiceColonna).Larghezza = LargColonne(Colonna)
            DatiStampa(Colonna, IndiceColonna).LarghezzaF = LargColonne(Colonna)
            DatiStampa(Colonna, IndiceColonna).AllineamentoF = StringAlignment.Center
            DatiStampa(Colonna, IndiceColonna).PosiX = PosiX(Colonna)                                      'Posizione X
            DatiStampa(Colonna, IndiceColonna).PosiY = PosiY                                         'Posizione Y

            IndiceColonna = IndiceColonna + 1
        Next

        ' Posizionamento sulla prima riga aggiuntiva della Descrizione
        PosiY = PosiY + Altezza * 1.5
        IndiceColonna = IndiceColonna + 1

        Try
            For Each row As DataRow In DatiRuolo.Rows

                ' Per ogni diario dei calcoli di ruolo presenta i dati
                For Colonna As Integer = 1 To 10
                    Try
                        Select Case Colonna
                            Case 1
                                DatiStampa(1, IndiceColonna).Testo = row("CodiceMotivazione").ToString
                            Case 2
                                DatiStampa(2, IndiceColonna).Testo = row("DataInizio").ToString
                            Case 3
                                DatiStampa(3, IndiceColonna).Testo = CStr(row("NomeMansione"))
                            Case 4
                                DatiStampa(4, IndiceColonna).Testo = CStr(row("AnnoClasseStipendio"))
                            Case 5
                                DatiStampa(5, IndiceColonna).Testo = CStr(row("NomeClasseStipendio"))
                            Case 6
                                DatiStampa(6, IndiceColonna).Testo = CStr(row("PosizioneStipendio"))
                            Case 7
                                DatiStampa(7, IndiceColonna).Testo = CStr(row("OrarioSvolto"))
                            Case 8
                                DatiStampa(8, IndiceColonna).Testo = CStr(row("OreAggiuntive"))
                            Case 9
                                DatiStampa(9, IndiceColonna).Testo = CStr(row("OreMansione"))
                            Case 10
                                DatiStampa(10, IndiceColonna).Testo = CStr(row("ImportoAdpersonam"))
                        End Select

                        ' Crea e formatta la variabili per la stampa dei dati
                        DatiStampa(Colonna, IndiceColonna).Nome = Titolo(Colonna)
                        DatiStampa(Colonna, IndiceColonna).Font = StampaTestoBase                     'Carattere testo
                        DatiStampa(Colonna, IndiceColonna).Coloretesto = Brushes.Black      'Colore Testo
                        DatiStampa(Colonna, IndiceColonna).PennaRettangolo = PennaCor       'Colore Penna
                        DatiStampa(Colonna, IndiceColonna).PennaTesto = PennaCor
                        DatiStampa(Colonna, IndiceColonna).ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                        DatiStampa(Colonna, IndiceColonna).ColoraRettangolo = False         'Colora Rettangolo
                        DatiStampa(Colonna, IndiceColonna).DisegnaRettangolo = True         'Disegna Rettangolo
                        DatiStampa(Colonna, IndiceColonna).RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                        ' Dati sull'orientamento delle colonne
                        DatiStampa(Colonna, IndiceColonna).Larghezza = LargColonne(Colonna)
                        DatiStampa(Colonna, IndiceColonna).LarghezzaF = LargColonne(Colonna)
                        DatiStampa(Colonna, IndiceColonna).AllineamentoF = StringAlignment.Far
                        DatiStampa(Colonna, IndiceColonna).PosiX = PosiX(Colonna)      'Posizione X
                        DatiStampa(Colonna, IndiceColonna).PosiY = PosiY
                    Catch ex As Exception

                    End Try

                Next

                ' Prossima Colonna dell'Array Tabella
                IndiceColonna = IndiceColonna + 1
                ' Prossima Riga
                PosiY += Altezza
            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Stampa Corpo dalla Griglia
    ''' </summary>
    ''' <param name="DatiStampa"></param>
    ''' <param name="DatiGriglia"></param>
    ''' <param name="IndiceCor"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function StampaCorpoDatiGriglia(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean

        ' Prints what a DataGridView holds. Here the first index of DatiStampa is the row and the
        ' second is the grid column, and the grid's column count decides how many columns are
        ' placed.
        Dim Intesta(10) As VbStampaFunzioni.TipoDatiStampa
        Dim LargColonne(10) As Integer
        Dim StampaTestoBase As New Font("Arial", 9, FontStyle.Regular)
        Dim StampaTestoini As New Font("Arial", 9, FontStyle.Italic)
        Dim PosiX(10) As Integer
        Dim Titolo(10) As VbStampaFunzioni.TipoDatiStampa
        Dim PennaCor As New Pen(Color.Black, 0.05)          'Colore della penna
        Dim Altezza As Integer = StampaTestoBase.Height
        Dim DeltaY As Integer
        Dim PosiPier As Integer         'Posizione piede
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa

        Dim PosizX As Integer
        Dim PosizY As Integer
        Dim ColonnaFinale As Integer


        Dim Colonne As Integer

        ' Punto di inizio della stampa
        Dim PointInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer
        Dim PosiYPiede As Integer


        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin


        ' **********************************************
        ' ** Dichiarazione delle colonne dell'intestazione
        ' **********************************************

        'Sistemazione intestazione
        Dim PosINIXBase As Integer = PointInizio.X
        Dim RapLarg As Single = PosINIXBase

        ' Indica il numero di colonne da stampare in base alla griglia passata
        Colonne = DatiGriglia.Columns.Count     ' Numero di colonne da stampare
        ' Titolo is read below for Nome, Testo and Larghezza of each grid column, so
        ' DatiColonneGriglia has to fill those three for indexes 0 to Colonne - 1.
        ReDim Titolo(Colonne)

        ' Carica le colonne della griglia nelle variabili da stampare
        VbStampaFunzioni.DatiColonneGriglia(Titolo, DatiGriglia)

        ReDim Intesta(Colonne)                 'Dimensiona Colonne
        ReDim LargColonne(Colonne)                 'Dimensiona Larghezz
        ReDim PosiX(Colonne)                      'Dimensiona PosINIX

        'Costruzione dell'array Delle Posizioni (X)
        PosizX = PosINIXBase
        ' Primo spostamento per l'intestazione
        LargColonne(1) = (TrasformainCentPollici(15))
        ' The loop stops at Colonne - 1, the last grid column index. The width of that last column
        ' is not needed, since nothing is placed after it.
        For Numero As Integer = 2 To Colonne - 1
            LargColonne(Numero) = LargColonne(Numero - 1) + Titolo(Numero - 1).Larghezza
        Next

        ' ** Inizializzazioni
        Dim IndiceColonna As Integer = 1        ' Inizializza la Colonna
        Dim Mf As Integer                       ' Indice colonna da stampare
        Dim PosiY As Integer = PointInizio.Y + TrasformainCentPollici(60)       ' Inizializza la posizione base

        'Crea l'intestazione vera e propria
        For Colonna As Integer = 0 To Colonne - 1

            ' ** L'intestazione **
            ' Fa stampare la replica delle intestazioni a tutte le colonne
            DatiStampa(IndiceColonna, Colonna).Nome = Titolo(Colonna).Nome
            DatiStampa(IndiceColonna, Colonna).Testo = Titolo(Colonna).Testo

            DatiStampa(IndiceColonna, Colonna).Font = StampaTestoBase                                          'Carattere testo
            DatiStampa(IndiceColonna, Colonna).Coloretesto = Brushes.Black                           'Colore Testo
            DatiStampa(IndiceColonna, Colonna).PennaRettangolo = PennaCor                            'Colore Penna
            DatiStampa(IndiceColonna, Colonna).PennaTesto = PennaCor
            DatiStampa(IndiceColonna, Colonna).ColoreRettangolo = Brushes.Black                      'Colore Rettangolo
            DatiStampa(IndiceColonna, Colonna).ColoraRettangolo = False                              'Colora Rettangolo
            DatiStampa(IndiceColonna, Colonna).DisegnaRettangolo = True                              'Disegna Rettangolo
            DatiStampa(IndiceColonna, Colonna).RapportoAltezzaRiga = 2             'Moltiplicatore Altezza Riga

            ' Dati sistemazione delle colonne
            DatiStampa(IndiceColonna, Colonna).Larghezza = Titolo(Colonna).Larghezza
            DatiStampa(IndiceColonna, Colonna).LarghezzaF = Titolo(Colonna).Larghezza
            DatiStampa(IndiceColonna, Colonna).AllineamentoF = StringAlignment.Center
            DatiStampa(IndiceColonna, Colonna).PosiX = LargColonne(Colonna)                                  'Posizione X
            DatiStampa(IndiceColonna, Colonna).PosiY = PosiY                                        'Posizione Y

        Next

        ' Posizionamento sulla prima riga aggiuntiva della Descrizione
        PosiY = PosiY + (Altezza * 2.5)

        ' Passa ad aggiungere il corpo della tabella alla prima riga dopo la descrizione
        IndiceColonna = IndiceColonna + 1


        ' The body starts two and a half lines below the header's top: with Altezza 14 that is 35.
        ' Grid column 0 gets a header but no body cells.
        Try
            ' Per ogni riga della griglia (parte da UNO in quanto la colonna zero è solo di servizio)
            For Each riga As DataGridViewRow In DatiGriglia.Rows
                If riga.IsNewRow Then Continue For

                ' Per ogni diario dei calcoli di ruolo presenta i dati
                For Colonna As Integer = 1 To Colonne - 1
                    ' Dati per ogni colonna del diario
                    Dim Cella As DataGridViewCell = riga.Cells(Colonna)
                    Try
                        ' Crea e formatta la variabili per la stampa dei dati
                        With DatiStampa(IndiceColonna, Colonna)
                            ' Column 1 prints the grid's formatted text as shown on screen, while
                            ' the others print the raw Value. A Nothing value throws on ToString
                            ' and leaves that cell unfilled. The new-row line of the grid is
                            ' skipped above and is not placed.
                            If Colonna = 1 Then
                                .Testo = Cella.FormattedValue.ToString
                            Else
                                .Testo = Cella.Value.ToString
                            End If

                            .Nome = Colonna.ToString
                            .Font = StampaTestoBase                     'Carattere testo
                            .Coloretesto = Brushes.Black      'Colore Testo

                            .PennaRettangolo = PennaCor       'Colore Penna
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                            .ColoraRettangolo = False         'Colora Rettangolo
                            .DisegnaRettangolo = True         'Disegna Rettangolo
                            .RapportoAltezzaRiga = 1.2          'Moltiplicatore Altezza Riga

                            ' Dati sull'orientamento delle colonne
                            .Larghezza = Titolo(Colonna).Larghezza
                            .LargheZzaF = Titolo(Colonna).Larghezza
                            ' Alignment depends on the column position in the grid: 1 and 3
                            ' centred, 2 and 5 left, all the others right. Reordering the grid
                            ' columns changes how the printed values line up.
                            Select Case Colonna
                                Case 1, 3
                                    .AllineamentoF = StringAlignment.Center
                                Case 2, 5
                                    .AllineamentoF = StringAlignment.Near
                                Case Else
                                    .AllineamentoF = StringAlignment.Far
                            End Select
                            .PosiX = LargColonne(Colonna)      'Posizione X
                            ' Rows are 1.2 lines apart. PosiY + Altezza * 1.2 is rounded back to
                            ' Integer, so with Altezza 14 each row moves 17 (16.8 rounded). There
                            ' is no page bound, and every grid row is placed in one call.
                            .PosiY = PosiY

                        End With
                    Catch ex As Exception

                    End Try


                Next

                ' Incrementa la riga che imposta nel diario
                IndiceColonna = IndiceColonna + 1
                ' Determina la posizione nella quale mettere il diario
                PosiY = PosiY + (Altezza * 1.2)

            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Stampa il corpo dalla tabella in gestione per lo stampe differenti
    ''' </summary>
    ''' <param name="DatiStampa">Contiene la matrice da stampare</param>
    ''' <param name="DatiTabella">Contiene i dati presi da TabellaDaStampare</param>
    ''' <param name="IndiceCor">Indica dove reiniziare la stampa nella matrice</param>
    ''' <param name="e">Dati sul controllo di stampa</param>
    ''' <returns>VERO se funziona altrimenti FALSO</returns>
    ''' <remarks>
    ''' Indicazioni per la configurazione della matrice dati: <para/>
    ''' - Nella riga 0 viene definita la larghezza, il formato e la posizione della colonna <para/>
    ''' - Nella riga 1 viene definito il titolo della colonna ASCENDENTE <para/>
    ''' - Nella riga 2 viene definito il titolo della colonna DISCENDENTE <para/>
    ''' </remarks>
    Friend Function StampaCorpoDatiTabelle(ByRef DatiStampa(,) As VbStampaFunzioni.TipoDatiStampa, ByVal DatiTabella As DataTable, ByRef IndiceCor As Integer, ByVal e As PrintPageEventArgs) As Boolean

        ' Dichiarazione variabili
        Dim PosiX() As Integer                          ' Colonne per l'indicazione di posizione della colonna
        Dim Altezza As Integer                          ' Altezza normale
        Dim AltezzaTitoli As Integer                    ' Altezza bloccata sui titoli


        Dim StampaTestospo As New Font("Arial", 9, FontStyle.Regular)   ' Stampa normale
        Dim StampaTestoini As New Font("Arial", 9, FontStyle.Italic)    ' Stampa ridotta
        Dim PennaCor As New Pen(Color.Black, 0.05)                      ' Colore della penna
        Altezza = StampaTestospo.Height
        Dim DeltaY As Integer
        Dim PosiPier As Integer         'Posizione piede
        Dim BaseArea As Integer = VbStampaFunzioni.FoglioStampa.BaseAreaStampa  ' Base area stampa

        Dim NumCorpo As Integer                                         ' numero della linea di corpo
        Dim NumColonne As Integer                                       ' Numero delle colonne del corpo
        Dim PosizX As Integer, PosizY As Integer
        Dim LineeScorrere As Integer                                    ' Numero delle linee a scorrere dalla Matrice Dovute

        Dim PuntoInizio As Point = New Point(VbStampaFunzioni.FoglioStampa.PosiXIn, VbStampaFunzioni.FoglioStampa.PosiYIn)  ' Punto di inizio della stampa
        Dim PosiXFin As Integer
        Dim PosiYFin As Integer

        ' Centro del punto
        PosiXFin = VbStampaFunzioni.FoglioStampa.PosiXFIn
        ' Finale del punto
        PosiYFin = VbStampaFunzioni.FoglioStampa.PosiYFin

        Dim PosINIXBase As Integer = PuntoInizio.X             ' Posizione in pollici
        ' Here the first index of DatiStampa is the row and the second is the column, the reverse
        ' of the preruolo tables above. Only columns 1 to NumColonne - 1 are laid out.
        NumColonne = UBound(DatiStampa, 2)  ' Numero delle colonne del corpo della stampa

        NumCorpo = UBound(DatiStampa, 1)    ' numero della linea di corpo
        ' Row 0 holds the column configuration, so the body has one row fewer than the first
        ' bound.
        LineeScorrere = NumCorpo - 1         ' Meno una riga di intestazione

        ' IndiceCor is the index of the last table row already placed, not of the next one. This
        ' call places rows IndiceCor + 1 through RiFine, so a first call with IndiceCor 0 starts
        ' at table row 1.
        Dim RiInizio As Integer = IndiceCor         ' Indicazione di riga iniziale se fosse da riprendere da una memoria di dove si era congelati
        ' RiFine defaults to IndiceCor + LineeScorrere. If the first bound of DatiStampa is 30,
        ' LineeScorrere is 29. IndiceCor 0 then places table rows 1 to 29, and the next call with
        ' IndiceCor 29 places rows 30 to 58.
        Dim RiFine As Integer                       ' Indicazione di riga finale

        ' ** Costruisce il corpo
        RiFine = IndiceCor + LineeScorrere
        ' Near the end the range is cut at the last table row. With 100 rows and a first bound of
        ' 30, IndiceCor 87 gives 87 + 30 >= 100, so RiFine is 99 and twelve rows (88 to 99) are
        ' placed. On an empty table RiFine becomes -1, nothing is placed and IndiceCor comes back
        ' as -1.
        If IndiceCor + NumCorpo >= DatiTabella.Rows.Count Then RiFine = DatiTabella.Rows.Count - 1

        ' *** Configura le colonne principali

        ' ** Gestione delle larghezze delle colonne da stampare
        ReDim PosiX(NumColonne)
        ' Caso per una colonna che contiene il titolo e che deve essere impostata con misura particolare
        PosizX = PosINIXBase
        ' Larghezza colonne
        PosiX(1) = (TrasformainCentPollici(25))

        ' calcola la posizione delle colonne
        For Numero As Integer = 2 To NumColonne - 1
            ' Positions accumulate the configured widths. PosiX(3) = PosiX(1) + width of column 1
            ' + width of column 2, all read from row 0.
            PosiX(Numero) = PosiX(Numero - 1) + DatiStampa(0, Numero - 1).Larghezza
        Next

        ' ** Gestione della posizione verticale iniziale
        Dim PosiY As Integer                                                ' Indica la posizione verticale
        ' The title row always starts TrasformainCentPollici(60) below PosiYIn, whatever was
        ' printed above it. The body rows follow one Altezza apart with no lower bound, so the
        ' first bound of DatiStampa alone limits how many rows fit.
        PosiY = PuntoInizio.Y + (TrasformainCentPollici(60))
        '  altezza standard stampa accessibile e non alterabile
        AltezzaTitoli = Altezza * 2

        Dim Riga As DataRow                                                        ' Indicazione della riga su cui operare
        Dim Colonna As Integer                                              ' Indicazione della colonna su cui operare
        Dim TestoColonna As String
        Dim TestoFormat As String
        Dim TestoStampa As String = ""

        ' ** Formatta la riga dei titoli
        For Colonna = 1 To NumColonne - 1
            ' Row 0 is both the configuration and the title row. Nome, FormatoStampa, Larghezza,
            ' AllineamentoF and AllineamentoCor must be set by the caller before this call. This
            ' loop sets only the drawing attributes, the height and the position.
            With DatiStampa(0, Colonna)
                .Font = StampaTestospo                      'Carattere testo
                .Coloretesto = Brushes.Black                'Colore Testo
                .PennaRettangolo = PennaCor                 'Colore Penna
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black           'Colore Rettangolo
                .ColoraRettangolo = False                   'Colora Rettangolo
                .DisegnaRettangolo = True                   'Disegna Rettangolo
                ' The title row is two lines tall. The body starts one more line below it, three
                ' line heights under the title's top: with Altezza 14 the first body row is 42
                ' below the titles.
                .Altezza = AltezzaTitoli
                .RapportoAltezzaRiga = 2                    'Moltiplicatore Altezza Riga
                .PosiX = PosiX(Colonna)                     'Posizione X
                .PosiY = PosiY                              'Posizione Y
            End With
        Next

        ' Posizione della prima riga del corpo
        PosiY = PosiY + AltezzaTitoli + Altezza

        ' ** Stampa delle sole linee richieste
        Try
            For LoopColonna As Integer = 1 To RiFine - RiInizio               ' Fa tutte le righe richieste
                ' The table row is offset by RiInizio, so DatiStampa row LoopColonna holds table
                ' row IndiceCor + LoopColonna. Rows of DatiStampa past RiFine - RiInizio are not
                ' cleared here. On a shorter last page they still hold the previous page's cells
                ' unless the caller empties them.
                Riga = DatiTabella.Rows(LoopColonna + RiInizio)               'Imposta il numero della linea da stampare

                For c As Integer = 1 To NumColonne - 1
                    ' Nome in row 0 must match a column name of DatiTabella. The body cell's own
                    ' Nome is then replaced by the column number.
                    TestoColonna = DatiStampa(0, c).Nome                ' Carica il nome del dato da trasferire (nome della corrispondente colonna della tabella da stampare)
                    TestoStampa = ""
                    TestoFormat = DatiStampa(0, c).FormatoStampa        ' Prepara la formattata
                    ' A missing column, or a value that Format cannot handle, leaves TestoStampa
                    ' empty, so the cell prints blank and the page goes on.
                    Try
                        ' Imposta il testo da stampare
                        TestoStampa = Format(Riga(TestoColonna), TestoFormat)
                    Catch ex As Exception

                    End Try

                    Try
                        ' Width, both alignments and X come from row 0, so a column's look is set
                        ' once and applies to every row on the page.
                        With DatiStampa(LoopColonna, c)
                            .Testo = TestoStampa
                            .Nome = c.ToString
                            .Font = StampaTestospo                     'Carattere testo
                            .Coloretesto = Brushes.Black      'Colore Testo
                            .PennaRettangolo = PennaCor       'Colore Penna
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black 'Colore Rettangolo
                            .ColoraRettangolo = False         'Colora Rettangolo
                            .DisegnaRettangolo = True         'Disegna Rettangolo
                            .RapportoAltezzaRiga = 1          'Moltiplicatore Altezza Riga

                            ' Dati sull'orientamento delle colonne
                            .Larghezza = DatiStampa(0, c).Larghezza
                            .LargheZzaF = DatiStampa(0, c).Larghezza
                            .AllineamentoF = DatiStampa(0, c).AllineamentoF
                            .AllineamentoCor = DatiStampa(0, c).AllineamentoCor
                            .PosiX = PosiX(c)      'Posizione X
                            .PosiY = PosiY

                        End With
                    Catch ex As Exception

                    End Try

                Next

                ' Aumenta la variabile di posizione Y
                PosiY = PosiY + Altezza

            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try


        ' The next call resumes after this row. Once IndiceCor equals Rows.Count - 1, a further
        ' call places nothing and still returns True, so the caller has to test this value to know
        ' when to stop asking for pages.
        IndiceCor = RiFine

        Return True

    End Function

#Region "Stampe Preruolo"


    ''' <summary>
    ''' Analisi della riga di intestazione
    ''' </summary>
    ''' <param name="PosizY"></param>
    ''' <param name="PosizX"></param>
    ''' <param name="e"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AbakStampaRigaServizi(ByVal PosizY As Integer, ByVal PosizX As Integer, ByRef e As PrintPageEventArgs) As Boolean
        ' Lays out fifteen lines below PosizY, with a small extra gap between groups. Punt10,
        ' Punt9 and Punt7 follow each line's Y at X offsets 120, 130 and 140 from PosizX.
        Dim StampaTestospo As New Font("Arial", 9, FontStyle.Regular)
        Dim StampaTestoini As New Font("Arial", 9, FontStyle.Italic)
        Dim Altezza As Integer = 5
        Dim Larghezza As Integer
        Dim PennaCor As New Pen(Color.Black, 0.05)
        Dim Stringa As New StringFormat
        Dim Frazione As Boolean = False
        Dim Dimensioni As Size
        Dim DimFrazioni As Size
        Dim DimensioniInEuro As SizeF
        Dim DimFrazioniInEuro As SizeF
        Dim SpezzaRiga As Boolean = True
        Dim Pun As Point    ' Punto sull'angolo alto a sinistra di ciascun rettangolo della tabella

        Larghezza = 90
        Pun = New Point(PosizX, PosizY)

        Dim PosA As Integer = PosizY
        Dim Punt10 As Point = New Point(PosizX + 120, PosizY)
        Dim Punt9 As Point = New Point(PosizX + 130, PosizY)
        Dim Punt7 As Point = New Point(PosizX + 140, PosizY)
        Dim Punt8 As Point
        Dim Punt6 As Point
        Dim Punt5 As Point
        Dim Punt4 As Point
        Dim Punt3 As Point
        Dim Punt2 As Point

        Dim DimRett As Size = New Size(Larghezza, Altezza)
        Dim DimFRett As SizeF = New SizeF(Larghezza, Altezza)

        Dim DimCella As Size = New Size(10, Altezza)
        Dim RettCella As SizeF = New SizeF(DimCella.Width, DimCella.Height)

        Stringa.LineAlignment = StringAlignment.Center

        Dim SpazioX10 As Integer

        Dim TestoTemp As String = ""
        Dim ColonRif As String
        Dim RigaServTemp As DataRow

        Dim Orientamento As StringAlignment
        Dim TestoColonna As String
        Dim Controllo As Boolean
        Dim NumBreaks As Integer
        Dim Colonneext As Boolean = True
        Dim Confronto As String = ""

        Dim TestoStampa As VbStampaFunzioni.TipoDatiStampa
        For Colonne As Integer = 1 To 15            ' Imposta le varie linee 

            Dim Disegna As String = ""
            Dim ColRif As String = ""
            Dim ColRifUn As String = ""
            Dim Testo As String = ""
            Dim MioPunto As Point


            Select Case Colonne
                Case 1, 2
                    Pun.Y = PosA + Altezza * Colonne
                    Stringa.Alignment = StringAlignment.Near
                Case 3 To 6
                    Pun.Y = PosA + Altezza * (Colonne) + 2
                    Stringa.Alignment = StringAlignment.Near
                Case 7 To 9
                    Pun.Y = PosA + Altezza * (Colonne) + 4
                    Stringa.Alignment = StringAlignment.Near
                Case 10 To 13
                    Pun.Y = PosA + Altezza * (Colonne) + 6
                    Stringa.Alignment = StringAlignment.Near
                Case 14, 15
                    Pun.Y = PosA + Altezza * (Colonne) + 9
                    Stringa.Alignment = StringAlignment.Far

            End Select
            ' The three column points are moved to the same Y as the line just computed.
            Punt10.Y = Pun.Y
            Punt9.Y = Pun.Y
            Punt7.Y = Pun.Y

            Stringa.Alignment = StringAlignment.Center
            VbStampaFunzioni.StampaTestoCor(TestoStampa, e)
        Next

        Return True

    End Function

    ''' <summary>
    ''' PrintPage handler for the pre-role service summary. e.HasMorePages is never set, so printing
    ''' ends after this page whatever the number of records.
    ''' </summary>
    Private Sub StampaRiepilogoServiziPreRuoloReligione_StampaPagina(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Try
            Dim MColonna As Integer     'Posizione X dell'area di stampa
            Dim pf As Integer           'Posizione X della fine area di stampa
            Dim Fon As Integer
            Dim AltezzaStringa As Integer
            Dim Fine As Integer
            Dim PosiYPiede As Integer
            Dim PosRecPiede As Integer
            Dim PosRecInte As Integer

            Dim Azione As Boolean               'Azione Corretta / Errore

            Dim Intestazione As String

            Dim DocStampa As New PrintDocument

            Dim TabRieprseV(,) As VbStampaFunzioni.TipoDatiStampa     ' Matrice del corpo
            Dim TabRieprseP() As VbStampaFunzioni.TipoDatiStampa      ' Matrice Intestazione
            Dim Pied() As VbStampaFunzioni.TipoDatiStampa             ' Matrice Piede
            Dim TabRieprseD() As VbStampaFunzioni.TipoDatiStampa      ' Matrice dettaglio

            Dim DatiStampa As VbStampaFunzioni.TipoDatiStampa

            ' *--------[]----------[Dichiarazioni]-----------------------

            ' ** Margini
            MColonna = VbStampaFunzioni.FoglioStampa.MargineSinistro
            ' pf is the right edge of the printable band: the left margin plus BaseAreaStampa.
            pf = VbStampaFunzioni.FoglioStampa.MargineSinistro + VbStampaFunzioni.FoglioStampa.BaseAreaStampa

            Fon = VbStampaFunzioni.FoglioStampa.MargineSuperiore
            PosiYPiede = VbStampaFunzioni.FoglioStampa.MargineInferiore

            ' * Impostazione della informazioni minime
            DocStampa.DefaultPageSettings = VbStampaFunzioni.DocumentoCampione.DefaultPageSettings
            DocStampa.Dispose()


            ' ** Dimensionamento delle varie matrici
            'Matrice Intestazione
            ReDim TabRieprseP(35)

            ' Matrice dei Titoli
            Dim NumColonne As Integer = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Columns.Count + 1
            ' One more than the record count, plus 20 spare rows. With 10 records and 8 table
            ' columns, TabRieprseV is sized (9, 31). Index 0 of both dimensions is skipped by the
            ' loops below.
            Dim NumRighe As Integer = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Count + 1 + 20
            ReDim TabRieprseV(NumColonne, NumRighe)


            ReDim TabRieprseD(6)
            'Matrice Piede
            ReDim Pied(2)

            Fine = 0

            ' *------------------------------------------------------------


            'Prepara la struttura di stampa per utilizzare i caratteri minuscoli e maiuscoli
            VbStampaFunzioni.StampaInizioReport(TabRieprseP, "DOCENTI RELIGIONE  -  Servizi Preruolo - Riepilogo", "", e)

            ' ** Linea di piede
            ' ** Dimensioni delle caselle di piede in Pollici
            ' * Piede - Colonna Data Stampa
            VbStampaFunzioni.StampaLinea(Pied(0), VbStampaFunzioni.FoglioStampa.PosiYIn + 55)
            ' The band between this line at PosiYIn + 180 and the next at PosiYFin - 10 is the
            ' body area. PosINIY and PosFiny below repeat these two offsets and have to change
            ' with them.
            VbStampaFunzioni.StampaLinea(Pied(1), VbStampaFunzioni.FoglioStampa.PosiYIn + 180)


            VbStampaFunzioni.StampaLinea(Pied(2), VbStampaFunzioni.FoglioStampa.PosiYFin - 10)

            'Linee aggiuntive
            Dim StampaTestoBase As New Font("Arial", 9, FontStyle.Regular)
            Dim Altezza As Integer = StampaTestoBase.Height
            StampaTestoBase.Dispose()


            ' This is the number of Altezza lines between Pied(1).PosiY and Pied(2).PosiY, rounded
            ' to the nearest whole line by the Integer assignment. A gap of 600 with Altezza 14
            ' gives 42.86, stored as 43.
            Dim Tottiolo As Integer = (Pied(2).PosiY - Pied(1).PosiY) / Altezza


            'fine di formattazione di stampa
            Dim rcdTabella As DataTable = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione

            'Posiz per scriver il corpo
            Dim PosINIY As Integer = VbStampaFunzioni.FoglioStampa.PosiYIn + 180
            ' This must equal the Y passed for Pied(2), so body rows stop above the last line.
            Dim PosFiny As Integer = VbStampaFunzioni.FoglioStampa.PosiYFin - 10
            Azione = AbakStampaCorpoAnniPreRuoloReligione(TabRieprseV, rcdTabella, Fine, PosINIY, PosFiny, e)

            'intestazione
            For I As Integer = 1 To 35
                DatiStampa = TabRieprseP(I)
                ' Nome > "" is a string comparison in which Nothing counts as empty, so entries
                ' never filled are skipped instead of printed.
                If DatiStampa.Nome > "" Then VbStampaFunzioni.StampaTestoCor(DatiStampa, e)
            Next

            'Piede
            For I As Integer = 0 To 2
                ' Footer entries are printed without the Nome check, all three of them.
                VbStampaFunzioni.StampaTestoCor(Pied(I), e)
            Next I

            'corpo 1. servizio
            For riga As Integer = 1 To NumRighe
                ' TabRieprseV is walked as (column, row), the same order the preruolo table
                ' functions above use when they fill their matrices.
                For Colonna As Integer = 1 To NumColonne
                    DatiStampa = TabRieprseV(Colonna, riga)
                    If DatiStampa.Nome > "" Then VbStampaFunzioni.StampaTestoCor(DatiStampa, e)
                Next
            Next

            'dettaglio
            For I As Integer = 1 To 6
                DatiStampa = TabRieprseD(I)
                If DatiStampa.Nome > "" Then VbStampaFunzioni.StampaTestoCor(DatiStampa, e)
            Next I

        Catch ex As Exception
            ' The error is shown with the title Stampa Tabella. Whatever was drawn before it stays
            ' on the page.
            MostraErrore(ex, "Stampa Tabella")
        End Try
    End Sub

#End Region

#End Region

End Module
