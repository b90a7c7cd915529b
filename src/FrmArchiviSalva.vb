''' <summary>
''' Copies archived employee records from the DsRipristina dataset into the working DsArchivi
''' dataset, then writes DsArchivi to the database. The grid lists DsRipristina's Anagrafe rows,
''' narrowed by a surname filter; one button restores every employee and the other restores only the
''' selected one. For each employee the Anagrafe row is copied unless ControllaMemorizzazioneCodice
''' reports it as already held, and then every other table's rows with the same CodiceLavoratore are
''' copied, column by column, through RipristinaRigaTabella. Saving is enabled only after a restore
''' finishes, and a successful save re-enables both restore buttons.
''' </summary>
Public Class FrmArchiviSalva

    Friend DsRipristina As DataSet
    Dim DvAnagrafe As New DataView
    Dim DaAnagrafeCorrente As New OleDb.OleDbDataAdapter
    Dim AnagrafeBindingSource As New BindingSource
    Dim CodiceDipende As String = ""


    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()

    End Sub
    Private Sub FrmArchiviSalva_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' DsRipristina must be assigned before the form loads, or this line throws; this one view
        ' is shared by the grid, the navigator and the surname filter.
        DvAnagrafe.Table = DsRipristina.Tables("Anagrafe")
        ' The navigator cannot add rows, so the grid only browses and selects archived employees.
        BdvAnagrafe.AddNewItem.Visible = False
        AnagrafeBindingSource.DataSource = DvAnagrafe
        BdvAnagrafe.BindingSource = AnagrafeBindingSource
        GrdAnagrafe.AutoGenerateColumns = False
        GrdAnagrafe.DataSource = AnagrafeBindingSource

    End Sub
    Private Declare Auto Function AllocConsole Lib "kernel32.dll" () As Boolean
    Private Sub CmdRipristina_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdRipristina.Click, CmdScegli.Click

        Dim Filtro As String = ""
        ' Both buttons share this handler and sender is late-bound. An empty Filtro makes Select
        ' return every Anagrafe row; the button not clicked stays disabled until a save succeeds.
        If sender.name = "CmdScegli" Then
            If AnagrafeBindingSource.Current Is Nothing Then Return
            CodiceDipende = AnagrafeBindingSource.Current("CodiceLavoratore")

            ' With no wildcard in the code, LIKE matches the whole CodiceLavoratore value, so only
            ' the chosen employee's row is selected.
            Filtro = "Codicelavoratore like '" & CodiceDipende & "'"
            CmdRipristina.Enabled = False
        Else
            CmdScegli.Enabled = False
        End If


        ' Value starts at 1 and gains 1 per employee: with 10 Anagrafe rows Maximum is 12 and
        ' Value ends at 11, so even the unfiltered run stays in range.
        MdiInizio.ProgressCalcola.Maximum = DsRipristina.Tables("Anagrafe").Rows.Count + 2
        MdiInizio.ProgressCalcola.Minimum = 1
        MdiInizio.ProgressCalcola.Value = 1

        Try
            MsgBar("Ripristino Anagrafe")

            Dim nomeTab As String = ""
            Dim codice As String

            Try
                Dim Dip As DataRow
                For Each Dip In DsRipristina.Tables("Anagrafe").Select(Filtro)
                    MdiInizio.ProgressCalcola.Value += 1
                    codice = Dip("CodiceLavoratore")

                    ' When ControllaMemorizzazioneCodice returns True the Anagrafe row is not
                    ' copied, but the related tables below are still copied for that code. A
                    ' failed Anagrafe copy ends the whole restore before CmdSalva is enabled.
                    If Not ControllaMemorizzazioneCodice(codice) Then
                        If Not RipristinaRigaTabella(Dip, "Anagrafe") Then
                            MsgBox("Errore: Ripristino  non effettuato", MsgBoxStyle.Critical, "Attenzione")
                            Return
                        End If
                    Else
                        MsgBar("Codice Presente in memoria" & codice)
                    End If
                    ' Every table except Anagrafe is scanned for each employee; a failure in one
                    ' table is only reported, in the status bar or by MostraErrore, and the loop
                    ' moves on to the next table.
                    For Each tab As DataTable In DsRipristina.Tables
                        Dim NomeTabella As String = tab.TableName
                        Try
                            nomeTab = NomeTabella
                            If NomeTabella <> "Anagrafe" Then
                                Dim DVTabella As New DataView
                                DVTabella.Table = tab
                                DVTabella.RowFilter = "CodiceLavoratore like '" & codice & "'"
                                MsgBar(" Ripristino " & UCase(NomeTabella))
                                ' ToTable gives a detached table holding only this employee's
                                ' rows.
                                If Not RipristinaTabella(DVTabella.ToTable, NomeTabella) Then
                                    MsgBar("Attenzione  " & UCase(NomeTabella) & " Ripristino  " & UCase(codice) & " non effettuato")
                                End If
                            End If
                        Catch ex As Exception
                            MostraErrore(ex, "Ripristina " & NomeTabella)
                        End Try
                    Next
                Next
                nomeTab = ""
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale " & nomeTab & "   ")
                Return
            End Try
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
            Return
        End Try
        Try

            Dim RigaServizioPres As DataRow
            ' Only rows with no class name and with a class year are filled (the services entered
            ' in the program have neither). The 1995 cutoff is tested against
            ' DataInizio, despite the variable name; later starts get Nomeclasse95, the rest get
            ' "ND".
            For Each RigaServizioPres In DsArchivi.ServiziPreruoloReligione.Select("NomeClasseStipendio is null and AnnoClasseStipendio is not null")
                Dim AnnoClasseStipendio As String = RigaServizioPres("AnnoClasseStipendio")
                Dim DataFinePres As Date = RigaServizioPres("DataInizio")
                Dim CodiceMansione As Integer = RigaServizioPres("CodiceMansione")
                If DataFinePres > #12/31/1995# Then
                    RigaServizioPres("NOmeClasseStipendio") = Nomeclasse95(DataFinePres, AnnoClasseStipendio)
                Else
                    RigaServizioPres("NOmeClasseStipendio") = "ND"
                End If
            Next

        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale ")
            Return
        End Try
        ' Reached only if every step above finished; the console button lets the Console output
        ' from skipped columns and rows be seen.
        CmdConsole.Enabled = True
        CmdSalva.Enabled = True

        MdiInizio.ProgressCalcola.Value = 1
        MsgBar("")

    End Sub
    ''' <summary>
    ''' Copies rows in order and returns False at the first row RipristinaRigaTabella rejects,
    ''' leaving later rows uncopied; a row that throws is reported and skipped without stopping the
    ''' loop.
    ''' </summary>
    Private Function RipristinaTabella(ByVal DataTab As DataTable, ByVal NomeTabella As String) As Boolean

        Try
            For Each Tabrow As DataRow In DataTab.Rows
                Try
                    If Not RipristinaRigaTabella(Tabrow, NomeTabella) Then Return False
                Catch ex As Exception
                    Console.Write(ex)
                    MostraErrore(ex, "Attenzione: Ripristina Riga ")
                End Try
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Errore Generale: Ripristina Riga ")
            Return False
        End Try

        Return True

    End Function
    ''' <summary>
    ''' Builds a new row for the DsArchivi table of the same name and fills it by column name, so
    ''' the source column order does not matter. Returns False if that table is missing or Rows.Add
    ''' rejects the row, for example on a key constraint.
    ''' </summary>
    Private Function RipristinaRigaTabella(ByVal RigaTab As DataRow, ByVal NomeTabella As String) As Boolean

        Dim NumCampi As Integer
        Try
            NumCampi = RigaTab.Table.Columns.Count - 1
            Try
                Dim NewRow = DsArchivi.Tables(NomeTabella).NewRow
                Dim NomeColonna As String
                For i As Integer = 0 To NumCampi
                    NomeColonna = RigaTab.Table.Columns(i).ColumnName.ToString
                    Try
                        ' The archive's ClasseStipendio goes into AnnoClasseStipendio, the column
                        ' the restore later reads to derive NomeClasseStipendio.
                        If NomeColonna = "ClasseStipendio" Then
                            NomeColonna = "AnnoClasseStipendio"
                        End If
                        NewRow(NomeColonna) = RigaTab(i)
                    Catch ex As Exception
                        ' A column absent from the target, or a value it rejects, is only logged;
                        ' the row is still added without it.
                        Console.WriteLine(ex)
                    End Try
                Next
                DsArchivi.Tables(NomeTabella).Rows.Add(NewRow)
            Catch ex As Exception
                Console.WriteLine(ex)
                Return False

            End Try
        Catch ex As Exception
            MsgBox("Ripristina riga " & NomeTabella & "  " & ex.Message, MsgBoxStyle.Critical, "Errore Generale  ")
            Return False
        End Try
        Return True

    End Function

    Private Sub CmdSalva_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdSalva.Click

        ' Disabled during the save to block a second click; it is re-enabled on No or on failure,
        ' and after a success only a new restore enables it.
        CmdSalva.Enabled = False

        Dim Risp As Integer = MsgBox("Salvo i dati ", MsgBoxStyle.YesNo, "Attenzione")
        If Risp <> vbYes Then
            CmdSalva.Enabled = True
            Exit Sub
        End If

        Try
            CnArcDip.Open()

            ' Anagrafe is saved first. If it fails, Return skips the related tables and
            ' AcceptChanges, and Finally still closes the connection.
            ' Accepting a new Anagrafe row would also accept its services (AcceptRejectRule
            ' Cascade), which then would never be written: the rows are accepted at the end.
            DaAnagrafe.AcceptChangesDuringUpdate = False
            DaAnagrafe.Update(DsArchivi, "Anagrafe")
            Try
                DaServiziPreruoloReligione.Update(DsArchivi, "ServiziPreruoloReligione")
                DaDatiUtiliPreruolo.Update(DsArchivi, "DatiUtiliPreruoloReligione")
            Catch ex As Exception
                MostraErrore(ex, "Errore in salvataggio Servizi")
                CmdSalva.Enabled = True
                Return
            End Try

            ' Both restore buttons return only after every table was written.
            CmdScegli.Enabled = True
            CmdRipristina.Enabled = True


        Catch ex As Exception
            MostraErrore(ex, "Errore in salvataggio Anagrafe")
            CmdSalva.Enabled = True
            Return

        Finally
            CnArcDip.Close()
            DaAnagrafe.AcceptChangesDuringUpdate = True

        End Try

        ' A failure in the related tables returns before this, so their unsaved rows stay
        ' pending.
        DsArchivi.AcceptChanges()

    End Sub

    Private Sub CmdConsole_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdConsole.Click
        CmdConsole.Enabled = False
        ' Gives the process a console window so Console.Write output appears; a process can hold
        ' only one console, so the button is disabled after the first click.
        AllocConsole()
    End Sub

    Private Sub ToolStripFiltroDipende_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripFiltroDipende.TextChanged
        Dim txtCodice As String = sender.text
        DvAnagrafe.RowFilter = ""
        ' Shows Anagrafe rows whose surname starts with the typed text; quotes are doubled so the
        ' expression stays valid, e.g. D'A becomes Cognome Like 'D''A%'.
        DvAnagrafe.RowFilter = "Cognome Like '" & Replace(txtCodice, "'", "''") & "%'"

    End Sub
End Class
