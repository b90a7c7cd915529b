' Lists the tables of three shared datasets (DsCalcoli, DsArchivi, DsStipendi) and shows the
' chosen table in the grid on each tab. Load fills the list boxes and binds GrdTabelle, and each
' list's selection handler rebinds its grid. The export and print routines read the table name
' back from a grid's DataSource, so a table must be selected before they run. A backup routine
' copies every table of a dataset into an Excel workbook with Jet SELECT INTO. Printing goes
' through the StampaTabella field, whose PrintPage handler keeps its paging position in Static
' locals between pages.
Imports System.IO
Imports System.ComponentModel
Imports System.Data.OleDb

Public Class FrmTabelle
    ''' <summary>
    ''' One PrintDocument for the form, used again on every print request; CmdStampaArchivi sets it
    ''' up and attaches the PrintPage handler.
    ''' </summary>
    Dim StampaTabella As New System.Drawing.Printing.PrintDocument
    Private Sub FrmTabelle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CreaDataSet()
        InizializzaBinding()
    End Sub
    ''' <summary>
    ''' Only fills the three list boxes with table names, in each dataset's table index order.
    ''' Because the names come straight from the datasets, the selection handlers can look tables up
    ''' by name.
    ''' </summary>
    Private Sub CreaDataSet()
        Dim Tot As Integer = 0
        Tot = DsCalcoli.Tables.Count
        For i As Integer = 0 To Tot - 1
            LstDsCalcoli.Items.Add(DsCalcoli.Tables(i).TableName)
        Next
        Tot = DsArchivi.Tables.Count
        For i As Integer = 0 To Tot - 1
            LstDsArchivi.Items.Add(DsArchivi.Tables(i).TableName)
        Next
        Tot = DsStipendi.Tables.Count
        For i As Integer = 0 To Tot - 1
            LstDsStipendi.Items.Add(DsStipendi.Tables(i).TableName)
        Next
    End Sub
    Private Sub InizializzaBinding()
        ' Tab 0's grid shows a DsStipendi table, which is why the export routine reads tab 0 from
        ' DsStipendi. If the name is missing, the Tables indexer gives Nothing and the grid stays
        ' empty.
        GrdTabelle.DataSource = DsStipendi.Tables("PercentualePensioneContributivo")
    End Sub

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs)
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub LstTabelleDataset_Click(sender As Object, e As EventArgs) Handles LstTabelleDataset.SelectedIndexChanged, LstTabelleDataset.Click
        Dim NomeT As String
        NomeT = LstTabelleDataset.SelectedItem.ToString

    End Sub

    Private Sub LstDsCalcoli_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsCalcoli.SelectedIndexChanged
        Dim NomeT As String
        NomeT = LstDsCalcoli.SelectedItem.ToString
        ' The name was taken from this dataset's own list, so the indexer finds the table.
        GrdCalcoli.DataSource = DsCalcoli.Tables(NomeT)
    End Sub

    Private Sub LstDsArchivi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsArchivi.SelectedIndexChanged
        Dim NomeT As String
        ' sender is the list box that raised the event, resolved by late binding.
        NomeT = sender.SelectedItem.ToString
        GrdArchivi.DataSource = DsArchivi.Tables(NomeT)
    End Sub

    Private Sub LstDsPensione_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsPensione.SelectedIndexChanged
        Dim NomeT As String
        NomeT = sender.SelectedItem.ToString

    End Sub

    Private Sub LstDsStipendi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LstDsStipendi.SelectedIndexChanged
        Dim NomeT As String
        NomeT = sender.SelectedItem.ToString
        GrdStipendi.DataSource = DsStipendi.Tables(NomeT)
    End Sub

    ''' <summary>
    ''' Closes and then disposes the form.
    ''' </summary>
    Private Sub CmdChiudi_Click_1(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub CmdSalva_Click(sender As Object, e As EventArgs) Handles CmdSalva.Click
        If TabControl1.Enabled Then
            Dim NomeT As String
            Dim Sql As String = ""
            NomeT = LstTabelleDataset.SelectedItem.ToString
            Dim da As New OleDbDataAdapter
            Dim cmd As OleDbCommand
            ' The name is bracketed and each "]" is doubled so the identifier stays inside the
            ' brackets. For example, a]b becomes [a]]b].
            Sql = "SELECT * FROM [" & NomeT.Replace("]", "]]") & "]"
            cmd = New OleDbCommand(Sql, CnArcDip)
            da.SelectCommand = cmd
            ' AddWithKey makes the adapter add primary-key information to the schema it fills,
            ' which key-based update and delete commands depend on.
            da.MissingSchemaAction = MissingSchemaAction.AddWithKey
            CreaComandi(da)
            Try
                CnArcDip.Open()
            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio")
            Finally
                CnArcDip.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Opens a folder dialog starting at CartellaArchivi. On OK it writes the chosen path into the
    ''' ByRef Cartella and returns True; otherwise it shows a message and returns False, leaving
    ''' Cartella unchanged.
    ''' </summary>
    Private Function TrovaCartellaPerArchivio(ByRef Cartella As String, ByVal Archivioest As String) As Boolean
        Dim FBD As New FolderBrowserDialog
        FBD.Description = "Scegliere la cartella di memorizzazione, file: " & Archivioest
        FBD.SelectedPath = CartellaArchivi
        If FBD.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Return False
        End If
        Cartella = FBD.SelectedPath
        Return True
    End Function

    Private Sub CmdEsportaArchivio_Click(sender As Object, e As EventArgs) Handles CmdEsportaArchivio.Click
        ' Going through the short date string drops the time, so ToOADate below is a whole number
        ' and its text has no decimal part.
        Dim Data1 As Date = Today.ToShortDateString
        Dim Cartella As String = CartellaArchivi
        If Not TrovaCartellaPerArchivio(Cartella, "") Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If
        Try
            Dim TabellaNascita As String
            Dim NomeArchivioNascita As String
            Dim NomeArchivioIndirizzi As String
            Dim NomeArchivioIndirizziPrecedenti As String
            Dim NomeArchivioLavoro As String
            Dim NomeArchivioStipendi As String
            If TabControl1.SelectedIndex = 0 Then
                ' DataTable.ToString gives the table name, which is used both as the file name and
                ' for the dataset lookup. A folder C:\Arc, table Ruoli and OA value n give the
                ' file "C:\Arc\Ruoli n", with no extension. If the grid has no table, the error is
                ' caught and reported through MostraErrore.
                TabellaNascita = GrdTabelle.DataSource.ToString
                NomeArchivioNascita = Cartella & "\" & TabellaNascita & " " & Data1.ToOADate.ToString
                ' The True argument asks WriteXml to include related child tables as well.
                DsStipendi.Tables(TabellaNascita).WriteXml(NomeArchivioNascita, True)
            ElseIf TabControl1.SelectedIndex = 1 Then
                TabellaNascita = GrdCalcoli.DataSource.ToString
                NomeArchivioIndirizzi = Cartella & "\" & TabellaNascita & " " & Data1.ToOADate.ToString
                DsCalcoli.Tables(TabellaNascita).WriteXml(NomeArchivioIndirizzi, True)
            ElseIf TabControl1.SelectedIndex = 2 Then
                TabellaNascita = GrdArchivi.DataSource.ToString
                NomeArchivioIndirizziPrecedenti = Cartella & "\" & TabellaNascita & " " & Data1.ToOADate.ToString
                DsArchivi.Tables(TabellaNascita).WriteXml(NomeArchivioIndirizziPrecedenti, True)
            ElseIf TabControl1.SelectedIndex = 3 Then
                TabellaNascita = GrdPensione.DataSource
                NomeArchivioLavoro = Cartella & "\" & TabellaNascita & " " & Data1.ToOADate.ToString
            ElseIf TabControl1.SelectedIndex = 4 Then
                TabellaNascita = GrdStipendi.DataSource.ToString
                NomeArchivioStipendi = Cartella & "\" & TabellaNascita & " " & Data1.ToOADate.ToString
                DsStipendi.Tables(TabellaNascita).WriteXml(NomeArchivioStipendi, True)


            End If
        Catch ex As Exception
            MostraErrore(ex, "Salva in XML")
        End Try
    End Sub

    ''' <summary>
    ''' The workbook is named after the dataset plus the whole-number OA value of today, for example
    ''' DsArchivi_n.XLS, in a folder the user picks.
    ''' </summary>
    Private Sub BackupArchivi(ByVal Ds As DataSet, Optional ByVal TipoFile As String = "XLS")
        Dim DsString As String = Ds.DataSetName
        Dim Data1 As Date
        Dim NomeFileArchivi As String
        Data1 = Today.ToShortDateString
        NomeFileArchivi = DsString & "_" & Data1.ToOADate.ToString
        If DsString <> "" Then
            NomeFileArchivi = DsString & "_" & Data1.ToOADate.ToString
        End If
        Dim Cartella As String = CartellaArchivi
        Dim FBD As New FolderBrowserDialog
        FBD.Description = "Scegliere la cartella di memorizzazione, file: " & NomeFileArchivi
        FBD.SelectedPath = CartellaArchivi
        If FBD.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            MsgBox("Salvataggio NON effettuato")
            Exit Sub
        End If
        Cartella = FBD.SelectedPath
        Dim NomeCompleto As String
        Dim Risp As MsgBoxResult

        Try
            NomeCompleto = Cartella & "\" & NomeFileArchivi & ".XLS"
            ' If the file exists: Yes deletes it, No aborts, and Cancel keeps it and switches to a
            ' name with "0" appended, such as DsArchivi_n0.XLS.
            If File.Exists(NomeCompleto) Then
                Risp = MsgBox("File presente, lo cancello?", MsgBoxStyle.YesNoCancel, "Attenzione")
                If Risp = MsgBoxResult.No Then
                    MsgBox("Salvataggio NON effettuato")
                    Exit Sub
                ElseIf Risp = MsgBoxResult.Cancel Then
                    NomeFileArchivi = NomeFileArchivi & "0"
                Else
                    File.Delete(NomeCompleto)
                End If
            End If
        Catch ex As Exception
            MostraErrore(ex, "Trova archivi")
            Exit Sub
        End Try


        Dim ExcelCon As New OleDbConnection
        ExcelCon.Open()
        Dim ExcelCom As OleDbCommand
        Dim Connessione As String
        Dim CartellaArchead As String
        Dim Nometab As String
        Dim Sql As String
        Try
            ' The source in FROM is read through ExcelCon by the same name as the dataset table;
            ' the dataset only supplies the list of table names.
            For Each TabellaArchDS In Ds.Tables
                Nometab = TabellaArchDS.ToString
                Connessione = Cartella & "\" & NomeFileArchivi & ".XLS].[" & Nometab & "] "
                ' Together these form a Jet external target such as [Excel
                ' 8.0;Database=C:\Arc\DsArchivi_n.XLS].[Ruoli], so SELECT INTO creates one
                ' worksheet per table.
                CartellaArchead = "[Excel 8.0;Database=" & Connessione

                Sql = "select *  into " & CartellaArchead & " from [" & Nometab.Replace("]", "]]") & "]"
                ExcelCom = New OleDbCommand(Sql, ExcelCon)

                ' A per-table Try means a failing table is reported and the loop moves on to the
                ' next one.
                Try
                    ExcelCom.ExecuteNonQuery()

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Salva Anagrafe ")
                End Try
            Next

            ExcelCon.Close()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
        Finally
            ' Finally closes the connection if it is still open after an error.
            If ExcelCon.State = ConnectionState.Open Then
                ExcelCon.Close()
            End If
        End Try

        MsgBox("Salvataggio effettuato")
    End Sub

    Private Sub CmdStampaArchivi_Click(sender As Object, e As EventArgs) Handles CmdStampaArchivi.Click

        Dim FinestraStampa As ClsPrintPreviewDialogSelectPrinter = New ClsPrintPreviewDialogSelectPrinter
        With StampaTabella
            .PrinterSettings = DocumentoCampione.PrinterSettings
            .DefaultPageSettings = DocumentoCampione.DefaultPageSettings
            .DefaultPageSettings.Landscape = True
            ' The document name is the text currently shown in the archive list.
            .DocumentName = LstDsArchivi.Text
        End With

        ' Removing before adding keeps exactly one subscription across repeated clicks; removing a
        ' handler that was never added does nothing.
        RemoveHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        AddHandler StampaTabella.PrintPage, AddressOf StampaTabella_PrintPage
        FinestraStampa.Document = StampaTabella
        FinestraStampa.ShowDialog()
        ' le impostazioni di pagina sono quelle condivise del documento campione
        DocumentoCampione.DefaultPageSettings.Landscape = False
    End Sub

    Private Sub StampaTabella_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' Static locals keep their values between PrintPage calls: -1 means no page printed yet,
        ' and NumeroPagina counts pages in the current job.
        Static ComponenteDaStampare As Integer = -1
        Static NumeroPagina As Integer

        ' The printed table is the one bound to GrdArchivi, so a table must already be chosen in
        ' LstDsArchivi.
        Dim TabellaArchivio As String = GrdArchivi.DataSource.ToString
        Dim RigaD As Integer = 0
        Dim RigaA As Integer
        ' le colonne della tabella vanno da 1 a NumeroDiColonne - 1: l'indice 0 resta vuoto
        Dim NumeroDiColonne As Integer = DsArchivi.Tables(TabellaArchivio).Columns.Count + 1
        Dim NumeroDiRighe As Integer
        RigaA = GrdArchivi.Rows.Count
        Dim Fontgrid As Font = GrdArchivi.DefaultCellStyle.Font
        e.PageSettings.PrinterSettings = StampaTabella.PrinterSettings

        ' Calcolo della larghezza della griglia
        Dim Larghezza As Integer = 0
        For cont = 0 To GrdArchivi.Columns.Count - 1
            Larghezza += GrdArchivi.Columns(cont).Width
        Next

        Dim DatiIntestazione(35) As TipoDatiStampa
        Dim NotaBene(6) As TipoDatiStampa
        Dim testa As Integer

        ' VB array bounds are upper indices. With a grid of 10 rows and a table of 4 columns,
        ' NumeroDiColonne is 5 and NumeroDiRighe is 15, so DatiTabella(15,5) has 16×6 slots.
        NumeroDiRighe = RigaA + 5
        Dim DatiTabella(NumeroDiRighe, NumeroDiColonne) As TipoDatiStampa

        ' reimposto la testa
        testa = ComponenteDaStampare

        For Each DcTabella As DataColumn In DsArchivi.Tables(TabellaArchivio).Columns
            Dim Ordine As Integer = DcTabella.Ordinal
            Dim TitoloColonna As String = DcTabella.ColumnName
            ' Takes the width from the grid column with the same ordinal, assuming the grid shows
            ' the table's columns in table order.
            Dim LunghezzaColonna As Integer = GrdArchivi.Columns(Ordine).Width
            Dim NomeColonna As String = DcTabella.ColumnName
            Dim FormatCella = New StringFormat
            With DatiTabella(0, Ordine + 1)
                .Nome = TitoloColonna
                .Testo = NomeColonna
                .Larghezza = LunghezzaColonna
                .LarghezzaF = LunghezzaColonna
                .Altezza = CInt(VBGenerali.TrasformainCentPollici(10))
                ' A new StringFormat has Near alignment, so this comparison sets False.
                .AllineamentoF = CBool(FormatCella.Alignment = StringAlignment.Center)
            End With

        Next
        Try

            ' The arrays are passed as references, so elements these routines fill are visible to
            ' the print loops below.
            StampaInizioReport(DatiIntestazione, "Dati carrriera", "", e)
            StampaCorpoDatiTabelle(DatiTabella, DsArchivi.Tables(TabellaArchivio), testa, e)
            StampaNotaBene(NotaBene)
        Catch ex As Exception
            MostraErrore(ex, "Errore nella stampa")
            Exit Sub
        End Try
        ' aggiornamento
        ComponenteDaStampare = testa
        RigaD = 1

        ' se faccio stampa il contatore
        NumeroPagina += 1
        ' per prima cosa devo sempre stampare l'intestazione
        For cont = 1 To 35
            With DatiIntestazione(cont)
                ' VB string comparison treats Nothing as "", so entries that were never filled are
                ' skipped; this holds for all four loops.
                If .Nome > "" Then
                    StampaTestoCor(DatiIntestazione(cont), e)
                End If
            End With

        Next
        ' stampa i titoli della tabella si tratta di una riga soltanto con le informazioni delle colone 
        For colonna = 1 To NumeroDiColonne - 1
            With DatiTabella(0, colonna)
                If .Nome > "" Then
                    StampaTestoCor(DatiTabella(0, colonna), e)
                End If
            End With

        Next
        ' poi devo stampare i dati 
        Do While RigaD <= NumeroDiRighe
            For colonna = 1 To NumeroDiColonne - 1
                With DatiTabella(RigaD, colonna)
                    If .Nome > "" Then
                        StampaTestoCor(DatiTabella(RigaD, colonna), e)
                    End If
                End With
            Next
            RigaD += 1
        Loop
        ' poi stampare la nota bene che è sotto l'ultima riga  6 righe in coda alla tabella
        For cont = 1 To 6
            With NotaBene(cont)
                If .Nome > "" Then
                    StampaTestoCor(NotaBene(cont), e)
                End If
            End With

        Next
        ' Another page is requested while the saved start row is still below the table's row
        ' count minus one. Setting HasMorePages makes the print system call this handler again.
        If ComponenteDaStampare < DsArchivi.Tables(TabellaArchivio).Rows.Count - 1 Then


            ' The page label is drawn only on pages followed by another page.
            e.Graphics.DrawString("Pagina n." & NumeroPagina, Fontgrid, Brushes.Black, 100, 20)
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            ' Resetting the statics lets a later preview or print of the same form start again at
            ' -1 and page 0.
            ComponenteDaStampare = -1
            NumeroPagina = 0
        End If

    End Sub
End Class
