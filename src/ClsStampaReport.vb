''' <summary>
''' Places report table cells into a TipoDatiStampa grid for the print routine; nothing is drawn
''' here. Each method sets text, font, pens, width, alignment and X/Y for its cells, with positions
''' in the units TrasformainCentPollici returns.
''' </summary>
Public Class ClsStampaReport

    ''' <summary>
    ''' These fonts and the pen are shared by every cell this instance places.
    ''' </summary>
    Dim Font8 As Font = New Font("Arial", 8, FontStyle.Regular)
    ''' <summary>
    ''' Font9 is read only by the Altezza9 initializer below. The cells placed by this class use
    ''' Font8, the legend title uses Font9I, and several methods build their own 9-point fonts.
    ''' </summary>
    Dim Font9 As Font = New Font("Arial", 9, FontStyle.Regular)
    ''' <summary>
    ''' Of all the cells placed in this class, only the legend title in
    ''' StampaCorpoDatiUtiliPreruolo_StampaPagina uses this italic font.
    ''' </summary>
    Dim Font9I As Font = New Font("Arial", 9, FontStyle.Italic)
    ''' <summary>
    ''' The width 0.05 is a Single. Each cell that takes this field gets the same Pen object as both
    ''' PennaRettangolo and PennaTesto. Several methods below declare a local PennaCor of the same
    ''' colour and width, and it hides this field inside them.
    ''' </summary>
    Dim PennaCor As System.Drawing.Pen = New System.Drawing.Pen(Color.Black, 0.05F)
    ''' <summary>
    ''' Row height is the 8-point font's line spacing. Body rows move down by this, and headers by a
    ''' multiple of it.
    ''' </summary>
    Dim Altezza8 As Integer = Font8.Height
    ''' <summary>
    ''' Field initializers run in declaration order, so Font8 and Font9 already exist when their
    ''' heights are read. Font.Height is the line spacing in pixels and is an Integer, so every
    ''' vertical step built from these values is whole.
    ''' </summary>
    Dim Altezza9 As Integer = Font9.Height

    ''' <summary>
    ''' Lays out the pre-career service table: an 11-column header, then one row per DataRow,
    ''' stopping once the next row's top would lie below YFIN. DatiStampa is indexed (column, row
    ''' slot) and needs at least 11 columns. YIN is read and not changed.
    ''' </summary>
    Friend Function StampaCorpoServiziPreRuoloReligione(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' Every vertical step in this method is a multiple of this value. The header top sits one
        ' step below YIN, the body starts two steps below the header, and each data row adds one
        ' step.
        Dim Altezza As Integer = Altezza8

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer

        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        Dim line2 As Integer
        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        Trouser = pt.X

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)
        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout
        ReDim TestoIntestazioneColonne(11)
        ' ReDim with 11 gives indices 0 to 11. The columns use 1 to 11, and index 0 keeps its
        ' default value, so every loop over columns here starts at 1.
        ReDim v(11)
        ReDim intLarghe(11)
        ReDim intBase(11)

        ' There is one caption per column index. Each body cell copies the caption of its column
        ' into Nome below, while header cells get the literal Nome.
        TestoIntestazioneColonne(1) = "Nomina"
        TestoIntestazioneColonne(2) = "Mansione"
        TestoIntestazioneColonne(3) = "Data Inizio"
        TestoIntestazioneColonne(4) = "Data Fine"
        TestoIntestazioneColonne(5) = "Ore Fatte"
        TestoIntestazioneColonne(6) = "Scuola"
        TestoIntestazioneColonne(7) = "Anni"
        TestoIntestazioneColonne(8) = "Mesi"
        TestoIntestazioneColonne(9) = "Gior"
        TestoIntestazioneColonne(10) = "Pos Tit"
        TestoIntestazioneColonne(11) = "Rg. Str"


        ' Each width is converted once here and reused for Larghezza, LarghezzaF and the start
        ' positions. Before conversion the eleven widths add up to 33+42+18+18+8+35+8*5 = 194
        ' input units.
        intLarghe(1) = TrasformainCentPollici(33)
        intLarghe(2) = TrasformainCentPollici(42)
        intLarghe(3) = TrasformainCentPollici(18)
        intLarghe(4) = TrasformainCentPollici(18)
        intLarghe(5) = TrasformainCentPollici(8)
        intLarghe(6) = TrasformainCentPollici(35)
        intLarghe(7) = TrasformainCentPollici(8)
        intLarghe(8) = TrasformainCentPollici(8)
        intLarghe(9) = TrasformainCentPollici(8)
        intLarghe(10) = TrasformainCentPollici(8)
        intLarghe(11) = TrasformainCentPollici(8)
        ' The first column starts at a fixed offset, not centered. Each further column starts at
        ' the previous start plus the previous width.
        intBase(1) = TrasformainCentPollici(7)

        ' Each start depends on the one before, so changing any width shifts every column to its
        ' right. Example: with a start of 7 and converted widths of 33 and 42, column 2 starts at
        ' 40 and column 3 at 82.
        For conta = 2 To 11
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        ' line1 is the second index into DatiStampa, the row slot. It starts at 1, so this method
        ' never writes slot 0.
        line1 = 1
        ' The header sits one row height below YIN. Example: with YIN 200 and Altezza 13, the
        ' header top is 213.
        Y1 = YIN + Altezza

        'tabella Intestazione
        line2 = 2
        ' Each header cell takes its own row slot, because line1 grows with the column, so the
        ' body starts at slot 13. DatiStampa needs that many slots plus one per data row. This
        ' loop is outside the Try, so too few slots raise the error to the caller.
        For conta = 1 To 11
            ' Header cell conta goes into slot conta. Every field named in the With block is
            ' overwritten, so only fields not set here can carry over from an earlier use of the
            ' slot.
            With DatiStampa(conta, line1)
                .Nome = "Nome"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                ' line2 is 2 and serves twice: as this height ratio and as the multiplier that
                ' moves the body down after the loop. The header height and the body start
                ' therefore stay in step.
                .RapportoAltezzaRiga = line2
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1
            End With
            line1 = line1 + 1
        Next
        ' The header is two rows tall (RapportoAltezzaRiga = line2), so the body starts two row
        ' heights lower.
        Y1 = Y1 + Altezza * line2
        ' This leaves one slot empty between the last header slot and the first body slot.
        line1 = line1 + 1

        ' IndiceCor is reset to 0 and counts the rows placed in this call. The body always starts
        ' from the first DataRow.
        IndiceCor = 0
        Dim sit As StringAlignment

        ' Only the body is inside this handler. If DatiPreRuolo is Nothing, reading Rows throws
        ' here, the method returns False and IndiceCor stays at 0.
        Try

            sit = StringAlignment.Center

            ' Each DataRow fills one body slot, line1, at height Y1. Both move on together after
            ' all eleven columns have been tried.
            For Each TbrowCopyPreruolo As DataRow In DatiPreRuolo.Rows
                ' The count rises before any cell is tried, so a row whose cells all fail still
                ' counts as placed. On the page-end exit the count includes the row that was just
                ' placed.
                IndiceCor = IndiceCor + 1
                For conta = 1 To 11
                    ' A failing cell, such as DBNull in a date, number or Boolean field, is
                    ' skipped silently. Its DatiStampa entry keeps its earlier text and layout,
                    ' and the rest of the row is still placed.
                    Try
                        ' Each case sets only Testo and picks the alignment in sit. The common
                        ' block after End Select gives every column the same font, pens, border,
                        ' one-row height, width and position.
                        Select Case conta
                            Case 1
                                ' ToString turns DBNull into an empty string, so only columns 1
                                ' and 2 accept missing values.
                                DatiStampa(1, line1).Testo = TbrowCopyPreruolo.Item("C_Nomina").ToString
                                sit = StringAlignment.Near
                            Case 2
                                DatiStampa(2, line1).Testo = TbrowCopyPreruolo.Item("C_Mansione").ToString
                                sit = StringAlignment.Near
                            Case 3
                                ' Assigning the field to a Date local converts it. A stored date
                                ' converts, and DBNull throws into this cell's Catch before any
                                ' text is set.
                                Dim dataCor As Date = TbrowCopyPreruolo.Item("DataInizio")
                                ' ToShortDateString follows the current culture's short date
                                ' pattern.
                                DatiStampa(3, line1).Testo = dataCor.ToShortDateString
                                sit = StringAlignment.Center
                            Case 4
                                Dim dataCor2 As Date = TbrowCopyPreruolo.Item("DataFine")
                                DatiStampa(4, line1).Testo = dataCor2.ToShortDateString
                                sit = StringAlignment.Center
                            Case 5
                                ' The field is assigned without ToString, so VB converts it on
                                ' assignment. The text is whatever that conversion gives for the
                                ' stored value.
                                DatiStampa(5, line1).Testo = TbrowCopyPreruolo.Item("OrarioSvolto")
                                sit = StringAlignment.Center
                            Case 6
                                DatiStampa(6, line1).Testo = TbrowCopyPreruolo.Item("C_scuola")
                                sit = StringAlignment.Near
                            Case 7
                                DatiStampa(7, line1).Testo = TbrowCopyPreruolo.Item("Anni")
                                sit = StringAlignment.Center
                            Case 8
                                DatiStampa(8, line1).Testo = TbrowCopyPreruolo.Item("Mesi")
                                sit = StringAlignment.Center
                            Case 9
                                DatiStampa(9, line1).Testo = TbrowCopyPreruolo.Item("Giorni")
                                sit = StringAlignment.Center
                            Case 10
                                ' Boolean flags print as "SI" or "N".
                                Dim PosTitDat As Boolean = TbrowCopyPreruolo.Item("PossessoTitolo")
                                If PosTitDat Then
                                    DatiStampa(10, line1).Testo = "SI"
                                Else
                                    DatiStampa(10, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center

                            Case 11
                                Dim RagStrut As Boolean = TbrowCopyPreruolo.Item("RagioniStrutturali")
                                If RagStrut Then
                                    DatiStampa(11, line1).Testo = "SI"
                                Else
                                    DatiStampa(11, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center
                        End Select
                        ' This block runs only when the Case above did not throw. Nome takes the
                        ' column caption here, while header cells all get the literal Nome.
                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            ' Body cells are one row tall, which matches the single Altezza step
                            ' between rows below.
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = sit
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta

                ' Both counters move on even when every cell of the row failed, so a bad row still
                ' takes its slot and its vertical space.
                line1 = line1 + 1
                Y1 = Y1 + Altezza


                ' The check comes after the advance. A row is placed whenever its top is at most
                ' YFIN, so its bottom can reach one row height past YFIN.
                If Y1 > YFIN Then Exit For

            Next
        Catch ex As Exception
            ' Reached when DatiPreRuolo is Nothing or a failure escapes the per-cell Try. The page
            ' is then reported as failed.
            MostraErrore(ex, "")
            ' False marks the page as failed. DatiStampa keeps whatever header and body cells were
            ' placed before the failure.
            Return False
        End Try

        ' True is returned both when every row fit and when the page-end check stopped early.
        ' IndiceCor is the only output that differs between the two cases.
        Return True

    End Function
    'Caso Religione 2017
    Friend Function StampaCorpoAnniPreRuoloReligione(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' This method lays out the yearly pre-career table. Eight columns are centered across the
        ' print area, with a two-row header one row height below YIN. Then comes one row per
        ' DataRow until the next row's top passes YFIN. IndiceCor counts the rows placed, starting
        ' again from 0 on each call.
        Dim Altezza As Integer = Altezza8

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim TotaleLarghezze As Integer
        Dim Trouser As Integer

        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim intNcol As Integer = 8
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim conta2 As Integer
        Dim line1 As Integer
        Dim line2 As Integer
        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        Trouser = pt.X

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)

        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout

        ReDim NomeColonneCampi(intNcol)

        ReDim TestoIntestazioneColonne(intNcol)
        ReDim v(intNcol)
        ReDim intLarghe(intNcol)
        ReDim intBase(intNcol)
        TestoIntestazioneColonne(1) = "Anno Scolastico"
        TestoIntestazioneColonne(2) = "Data Inizio"
        TestoIntestazioneColonne(3) = "Data Fine"
        TestoIntestazioneColonne(4) = "Giorni"
        TestoIntestazioneColonne(5) = "Ore Fatte"
        TestoIntestazioneColonne(6) = "Pos Tit"
        TestoIntestazioneColonne(7) = "Rg. Str"
        TestoIntestazioneColonne(8) = "Mansione"
        ' NomeColonneCampi maps each column index to its DataRow field. The Select below reads
        ' fields through this array except in columns 6 and 7, which use literal field names.
        NomeColonneCampi(1) = "C_AnnoScolastico"
        NomeColonneCampi(2) = "DataInizio"
        NomeColonneCampi(3) = "DataFine"
        NomeColonneCampi(4) = "Giorni"
        NomeColonneCampi(5) = "OrarioSvolto"
        NomeColonneCampi(6) = "PossessoTitolo"
        NomeColonneCampi(7) = "Ragionistrutturali"
        NomeColonneCampi(8) = "C_Mansione"

        ' Before conversion the widths add up to 35+20+20+10*4+45 = 160 input units. That total,
        ' once converted, is what gets centered.
        intLarghe(1) = TrasformainCentPollici(35)
        intLarghe(2) = TrasformainCentPollici(20)
        intLarghe(3) = TrasformainCentPollici(20)
        intLarghe(4) = TrasformainCentPollici(10)
        intLarghe(5) = TrasformainCentPollici(10)
        intLarghe(6) = TrasformainCentPollici(10)
        intLarghe(7) = TrasformainCentPollici(10)
        intLarghe(8) = TrasformainCentPollici(45)


        ' TotaleLarghezze is the full converted table width. The centering step needs it to find
        ' the free space on either side.
        TotaleLarghezze = 0

        For conta = 1 To intNcol
            TotaleLarghezze = TotaleLarghezze + intLarghe(conta)
        Next

        ' The left edge is half the free width: a print area of 800 with columns totaling 700
        ' gives 50. CInt rounds half to even, so 101 free gives 50. The result is clamped at 0
        ' when the table is wider than the area, and it is not offset by pt.X.
        intBase(1) = CInt((WTotAreaStampa - TotaleLarghezze) / 2)

        If intBase(1) < 0 Then intBase(1) = 0

        ' The fixed bound 8 has to stay equal to intNcol when columns change.
        For conta = 2 To 8
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        ' As in the service table, the header top is YIN plus one row height.
        Y1 = YIN + Altezza

        'tabella Intestazione
        line2 = 2
        ' Header cells go on the diagonal, column conta in slot conta. With eight columns the
        ' header uses slots 1 to 8, slot 9 stays empty and the body starts at slot 10.
        For conta = 1 To intNcol
            With DatiStampa(conta, line1)
                .Nome = "Nome"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = line2
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1
            End With
            line1 = line1 + 1
        Next
        ' Example: with Altezza 13 and a header top of 213, the first body row starts at 213 + 26
        ' = 239.
        Y1 = Y1 + Altezza * line2
        line1 = line1 + 1

        IndiceCor = 0
        Dim sit As StringAlignment

        Try

            sit = StringAlignment.Center

            ' Every DataRow is tried in table order, from the first, each taking the next slot
            ' until the page-end check stops the loop.
            For Each TbrowCopyPreruolo As DataRow In DatiPreRuolo.Rows
                IndiceCor = IndiceCor + 1
                For conta = 1 To intNcol
                    Try
                        Select Case conta
                            Case 1
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 2

                                ' Start and end dates go through a Date local. A missing date
                                ' fails only its own cell, and the other columns of the row are
                                ' still placed.
                                Dim dataCor As Date = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                DatiStampa(conta, line1).Testo = dataCor.ToShortDateString
                                sit = StringAlignment.Center
                            Case 3
                                Dim dataCor2 As Date = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                DatiStampa(conta, line1).Testo = dataCor2.ToShortDateString
                                sit = StringAlignment.Center
                            Case 4
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 5
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 6
                                ' This column and the next read their fields by literal name, not
                                ' through NomeColonneCampi. Changing entries 6 and 7 of that array
                                ' does not change what these columns print.
                                Dim PosTitDat As Boolean = TbrowCopyPreruolo.Item("PossessoTitolo")
                                If PosTitDat Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center
                            Case 7
                                Dim RagStrut As Boolean = TbrowCopyPreruolo.Item("RagioniStrutturali")
                                If RagStrut Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center

                            Case 8
                                ' Duty is the only left-aligned body column in this table. Every
                                ' other case sets Center.
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Near
                        End Select
                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = sit
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta

                line1 = line1 + 1
                Y1 = Y1 + Altezza


                ' This is the same page-end rule as the service table: Y1 is compared after it has
                ' moved to the next row.
                If Y1 > YFIN Then Exit For

            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function
    'Caso Religione 2017
    Friend Function StampaCorpoAnniPreRuoloReligioneTotale(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' This method lays out the yearly totals table: year, days, hours, the two flags and duty,
        ' without dates. It is centered across the print area and uses the same header position,
        ' page-end check and IndiceCor count as the yearly table above.
        Dim Altezza As Integer = Altezza8

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim TotaleLarghezze As Integer
        Dim Trouser As Integer

        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim intNcol As Integer = 6
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim conta2 As Integer
        Dim line1 As Integer
        Dim line2 As Integer
        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        Trouser = pt.X

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)

        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout

        ReDim NomeColonneCampi(intNcol)

        ReDim TestoIntestazioneColonne(intNcol)
        ReDim v(intNcol)
        ReDim intLarghe(intNcol)
        ReDim intBase(intNcol)
        TestoIntestazioneColonne(1) = "Anno Scolastico"
        TestoIntestazioneColonne(2) = "Giorni"
        TestoIntestazioneColonne(3) = "Ore Fatte"
        TestoIntestazioneColonne(4) = "Pos Tit"
        TestoIntestazioneColonne(5) = "Rg. Str"
        TestoIntestazioneColonne(6) = "Mansione"
        ' Unlike the yearly table, every column here reads its field through NomeColonneCampi,
        ' including the two flags.
        NomeColonneCampi(1) = "C_AnnoScolastico"
        NomeColonneCampi(2) = "Giorni"
        NomeColonneCampi(3) = "OrarioSvolto"
        NomeColonneCampi(4) = "PossessoTitolo"
        NomeColonneCampi(5) = "Ragionistrutturali"
        NomeColonneCampi(6) = "C_Mansione"

        ' Before conversion the widths add up to 25+15+15+10+10+45 = 120 input units.
        intLarghe(1) = TrasformainCentPollici(25)
        intLarghe(2) = TrasformainCentPollici(15)
        intLarghe(3) = TrasformainCentPollici(15)
        intLarghe(4) = TrasformainCentPollici(10)
        intLarghe(5) = TrasformainCentPollici(10)
        intLarghe(6) = TrasformainCentPollici(45)


        TotaleLarghezze = 0

        For conta = 1 To intNcol
            TotaleLarghezze = TotaleLarghezze + intLarghe(conta)
        Next

        ' Example: a print area of 600 with converted widths totaling 470 leaves 130 free, so the
        ' table starts at 65. Column 2 then starts at 65 plus the first width.
        intBase(1) = CInt((WTotAreaStampa - TotaleLarghezze) / 2)

        If intBase(1) < 0 Then intBase(1) = 0

        ' The loop bound is intNcol, so it follows the column count.
        For conta = 2 To intNcol
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        Y1 = YIN + Altezza

        'tabella Intestazione
        line2 = 2
        ' The header fills slots 1 to 6 on the diagonal, slot 7 stays empty and the body starts at
        ' slot 8.
        For conta = 1 To intNcol
            With DatiStampa(conta, line1)
                .Nome = "Nome"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = line2
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1
            End With
            line1 = line1 + 1
        Next
        Y1 = Y1 + Altezza * line2
        line1 = line1 + 1

        IndiceCor = 0
        Dim sit As StringAlignment

        Try

            sit = StringAlignment.Center

            For Each TbrowCopyPreruolo As DataRow In DatiPreRuolo.Rows
                IndiceCor = IndiceCor + 1
                For conta = 1 To intNcol
                    Try
                        Select Case conta
                            Case 1
                                ' Columns 1, 2, 3 and 6 assign the field as it is. Only the flag
                                ' columns go through a Boolean local.
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 2
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 3
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 4
                                ' A DBNull flag fails the Boolean conversion, and only this cell
                                ' is skipped.
                                Dim PosTitDat As Boolean = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                If PosTitDat Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center
                            Case 5
                                Dim RagStrut As Boolean = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                If RagStrut Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center
                            Case 6
                                ' Duty is left aligned, as in the yearly table. All other columns
                                ' here are centered.
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Near
                        End Select
                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = sit
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta

                line1 = line1 + 1
                Y1 = Y1 + Altezza


                If Y1 > YFIN Then Exit For

            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Lays out the career steps table without using YIN or YFIN. The header sits a fixed distance
    ''' below the page start, and every DataRow is placed with no page-end check. IndiceCor is not
    ''' changed. All header cells share row slot 1, and data rows start at slot 2.
    ''' </summary>
    Friend Function StampaCorpoCarrieraRuoloReligione_StampaPagina(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiCarriera As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' This is set below from the local font f8, not from the class fields, so this table has
        ' its own row height.
        Dim Altezza As Integer

        ' f8 here is a 9-point font, and the row height follows it.
        Dim f8 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim f9 As New System.Drawing.Font("Arial", 9, FontStyle.Italic)

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer


        Dim NcolTab As Integer
        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        ' This local pen hides the class field PennaCor. The literal 0.05 is a Double and is
        ' narrowed to the Single width that the Pen constructor takes.
        Dim PennaCor As Pen = New Pen(Color.Black, 0.05)
        Altezza = f8.Height

        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin


        ' There are ten columns. The header and body loops use NcolTab, but the start-position
        ' loop uses the literal 10, so both must change together.
        NcolTab = 10

        'Larghezza Colonne in centesimi di pollice

        Dim WcampoData As Integer

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer
        Dim TotaleLarghezze As Integer
        Dim sit As StringAlignment

        Trouser = pt.X


        'Preparazione della matrice valori per il layout

        ReDim TestoIntestazioneColonne(NcolTab)
        ReDim NomeColonneCampi(NcolTab)
        ReDim v(NcolTab)
        ReDim intLarghe(NcolTab)
        ReDim intBase(NcolTab)
        TestoIntestazioneColonne(1) = "Mot."
        TestoIntestazioneColonne(2) = "Data"
        TestoIntestazioneColonne(3) = "Motivazione"
        TestoIntestazioneColonne(4) = "Classe Retrib."
        TestoIntestazioneColonne(5) = "Scatto Stip."
        TestoIntestazioneColonne(6) = "Mansione"
        TestoIntestazioneColonne(7) = "Anni Giur."
        TestoIntestazioneColonne(8) = "Mesi Giur."
        TestoIntestazioneColonne(9) = "Anni Econ."
        TestoIntestazioneColonne(10) = "Mesi Econ."


        'Elementi tabellari

        'fisso
        intLarghe(1) = TrasformainCentPollici(9)
        ' Before conversion the widths add up to 9+20+48+12+12+42+10*4 = 183 input units.
        intLarghe(2) = TrasformainCentPollici(20)
        intLarghe(3) = TrasformainCentPollici(48)
        intLarghe(4) = TrasformainCentPollici(12)
        intLarghe(5) = TrasformainCentPollici(12)
        intLarghe(6) = TrasformainCentPollici(42)
        intLarghe(7) = TrasformainCentPollici(10)
        intLarghe(8) = TrasformainCentPollici(10)
        intLarghe(9) = TrasformainCentPollici(10)
        intLarghe(10) = TrasformainCentPollici(10)
        'calcola la base della prima colonna
        TotaleLarghezze = 0
        ' The sum of all ten converted widths is used only to center the table below.
        For conta = 1 To NcolTab
            TotaleLarghezze = TotaleLarghezze + intLarghe(conta)

        Next


        ' Assigning to an Integer rounds half to even, as CInt does. The clamp keeps the table
        ' from starting left of pt.X.
        intBase(1) = (WTotAreaStampa - TotaleLarghezze) / 2
        ' Example: a print area of 700 with widths totaling 560 and pt.X 40 gives (700 - 560) / 2
        ' = 70, which is kept. A table wider than the area gives a negative start, which is moved
        ' to 40.
        If intBase(1) < pt.X Then intBase(1) = pt.X

        For conta = 2 To 10
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        ' The header top is fixed at 60 input units below the print area top and ignores YIN, so
        ' this table always starts at the same height.
        Y1 = pt.Y + VBGenerali.TrasformainCentPollici(60)


        'tabella Intestazione

        For conta = 1 To NcolTab
            ' Every header cell gets the literal NOme as Nome. Body cells take the column caption
            ' instead.
            With DatiStampa(conta, line1)
                .Nome = "NOme"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = f8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 2.1
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1

            End With

        Next conta

        ' The header is 2.1 lines tall and the body starts 2.2 lines below it, leaving a small
        ' gap. Example: 15 * 2.2 = 33.
        Y1 = CInt(Y1 + Altezza * 2.2)
        line1 = line1 + 1


        ' There are three handler levels. The cell Try reports and moves on, and the row Try wraps
        ' the column loop and the row advance. This outer Try catches the rest, such as
        ' DatiCarriera being Nothing, and only this level returns False.
        Try
            For Each TbrowCopyCarriera As DataRow In DatiCarriera.Rows

                Try

                    For conta = 1 To NcolTab
                        ' Alignment is reset to Center for every cell. Only columns 3 and 6 switch
                        ' to Near.
                        sit = StringAlignment.Center
                        Try
                            Select Case conta
                                Case 1
                                    ' The code and the date go through ToString, so DBNull gives
                                    ' empty text and no error. If DataCorrente holds a DateTime,
                                    ' ToString uses the culture's general pattern, which includes
                                    ' the time of day.
                                    DatiStampa(1, line1).Testo = TbrowCopyCarriera.Item("CodiceMotivazione").ToString
                                Case 2
                                    DatiStampa(2, line1).Testo = TbrowCopyCarriera.Item("DataCorrente").ToString
                                Case 3
                                    ' Text and number columns from here on are assigned without
                                    ' ToString. A failing conversion reaches the cell Catch, which
                                    ' reports it with the column and slot numbers.
                                    DatiStampa(3, line1).Testo = TbrowCopyCarriera.Item("C_Motivazione")
                                    sit = StringAlignment.Near
                                Case 4
                                    DatiStampa(4, line1).Testo = TbrowCopyCarriera.Item("NomeClasseStip")
                                Case 5
                                    DatiStampa(5, line1).Testo = TbrowCopyCarriera.Item("ScattoStip")
                                Case 6
                                    DatiStampa(6, line1).Testo = TbrowCopyCarriera.Item("C_MansioneStipendio")
                                    sit = StringAlignment.Near
                                Case 7
                                    DatiStampa(7, line1).Testo = TbrowCopyCarriera.Item("AnniGiuridici")
                                Case 8
                                    DatiStampa(8, line1).Testo = TbrowCopyCarriera.Item("MesiGiuridici")

                                Case 9
                                    DatiStampa(9, line1).Testo = TbrowCopyCarriera.Item("AnniEconomici")

                                Case 10
                                    DatiStampa(10, line1).Testo = TbrowCopyCarriera.Item("MesiEconomici")

                            End Select

                            With DatiStampa(conta, line1)
                                .Nome = TestoIntestazioneColonne(conta)
                                .Font = f8
                                .Coloretesto = Brushes.Black
                                .PennaRettangolo = PennaCor
                                .PennaTesto = PennaCor
                                .ColoreRettangolo = Brushes.Black
                                .ColoraRettangolo = False
                                .DisegnaRettangolo = True
                                ' Body rows are one line tall and move down by exactly Altezza,
                                ' while the header is 2.1 lines tall.
                                .RapportoAltezzaRiga = 1
                                .Larghezza = intLarghe(conta)
                                .LarghezzaF = intLarghe(conta)
                                .AllineamentoF = sit
                                .PosiX = intBase(conta)
                                .PosiY = Y1


                            End With

                        Catch ex As Exception
                            ' Unlike the other tables, each failing cell shows a message with its
                            ' column and row slot, and the loop then continues. So a table with
                            ' many null fields shows one message per cell.
                            MostraErrore(ex, "Colonne" & conta & " Riga " & line1)
                        End Try

                    Next conta
                    ' The slot and the height move on after all ten columns, whether or not any
                    ' cell failed.
                    line1 = line1 + 1
                    Y1 = Y1 + Altezza

                Catch ex As Exception
                    ' The label Righe marks a failure in the row code that the cell handler did
                    ' not catch.
                    MostraErrore(ex, "Righe")

                End Try

            Next TbrowCopyCarriera


        Catch ex As Exception
            ' The label Esterno marks a failure outside the row handler, such as reading Rows from
            ' a missing table. This is the only path here that returns False.
            MostraErrore(ex, "Esterno")
            Return False

        End Try


        ' True is returned even when cells failed and were reported, because the inner handlers do
        ' not change the result.
        Return True

    End Function

    ''' <summary>
    ''' Pre-career table of 8 columns centered in the print area, followed by a legend of reason
    ''' codes 120 to 123 taken from TabMotivazione.
    ''' </summary>
    Friend Function StampaCorpoDatiUtiliPreruolo_StampaPagina(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean


        ' The row height comes from the shared 8-point font. The table body and the legend both
        ' move down in multiples of it.
        Dim Altezza As Integer = Altezza8

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim TotaleLarghezze As Integer
        Dim Trouser As Integer

        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim intNcol As Integer = 8
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim conta2 As Integer
        Dim line1 As Integer
        Dim line2 As Integer
        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        Trouser = pt.X

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)

        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout

        ReDim NomeColonneCampi(intNcol)

        ReDim TestoIntestazioneColonne(intNcol)
        ReDim v(intNcol)
        ReDim intLarghe(intNcol)
        ReDim intBase(intNcol)
        TestoIntestazioneColonne(1) = "Anno Scolastico"
        TestoIntestazioneColonne(2) = "Mansione"
        TestoIntestazioneColonne(3) = "Giorni"
        TestoIntestazioneColonne(4) = "Pos Tit"
        TestoIntestazioneColonne(5) = "Rg. Str"
        TestoIntestazioneColonne(6) = "Valido Carr."
        TestoIntestazioneColonne(7) = "Mesi Utili"
        TestoIntestazioneColonne(8) = "Cod. Mot."
        ' Each column reads its field through this array. Columns 4 to 6 are flags converted to
        ' Boolean and printed as SI or N.
        NomeColonneCampi(1) = "C_AnnoScolastico"
        NomeColonneCampi(2) = "C_Mansione"
        NomeColonneCampi(3) = "Giorni"
        NomeColonneCampi(4) = "PossessoTitolo"
        NomeColonneCampi(5) = "RagioniStrutturali"
        NomeColonneCampi(6) = "C_ValidoCarriera"
        NomeColonneCampi(7) = "MesiUtili"
        NomeColonneCampi(8) = "CodiceMotivazione"


        ' Before conversion the widths add up to 25+45+15*6 = 160 input units.
        intLarghe(1) = TrasformainCentPollici(25)
        intLarghe(2) = TrasformainCentPollici(45)
        intLarghe(3) = TrasformainCentPollici(15)
        intLarghe(4) = TrasformainCentPollici(15)
        intLarghe(5) = TrasformainCentPollici(15)
        intLarghe(6) = TrasformainCentPollici(15)
        intLarghe(7) = TrasformainCentPollici(15)
        intLarghe(8) = TrasformainCentPollici(15)


        TotaleLarghezze = 0

        For conta = 1 To intNcol
            TotaleLarghezze = TotaleLarghezze + intLarghe(conta)
        Next

        ' Example: a print area of 800 with a converted total of 640 starts the table at 80. As in
        ' the yearly tables, pt.X is not added.
        intBase(1) = CInt((WTotAreaStampa - TotaleLarghezze) / 2)

        If intBase(1) < 0 Then intBase(1) = 0

        For conta = 2 To intNcol
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        Y1 = YIN + Altezza

        'tabella Intestazione
        line2 = 2
        ' The header uses slots 1 to 8 on the diagonal, slot 9 stays empty and the body starts at
        ' slot 10.
        For conta = 1 To intNcol
            With DatiStampa(conta, line1)
                .Nome = "Nome"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = line2
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1
            End With
            line1 = line1 + 1
        Next
        Y1 = Y1 + Altezza * line2
        line1 = line1 + 1

        IndiceCor = 0
        Dim sit As StringAlignment

        Try

            sit = StringAlignment.Center

            For Each TbrowCopyPreruolo As DataRow In DatiPreRuolo.Rows
                IndiceCor = IndiceCor + 1
                For conta = 1 To intNcol
                    Try
                        Select Case conta
                            ' Columns 1, 7 and 8 print the row value as it is, centered.
                            Case 1, 7, 8
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 2
                                ' Duty is the only left-aligned body column in this table.
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Near
                            Case 3
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center

                            Case 4
                                Dim PosTitDat As Boolean = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                If PosTitDat Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center
                            Case 5
                                Dim RagStrut As Boolean = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                If RagStrut Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center
                            Case 6
                                ' The career-validity flag prints the same SI or N text as the
                                ' other two flags. DBNull fails only this cell.
                                Dim ValCar As Boolean = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                If ValCar Then
                                    DatiStampa(conta, line1).Testo = "SI"
                                Else
                                    DatiStampa(conta, line1).Testo = "N"
                                End If
                                sit = StringAlignment.Center


                        End Select
                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = sit
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta

                line1 = line1 + 1
                Y1 = Y1 + Altezza


                ' This is the same page-end rule as the other pre-career tables: the check comes
                ' after Y1 has moved to the next row.
                If Y1 > YFIN Then Exit For

            Next

            ' The legend starts ten row heights below the last data row. It is placed even after
            ' the page-end exit and has no YFIN check of its own.
            Y1 = Y1 + Altezza * 10
            ' One slot is left empty between the last body slot and the legend title slot.
            line1 = line1 + 1

            ' The title goes in column 1 of its slot, without a border, at pt.X. Unlike the table,
            ' which starts at the centered position, the legend is tied to the print area's left
            ' edge.
            With DatiStampa(1, line1)
                .Nome = "Legenda"
                .Testo = "Legenda"
                .Font = Font9I
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = False
                .RapportoAltezzaRiga = 1
                .Larghezza = TrasformainCentPollici(25)
                .LarghezzaF = TrasformainCentPollici(25)
                .AllineamentoF = StringAlignment.Near
                .PosiX = pt.X
                .PosiY = Y1


            End With

            Dim conta1 As Integer

            Dim RiStip() As DataRow
            ' The range 120 to 123 is inclusive. The legend lists whatever TabMotivazione holds in
            ' that range, in the order Select returns.
            RiStip = VbAvvioCarriera.DsArchivi.TabMotivazione.Select("CodiceMotivazione >=120 and codicemotivazione <=123 ")
            ' An empty result places no entries, so only the title appears.
            For conta1 = 0 To RiStip.Length - 1
                Dim Rowcor = RiStip(conta1)
                ' Each legend entry is two row heights tall and moves down by the same amount.
                Y1 = Y1 + 2 * Altezza
                ' Each entry takes its own slot, with the code in column 1 and the description in
                ' column 2.
                line1 = line1 + 1
                With DatiStampa(1, line1)
                    .Nome = "Codice"
                    ' The code is assigned as it is, without ToString.
                    .Testo = Rowcor("CodiceMotivazione")

                    .Font = Font8
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = True
                    .RapportoAltezzaRiga = 2
                    .Larghezza = TrasformainCentPollici(25)
                    .LarghezzaF = TrasformainCentPollici(25)
                    ' sit keeps the value the data loop left. Columns 3 to 8 all set Center, and
                    ' sit starts as Center when there are no rows.
                    .AllineamentoF = sit

                    .PosiX = pt.X
                    .PosiY = Y1


                End With

                With DatiStampa(2, line1)
                    .Nome = "Nome"
                    .Testo = Rowcor("NomeMotivazione")

                    .Font = Font8
                    .Coloretesto = Brushes.Black
                    .PennaRettangolo = PennaCor
                    .PennaTesto = PennaCor
                    .ColoreRettangolo = Brushes.Black
                    .ColoraRettangolo = False
                    .DisegnaRettangolo = True
                    .RapportoAltezzaRiga = 2
                    ' The code box of 25 and the description box of 145 input units make each
                    ' legend entry 170 units wide from pt.X.
                    .Larghezza = TrasformainCentPollici(145)
                    .LarghezzaF = TrasformainCentPollici(145)
                    .AllineamentoF = StringAlignment.Near

                    ' The description box starts at pt.X plus the code box width, so both uses of
                    ' TrasformainCentPollici(25) must stay equal.
                    .PosiX = pt.X + TrasformainCentPollici(25)
                    .PosiY = Y1


                End With


            Next

        Catch ex As Exception
            ' A failure in the legend query also ends up here and reports the page as failed,
            ' although the table rows are already placed.
            MostraErrore(ex, "")

            Return False

        End Try

        ' True is returned even when the page-end check cut the table short, because the legend is
        ' placed in either case.
        Return True

    End Function
    ''' <summary>
    ''' Salary summary: date, reason, class and step, then eight amounts printed with two decimals
    ''' and right aligned. Same page-end and IndiceCor rules as the pre-career tables.
    ''' </summary>
    Friend Function StampaCorpoRiepilogoImportiStipendi_StampaPagina(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByRef YIN As Integer, ByVal YFIN As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim Altezza As Integer = Altezza8


        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim TotaleLarghezze As Integer
        Dim Trouser As Integer

        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim intNcol As Integer = 13
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        Dim line2 As Integer
        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        Trouser = pt.X

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer

        'Preparazione della matrice valori per il layout

        ReDim TestoIntestazioneColonne(intNcol)
        ReDim NomeColonneCampi(intNcol)
        ReDim v(intNcol)
        ReDim intLarghe(intNcol)
        ReDim intBase(intNcol)

        TestoIntestazioneColonne(1) = "Data Corrente"
        TestoIntestazioneColonne(2) = "Motivazione"
        TestoIntestazioneColonne(3) = "Classe Stip"
        TestoIntestazioneColonne(4) = "Scatti Stip"
        TestoIntestazioneColonne(5) = "Stipendio"
        TestoIntestazioneColonne(6) = "Contingenza"
        TestoIntestazioneColonne(7) = "Retribuz Profess."
        TestoIntestazioneColonne(8) = "Vacanza"
        TestoIntestazioneColonne(9) = "AdPersonam"
        TestoIntestazioneColonne(10) = "Importo Scatti Stip"
        TestoIntestazioneColonne(11) = "Aumento"
        TestoIntestazioneColonne(12) = "Totale"

        ' These are the field names by column. Columns 5 to 12 are amounts converted to Decimal,
        ' and columns 1 to 4 are assigned as they are.
        NomeColonneCampi(1) = "DataCorrente"
        NomeColonneCampi(2) = "C_Motivazione"
        NomeColonneCampi(3) = "NomeClasseStip"
        NomeColonneCampi(4) = "PosizioneStipendio"
        NomeColonneCampi(5) = "Stipendio"
        NomeColonneCampi(6) = "Contingenza"
        NomeColonneCampi(7) = "Funzione"
        NomeColonneCampi(8) = "Vacanza"
        NomeColonneCampi(9) = "AdPersonam"
        NomeColonneCampi(10) = "ImportoScattostip"
        NomeColonneCampi(11) = "Aumento"
        NomeColonneCampi(12) = "Totale"


        ' Before conversion the widths add up to 25+45+15+15+20*7+25 = 265 input units, the widest
        ' table in this class.
        intLarghe(1) = TrasformainCentPollici(25)
        intLarghe(2) = TrasformainCentPollici(45)
        intLarghe(3) = TrasformainCentPollici(15)
        intLarghe(4) = TrasformainCentPollici(15)
        intLarghe(5) = TrasformainCentPollici(20)
        intLarghe(6) = TrasformainCentPollici(20)
        intLarghe(7) = TrasformainCentPollici(20)
        intLarghe(8) = TrasformainCentPollici(20)
        intLarghe(9) = TrasformainCentPollici(20)
        intLarghe(10) = TrasformainCentPollici(20)
        intLarghe(11) = TrasformainCentPollici(20)
        intLarghe(12) = TrasformainCentPollici(25)
        TotaleLarghezze = 0

        For conta = 1 To intNcol
            TotaleLarghezze = TotaleLarghezze + intLarghe(conta)
        Next

        ' Unlike the other centered tables, this base includes pt.X. A negative result falls back
        ' to 10.
        intBase(1) = CInt(pt.X + (WTotAreaStampa - TotaleLarghezze) / 2)

        ' Example: with pt.X 40, an area of 700 and a total of 740, the start is 40 - 20 = 20,
        ' which is kept. A total of 900 gives -60, which becomes 10.
        If intBase(1) < 0 Then intBase(1) = 10

        For conta = 2 To intNcol
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        Y1 = YIN + Altezza

        'tabella Intestazione
        line2 = 2
        ' Header slots follow the diagonal. With intNcol 13 the header uses slots 1 to 13 and the
        ' body starts at slot 15.
        For conta = 1 To intNcol
            With DatiStampa(conta, line1)
                .Nome = "Nome"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = Font8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = line2
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1
            End With
            line1 = line1 + 1
        Next
        Y1 = Y1 + Altezza * line2
        line1 = line1 + 1

        IndiceCor = 0
        Dim sit As StringAlignment

        Try

            ' Column 1 sets no alignment, so it prints Far: from this start value on the first row
            ' and from the amount columns on every later row.
            sit = StringAlignment.Far

            For Each TbrowCopyPreruolo As DataRow In DatiPreRuolo.Rows
                IndiceCor = IndiceCor + 1
                For conta = 1 To intNcol
                    Try
                        Select Case conta
                            Case 1

                                ' The date is assigned as it is stored, with no date format,
                                ' unlike the ToShortDateString columns of the pre-career tables.
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                            Case 2

                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                ' The reason text is the only left-aligned column in this table.
                                sit = StringAlignment.Near
                            Case 3
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 4
                                DatiStampa(conta, line1).Testo = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                sit = StringAlignment.Center
                            Case 5, 6, 7, 8, 9, 10, 11, 12
                                ' DBNull in an amount fails the Decimal conversion and leaves that
                                ' cell unset. N2 follows the current culture: 1234.5 prints as
                                ' 1,234.50 under en-US and 1.234,50 under it-IT.
                                Dim dataCor2 As Decimal = TbrowCopyPreruolo.Item(NomeColonneCampi(conta))
                                DatiStampa(conta, line1).Testo = dataCor2.ToString("N2")

                                ' Right alignment lines up the two decimal places of every amount
                                ' in a column.
                                sit = StringAlignment.Far

                        End Select
                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = Font8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = sit
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta

                line1 = line1 + 1
                Y1 = Y1 + Altezza


                If Y1 > YFIN Then Exit For

            Next
        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Career role table with 10 columns at a fixed left offset. It uses no page limits: the header
    ''' sits at a fixed height, every DataRow is placed and IndiceCor is not changed. All body cells
    ''' are right aligned.
    ''' </summary>
    Private Function StampaCorpoDatiRuolo(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' This is set below from the local 9-point font f8.
        Dim Altezza As Integer

        Dim f8 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim f9 As New System.Drawing.Font("Arial", 9, FontStyle.Italic)

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer

        Dim TestoNote As String

        Dim NcolTab As Integer
        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        ' This local pen hides the class field PennaCor and has the same colour and width.
        Dim PennaCor As Pen = New Pen(Color.Black, 0.05)
        Altezza = f8.Height

        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin


        NcolTab = 10

        'Larghezza Colonne in centesimi di pollice

        Dim WcampoData As Integer

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer
        Dim TotaleLarghezze As Integer

        Trouser = pt.X

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)
        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout
        ReDim TestoIntestazioneColonne(NcolTab)
        ReDim v(NcolTab)

        ReDim intLarghe(NcolTab)
        ReDim intBase(NcolTab)
        ' Captions 4 and 6 have the same text. The body fills column 4 from AnnoClasseStipendio
        ' and column 6 from PosizioneStipendio.
        TestoIntestazioneColonne(1) = "Mot."
        TestoIntestazioneColonne(2) = "Data"
        TestoIntestazioneColonne(3) = "Mansione"
        TestoIntestazioneColonne(4) = "Posiz Retrib."
        TestoIntestazioneColonne(5) = "Scatto"
        TestoIntestazioneColonne(6) = "Posiz Retrib."
        TestoIntestazioneColonne(7) = "Ore Fatte"
        TestoIntestazioneColonne(8) = "Ore Aggiunt."
        TestoIntestazioneColonne(9) = "Ore Mansione"
        TestoIntestazioneColonne(10) = "Imp. ad Pers."

        'Elementi tabellari


        'fisso
        intLarghe(1) = TrasformainCentPollici(10)
        ' Before conversion the widths add up to 10+20+50+10+15+10*4+20 = 165 input units.
        intLarghe(2) = TrasformainCentPollici(20)
        intLarghe(3) = TrasformainCentPollici(50)
        intLarghe(4) = TrasformainCentPollici(10)
        intLarghe(5) = TrasformainCentPollici(15)
        intLarghe(6) = TrasformainCentPollici(10)
        intLarghe(7) = TrasformainCentPollici(10)
        intLarghe(8) = TrasformainCentPollici(10)
        intLarghe(9) = TrasformainCentPollici(10)
        intLarghe(10) = TrasformainCentPollici(20)
        'calcola la base della prima colonna
        intBase(1) = TrasformainCentPollici(20)
        ' Columns follow on from the fixed start, and nothing here centers the table.
        For conta = 2 To 10
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        ' The header top is fixed at 60 input units below the print area top and does not depend
        ' on any page position passed in.
        Y1 = pt.Y + VBGenerali.TrasformainCentPollici(60)


        'tabella Intestazione

        For conta = 1 To 10
            DatiStampa(conta, line1).Testo = TestoIntestazioneColonne(5)
            With DatiStampa(conta, line1)
                .Nome = "NOme"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = f8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1

            End With
            ' Header cells land on the diagonal in slots 1 to 10, slot 11 stays empty and the body
            ' starts at slot 12.
            line1 = line1 + 1

        Next conta
        'Piccola Discesa per commenti 
        Y1 = CInt(Y1 + Altezza * 1.5)

        ' The body starts 1.5 row heights below the header top. CInt rounds half to even, so
        ' Altezza 15 gives 22.5, which becomes 22.
        line1 = line1 + 1
        Try

            ' Every DataRow is placed with no page-end check, so DatiStampa needs a slot for each
            ' row after slot 11.
            For Each TbrowCopyRecapito As DataRow In DatiRuolo.Rows
                For conta = 1 To 10
                    Try
                        Select Case conta
                            Case 1
                                ' Only the code and date columns use ToString. The other columns
                                ' fail on DBNull and the Catch skips them.
                                DatiStampa(1, line1).Testo = TbrowCopyRecapito.Item("CodiceMotivazione").ToString
                            Case 2
                                DatiStampa(2, line1).Testo = TbrowCopyRecapito.Item("DataInizio").ToString
                            Case 3
                                DatiStampa(3, line1).Testo = TbrowCopyRecapito.Item("NomeMansione")
                            Case 4
                                DatiStampa(4, line1).Testo = TbrowCopyRecapito.Item("AnnoClasseStipendio")
                            Case 5
                                DatiStampa(5, line1).Testo = TbrowCopyRecapito.Item("NomeClasseStipendio")
                            Case 6
                                DatiStampa(6, line1).Testo = TbrowCopyRecapito.Item("PosizioneStipendio")
                            Case 7
                                DatiStampa(7, line1).Testo = TbrowCopyRecapito.Item("OrarioSvolto")
                            Case 8
                                DatiStampa(8, line1).Testo = TbrowCopyRecapito.Item("OreAggiuntive")
                            Case 9

                                DatiStampa(9, line1).Testo = TbrowCopyRecapito.Item("OreMansione")
                            Case 10
                                DatiStampa(10, line1).Testo = TbrowCopyRecapito.Item("ImportoAdpersonam")
                        End Select

                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = f8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = StringAlignment.Far
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta
                line1 = line1 + 1
                ' Rows are one line apart, half a line less than the gap under the header.
                Y1 = Y1 + Altezza

            Next TbrowCopyRecapito


        Catch ex As Exception
            MostraErrore(ex, "")

            Return False

        End Try

        Return True

    End Function
    ''' <summary>
    ''' Pre-career table at a fixed left offset, with a two-line header and the body directly below
    ''' it. There is no page-end check: every DataRow is placed and IndiceCor is not changed.
    ''' </summary>
    Private Function StampaCorpoDatiPreRuolo(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiPreRuolo As DataTable, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim Altezza As Integer

        Dim f8 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim f9 As New System.Drawing.Font("Arial", 9, FontStyle.Italic)

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer


        Dim NcolTab As Integer
        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        Dim PennaCor As Pen = New Pen(Color.Black, 0.05)
        Altezza = f8.Height

        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin


        NcolTab = 10

        'Larghezza Colonne in centesimi di pollice

        Dim WcampoData As Integer

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer
        Dim TotaleLarghezze As Integer
        Dim sit As StringAlignment

        Trouser = pt.X

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)
        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout
        ReDim TestoIntestazioneColonne(NcolTab)
        ReDim v(NcolTab)

        ReDim intLarghe(NcolTab)
        ReDim intBase(NcolTab)
        TestoIntestazioneColonne(1) = "Mansione"
        TestoIntestazioneColonne(2) = "Data Inizio"
        TestoIntestazioneColonne(3) = "Data Finale"
        TestoIntestazioneColonne(4) = "Ore Fatte"
        TestoIntestazioneColonne(5) = "Ore Mansione"
        TestoIntestazioneColonne(6) = "Tipo Preruolo"
        TestoIntestazioneColonne(7) = "Anni"
        TestoIntestazioneColonne(8) = "Mesi"
        TestoIntestazioneColonne(9) = "Giorni"

        'Elementi tabellari


        'fisso
        intLarghe(1) = TrasformainCentPollici(50)
        ' Before conversion the widths of columns 1 to 9 add up to 50+20+20+13+13+35+9*3 = 178
        ' input units.
        intLarghe(2) = TrasformainCentPollici(20)
        intLarghe(3) = TrasformainCentPollici(20)
        intLarghe(4) = TrasformainCentPollici(13)
        intLarghe(5) = TrasformainCentPollici(13)
        intLarghe(6) = TrasformainCentPollici(35)
        intLarghe(7) = TrasformainCentPollici(9)
        intLarghe(8) = TrasformainCentPollici(9)
        intLarghe(9) = TrasformainCentPollici(9)

        ' The start is fixed, not centered. Columns 2 to 9 follow on from it.
        intBase(1) = TrasformainCentPollici(15)
        For conta = 2 To 9
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        Y1 = pt.Y + VBGenerali.TrasformainCentPollici(60)
        ' line2 sets both the header height ratio and the distance from the header top to the
        ' first body row.
        Dim line2 As Integer = 2

        'tabella Intestazione

        For conta = 1 To 10
            DatiStampa(conta, line1).Testo = TestoIntestazioneColonne(5)
            With DatiStampa(conta, line1)
                .Nome = "NOme"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = f8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = line2
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1

            End With
            ' Header cells go on the diagonal, so the body starts two slots after the last header
            ' slot, at slot 12.
            line1 = line1 + 1

        Next conta
        'Piccola Discesa per commenti 
        Y1 = Y1 + Altezza * line2
        line1 = line1 + 1
        Try
            sit = StringAlignment.Center

            For Each TbrowCopyPreruolo As DataRow In DatiPreRuolo.Rows
                For conta = 1 To 10
                    Try
                        Select Case conta
                            Case 1
                                ' The name and the start date use ToString, so DBNull gives empty
                                ' text for them. The other columns are assigned as they are.
                                DatiStampa(1, line1).Testo = TbrowCopyPreruolo.Item("NomeMansione").ToString
                                sit = StringAlignment.Near
                            Case 2
                                DatiStampa(2, line1).Testo = TbrowCopyPreruolo.Item("DataInizio").ToString
                                sit = StringAlignment.Center
                            Case 3
                                ' The end date goes into Testo without the short-date format, and
                                ' unlike the start date it does not pass through ToString.
                                DatiStampa(3, line1).Testo = TbrowCopyPreruolo.Item("DataFine")
                                sit = StringAlignment.Center
                            Case 4
                                DatiStampa(4, line1).Testo = TbrowCopyPreruolo.Item("OrarioSvolto")
                                sit = StringAlignment.Center
                            Case 5
                                DatiStampa(5, line1).Testo = TbrowCopyPreruolo.Item("Oremansione")
                                sit = StringAlignment.Center
                            Case 6
                                DatiStampa(6, line1).Testo = TbrowCopyPreruolo.Item("Tipopreruolo")
                                ' The type text is left aligned, like the duty name in column 1.
                                sit = StringAlignment.Near
                            Case 7
                                DatiStampa(7, line1).Testo = TbrowCopyPreruolo.Item("Anni")
                                sit = StringAlignment.Center
                            Case 8
                                DatiStampa(8, line1).Testo = TbrowCopyPreruolo.Item("Mesi")
                                sit = StringAlignment.Center
                            Case 9
                                DatiStampa(9, line1).Testo = TbrowCopyPreruolo.Item("Giorni")
                                sit = StringAlignment.Center
                        End Select

                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = f8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = sit
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta
                line1 = line1 + 1
                Y1 = Y1 + Altezza

            Next TbrowCopyPreruolo


        Catch ex As Exception
            MostraErrore(ex, "")

            Return False

        End Try


        Return True

    End Function
    ''' <summary>
    ''' Same layout, columns and rules as StampaCorpoDatiRuolo.
    ''' </summary>
    Private Function StampaCorpoDatiPrevisioni(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiRuolo As DataTable, ByRef IndiceCor As Integer, e As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        Dim Altezza As Integer

        Dim f8 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim f9 As New System.Drawing.Font("Arial", 9, FontStyle.Italic)

        Dim v() As TipoDatiStampa
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer

        Dim TestoNote As String

        Dim NcolTab As Integer
        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim TestoIntestazioneColonne() As String
        Dim NomeColonneCampi() As String
        Dim AllItemV0() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        Dim PennaCor As Pen = New Pen(Color.Black, 0.05)
        Altezza = f8.Height

        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin


        NcolTab = 10

        'Larghezza Colonne in centesimi di pollice

        Dim WcampoData As Integer

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer
        Dim TotaleLarghezze As Integer

        Trouser = pt.X

        X1 = pt.X + VBGenerali.TrasformainCentPollici(15)
        X2 = pt.X + VBGenerali.TrasformainCentPollici(105)
        X1A = pt.X + VBGenerali.TrasformainCentPollici(135)

        X1B = pt.X + VBGenerali.TrasformainCentPollici(145)
        X1C = pt.X + VBGenerali.TrasformainCentPollici(155)

        'Preparazione della matrice valori per il layout
        ReDim TestoIntestazioneColonne(NcolTab)
        ReDim v(NcolTab)

        ReDim intLarghe(NcolTab)
        ReDim intBase(NcolTab)
        TestoIntestazioneColonne(1) = "Mot."
        TestoIntestazioneColonne(2) = "Data"
        TestoIntestazioneColonne(3) = "Mansione"
        TestoIntestazioneColonne(4) = "Posiz Retrib."
        TestoIntestazioneColonne(5) = "Scatto"
        TestoIntestazioneColonne(6) = "Posiz Retrib."
        TestoIntestazioneColonne(7) = "Ore Fatte"
        TestoIntestazioneColonne(8) = "Ore Aggiunt."
        TestoIntestazioneColonne(9) = "Ore Mansione"
        TestoIntestazioneColonne(10) = "Imp. ad Pers."

        'Elementi tabellari


        'fisso
        intLarghe(1) = TrasformainCentPollici(10)
        intLarghe(2) = TrasformainCentPollici(20)
        intLarghe(3) = TrasformainCentPollici(50)
        intLarghe(4) = TrasformainCentPollici(10)
        intLarghe(5) = TrasformainCentPollici(15)
        intLarghe(6) = TrasformainCentPollici(10)
        intLarghe(7) = TrasformainCentPollici(10)
        intLarghe(8) = TrasformainCentPollici(10)
        intLarghe(9) = TrasformainCentPollici(10)
        intLarghe(10) = TrasformainCentPollici(20)
        'calcola la base della prima colonna
        intBase(1) = TrasformainCentPollici(20)
        For conta = 2 To 10
            intBase(conta) = intBase(conta - 1) + intLarghe(conta - 1)
        Next


        line1 = 1
        Y1 = pt.Y + VBGenerali.TrasformainCentPollici(60)


        'tabella Intestazione

        For conta = 1 To 10
            DatiStampa(conta, line1).Testo = TestoIntestazioneColonne(5)
            With DatiStampa(conta, line1)
                .Nome = "NOme"
                .Testo = TestoIntestazioneColonne(conta)
                .Font = f8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .RapportoAltezzaRiga = 1
                .Larghezza = intLarghe(conta)
                .LarghezzaF = intLarghe(conta)
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1

            End With
            line1 = line1 + 1

        Next conta
        'Piccola Discesa per commenti 
        Y1 = CInt(Y1 + Altezza * 1.5)

        line1 = line1 + 1
        Try

            ' Each DataRow fills one slot from slot 12 on, one line apart, with no page-end check.
            For Each TbrowCopyRecapito As DataRow In DatiRuolo.Rows
                For conta = 1 To 10
                    Try
                        Select Case conta
                            Case 1
                                DatiStampa(1, line1).Testo = TbrowCopyRecapito.Item("CodiceMotivazione").ToString
                            Case 2
                                DatiStampa(2, line1).Testo = TbrowCopyRecapito.Item("DataInizio").ToString
                            Case 3
                                DatiStampa(3, line1).Testo = TbrowCopyRecapito.Item("NomeMansione")
                            Case 4
                                DatiStampa(4, line1).Testo = TbrowCopyRecapito.Item("AnnoClasseStipendio")
                            Case 5
                                DatiStampa(5, line1).Testo = TbrowCopyRecapito.Item("NomeClasseStipendio")
                            Case 6
                                DatiStampa(6, line1).Testo = TbrowCopyRecapito.Item("PosizioneStipendio")
                            Case 7
                                DatiStampa(7, line1).Testo = TbrowCopyRecapito.Item("OrarioSvolto")
                            Case 8
                                DatiStampa(8, line1).Testo = TbrowCopyRecapito.Item("OreAggiuntive")
                            Case 9

                                DatiStampa(9, line1).Testo = TbrowCopyRecapito.Item("OreMansione")
                            Case 10
                                DatiStampa(10, line1).Testo = TbrowCopyRecapito.Item("ImportoAdpersonam")
                        End Select

                        With DatiStampa(conta, line1)
                            .Nome = TestoIntestazioneColonne(conta)
                            .Font = f8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1
                            .Larghezza = intLarghe(conta)
                            .LarghezzaF = intLarghe(conta)
                            .AllineamentoF = StringAlignment.Far
                            .PosiX = intBase(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try


                Next conta
                line1 = line1 + 1
                Y1 = Y1 + Altezza

            Next TbrowCopyRecapito


        Catch ex As Exception
            MostraErrore(ex, "")

            Return False

        End Try


        Return True

    End Function

    ''' <summary>
    ''' Lays out a DataGridView. Unlike the other methods here, DatiStampa is indexed (row, column):
    ''' header cells go to row 1 and grid rows start at row 2. Column texts and widths come from
    ''' VbStampaFunzioni.DatiColonneGriglia through AllItemV.
    ''' </summary>
    Private Function StampaCorpoDatiGriglia(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiGriglia As DataGridView, ByRef IndiceCor As Integer, ByVal e As Drawing.Printing.PrintPageEventArgs) As Boolean

        Dim Altezza As Integer

        Dim f8 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim f9 As New System.Drawing.Font("Arial", 9, FontStyle.Italic)

        Dim v() As TipoDatiStampa

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer


        Dim NcolTab As Integer

        'Impostazione delle stringhe descrittive delle colonne del file di stampa 
        Dim AllItemV() As TipoDatiStampa
        Dim intLarghe() As Integer
        Dim intBase() As Integer
        Dim conta As Integer
        Dim line1 As Integer
        Dim PennaCor As Pen = New Pen(Color.Black, 0.05)
        Altezza = f8.Height

        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)
        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        Trouser = pt.X

        ' Columns.Count counts every column of the grid, including hidden ones, so each gets a
        ' header cell and a width entry.
        NcolTab = DatiGriglia.Columns.Count

        ' The array has one entry per grid column plus one more index. The loops below read Nome,
        ' Testo and Larghezza from the entries that DatiColonneGriglia leaves here.
        ReDim AllItemV(NcolTab)
        VbStampaFunzioni.DatiColonneGriglia(AllItemV, DatiGriglia)

        'Preparazione della matrice valori per il layout
        ReDim intBase(NcolTab)
        ReDim intLarghe(NcolTab)
        ReDim v(NcolTab)

        Dim X1 As Integer
        Dim X2 As Integer

        Dim Y1 As Integer
        Dim X1A As Integer
        Dim X1B As Integer
        Dim X1C As Integer
        Dim X1D As Integer


        'Larghezza Colonne in centesimi di pollice
        X1 = Trouser

        ' intBase(0) stays 0, so the header cell of column 0 sits at X 0. The body loop starts at
        ' column 1, so column 0 gets a header but no body cells.
        intBase(1) = VBGenerali.TrasformainCentPollici(15)



        ' Each column starts at the previous start plus the previous column's width from AllItemV.
        For conta = 2 To NcolTab - 1
            ' Example: with intBase(1) = 59 and AllItemV(1).Larghezza = 80, column 2 starts at
            ' 139.
            intBase(conta) = intBase(conta - 1) + AllItemV(conta - 1).Larghezza
        Next


        line1 = 1
        ' The header top is fixed at 60 input units below the print area top.
        Y1 = pt.Y + VBGenerali.TrasformainCentPollici(60)


        'tabella Intestazione

        For conta = 0 To NcolTab - 1
            ' Here the first index is the slot and the second is the column, so the header fills
            ' slot 1 across columns 0 to NcolTab - 1.
            With DatiStampa(line1, conta)
                .Nome = AllItemV(conta).Nome
                .Testo = AllItemV(conta).Testo

                .Font = f8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                ' Header cells are two rows tall, and the body begins 2.5 rows below their top.
                ' Example: with Altezza 15 and a header top of 100, 137.5 rounds to 138.
                .RapportoAltezzaRiga = 2
                .Larghezza = AllItemV(conta).Larghezza
                .LarghezzaF = AllItemV(conta).Larghezza
                .AllineamentoF = StringAlignment.Center
                .PosiX = intBase(conta)
                .PosiY = Y1

            End With

        Next conta

        'Piccola Discesa per commenti 
        Y1 = CInt(Y1 + Altezza * 2.5)


        line1 = line1 + 1

        Try

            ' Every grid row is placed with no page-end check, and each takes the next slot from
            ' slot 2 on.
            For Each RowCopy As DataGridViewRow In DatiGriglia.Rows

                For conta = 1 To NcolTab - 1


                    ' The cell is read by column index, so the grid's display order does not
                    ' change which value is read. This line sits outside the cell Try, so a
                    ' failure here ends the whole call with False.
                    Dim CellCopy As DataGridViewCell = RowCopy.Cells(conta)

                    Try

                        With DatiStampa(line1, conta)
                            ' Column 1 takes the grid's formatted text, and the others take
                            ' Value.ToString. A cell whose Value is Nothing throws, and the Catch
                            ' below leaves it out silently.
                            If conta = 1 Then
                                .Testo = CellCopy.FormattedValue.ToString
                            Else
                                .Testo = CellCopy.Value.ToString
                            End If

                            ' Nome holds the column index as text, not a field name or caption.
                            .Nome = conta.ToString

                            .Font = f8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1.2


                            .Larghezza = AllItemV(conta).Larghezza
                            .LarghezzaF = AllItemV(conta).Larghezza

                            ' Alignment depends on column position, so reordering the grid columns
                            ' changes how each one lines up.
                            Select Case conta
                                Case 1, 3
                                    .AllineamentoF = StringAlignment.Center
                                Case 2, 5
                                    .AllineamentoF = StringAlignment.Near
                                Case Else
                                    .AllineamentoF = StringAlignment.Far
                            End Select


                            .PosiX = intBase(conta)
                            .PosiY = Y1


                        End With

                    Catch ex As Exception


                    End Try
                Next

                line1 = line1 + 1
                ' Rows are 1.2 line heights apart, matching RapportoAltezzaRiga. Example: Altezza
                ' 13 gives 15.6, which CInt rounds to 16.
                Y1 = CInt(Y1 + Altezza * 1.2)


            Next RowCopy


        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Lays out one page of a DataTable from column definitions already stored in DatiStampa row 0:
    ''' Nome is the DataRow field, plus FormatoStampa, Larghezza and the alignments. IndiceCor is
    ''' both input and output. Returns False only when an exception reaches the outer handler, after
    ''' showing it.
    ''' </summary>
    Private Function StampaCorpoDatiTabelle(ByRef DatiStampa(,) As TipoDatiStampa, ByVal DatiTabella As DataTable, ByRef IndiceCor As Integer, ByVal e As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' AltezzaMerge is the header height, two line heights. It is stored in each header cell's
        ' Altezza and used to move the body below the header.
        Dim Altezza, AltezzaMerge As Integer

        Dim f8 As New System.Drawing.Font("Arial", 9, FontStyle.Regular)
        Dim f9 As New System.Drawing.Font("Arial", 9, FontStyle.Italic)
        Dim Larghe() As Integer

        Dim WTotAreaStampa As Integer = FoglioStampa.BaseAreaStampa
        Dim LeftMargin As Integer
        Dim Trouser As Integer
        Dim conta As Integer

        Dim NcolTab As Integer, NRigheTab As Integer

        Dim PennaCor As Pen = New Pen(Color.Black, 0.05)
        Altezza = f8.Height

        'Ubica gli elementi che compongono il documento in posizioni 

        Dim pt As Point = New Point(FoglioStampa.PosiXIn, FoglioStampa.PosiYIn)

        Dim xa5 As Integer
        Dim ya5 As Integer

        xa5 = FoglioStampa.PosiXFIn
        ya5 = FoglioStampa.PosiYFin

        'Verifica il numero delle colonne della Tabella

        Trouser = pt.X

        ' Only columns 1 to UBound(DatiStampa, 2) - 1 are laid out; column 0 and the last index
        ' take no cells.
        NcolTab = UBound(DatiStampa, 2)
        ' The first dimension of DatiStampa is the slot count, so it sets how many table rows one
        ' call can place.
        NRigheTab = UBound(DatiStampa, 1)
        Dim i1 As Integer
        Dim j1 As Integer
        ' Page window: this call places table rows IndiceCor + 1 to i2 into DatiStampa rows 1
        ' onward, then sets IndiceCor to i2. Example with UBound(DatiStampa, 1) = 20 and 25 table
        ' rows: a first call with IndiceCor 0 places rows 1 to 19 and leaves 19; the next call
        ' gives 19 + 20 = 39 >= 25, so i2 = 24 and it places rows 20 to 24, leaving 24.
        i1 = NRigheTab - 1
        j1 = IndiceCor
        Dim i2 As Integer = IndiceCor + i1
        ' Keeps the window inside the table. With an empty table i2 becomes -1, no row is read and
        ' IndiceCor ends at -1.
        If IndiceCor + NRigheTab >= DatiTabella.Rows.Count Then
            i2 = DatiTabella.Rows.Count - 1
        End If
        Dim n1 As Integer

        ReDim Larghe(NcolTab)


        'Preparazione della matrice valori per il layout
        Dim X1 As Integer = Trouser

        ' Larghe holds left X positions, not widths, and each column starts where the previous one
        ' ends. Example: with DatiStampa(0, 1).Larghezza = 100, column 2 starts at
        ' TrasformainCentPollici(25) + 100.
        Larghe(1) = TrasformainCentPollici(25)

        For conta = 2 To NcolTab - 1
            ' Widths are read from row 0, so the column definitions must already be there before
            ' the call.
            Larghe(conta) = Larghe(conta - 1) + DatiStampa(0, conta - 1).Larghezza
        Next


        ' Header and body positions ignore IndiceCor, so every page starts at the same height.
        Dim Y1 As Integer = pt.Y + TrasformainCentPollici(60)


        'Le intestazioni


        AltezzaMerge = Altezza * 2
        ' The header reuses the row 0 definitions in place. Their Testo and Nome are not touched
        ' here, so each caption is whatever row 0 already holds.
        For conta = 1 To NcolTab - 1

            With DatiStampa(0, conta)
                .Font = f8
                .Coloretesto = Brushes.Black
                .PennaRettangolo = PennaCor
                .PennaTesto = PennaCor
                .ColoreRettangolo = Brushes.Black
                .ColoraRettangolo = False
                .DisegnaRettangolo = True
                .Altezza = AltezzaMerge
                .RapportoAltezzaRiga = 2
                .PosiX = Larghe(conta)
                .PosiY = Y1


            End With
        Next
        ' Example: with Altezza 15 and a header top of 100, the body starts at 145, one blank line
        ' below the 30-high header.
        Y1 = Y1 + AltezzaMerge + Altezza


        Try
            'Scorre le righe
            Dim s As String
            Dim IndChar As Integer

            Dim Nomestringa As String
            Dim Valorestringa As String
            Dim FormastrigaColonnaNumero As String
            ' n1 is both the slot in DatiStampa and the offset from IndiceCor, so slot 1 holds
            ' table row IndiceCor + 1. When i2 - j1 is below 1, no row is placed.
            For n1 = 1 To i2 - j1
                Dim TbrowCopyTabella As DataRow = DatiTabella.Rows(n1 + j1)

                'Scorre le colonne 
                For conta = 1 To NcolTab - 1
                    ' Row 0's Nome is the DataRow field to read. A name the table lacks throws
                    ' inside the next Try and leaves the text empty.
                    Nomestringa = DatiStampa(0, conta).Nome

                    Valorestringa = ""

                    ' FormatoStampa is the style string passed to Format for every value in this
                    ' column.
                    FormastrigaColonnaNumero = DatiStampa(0, conta).FormatoStampa

                    ' If Format throws for a value, the cell is placed with empty text and the
                    ' page goes on.
                    Try
                        Valorestringa = Format(TbrowCopyTabella.Item(Nomestringa), FormastrigaColonnaNumero)
                    Catch ex As Exception

                    End Try


                    Try
                        With DatiStampa(n1, conta)
                            .Testo = Valorestringa
                            .Nome = conta.ToString

                            .Font = f8
                            .Coloretesto = Brushes.Black
                            .PennaRettangolo = PennaCor
                            .PennaTesto = PennaCor
                            .ColoreRettangolo = Brushes.Black
                            .ColoraRettangolo = False
                            .DisegnaRettangolo = True
                            .RapportoAltezzaRiga = 1

                            ' Body cells copy width and both alignments from the row 0 definition,
                            ' so a column's layout is set in row 0 only.
                            .Larghezza = DatiStampa(0, conta).Larghezza
                            .LarghezzaF = DatiStampa(0, conta).Larghezza
                            .AllineamentoF = DatiStampa(0, conta).AllineamentoF

                            ' Both alignments are copied from row 0. AllineamentoCor is set only
                            ' in this method.
                            .AllineamentoCor = DatiStampa(0, conta).AllineamentoCor


                            .PosiX = Larghe(conta)
                            .PosiY = Y1
                        End With

                    Catch ex As Exception

                    End Try

                Next conta


                ' Body rows move down one line each. There is no check against a page end, because
                ' the slot count already limits the rows.
                Y1 = Y1 + Altezza
            Next


        Catch ex As Exception
            MostraErrore(ex, "")
            Return False
        End Try
        ' IndiceCor is set only on success, so after a False return it still holds the value
        ' passed in.
        IndiceCor = i2

        Return True


    End Function

End Class
