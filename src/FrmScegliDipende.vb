' Lists the staff records held in the in-memory Anagrafe table, sorted by surname and name and
' with the placeholder codes hidden, in a read-only grid. The grid and the navigator share one
' BindingSource, so selection, deletion and export all act on the same current row. Choosing a row
' makes it the current employee, reloads its data, refreshes the other forms and clears the
' calculation data. The delete handlers send removed rows to the database through DaAnagrafe.
' Typing in the toolbar text box narrows the list by surname prefix.
Imports System.Data.OleDb
Public Class FrmScegliDipende

    Private DvAnagrafe As New DataView
    ''' <summary>
    ''' With no wildcard, NOT LIKE works as "not equal". The filter is a constant so the surname
    ''' search can add to it instead of replacing it.
    ''' </summary>
    Private Const FiltroElenco As String = "(codicelavoratore not like 'NESSUNO') and (codicelavoratore not like 'CoBak')"
    Private DaAnagrafeCorrente As New OleDbDataAdapter
    Private AnagrafeBindingSource As New BindingSource

    Private Sub FrmScegliDipende_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '
        ' carica in memoria l'elenco del personale gia in servizio 
        '
        Try
            DvAnagrafe.Table = DsArchivi.Tables("Anagrafe")
            DvAnagrafe.Sort = "Cognome, Nome"
            DvAnagrafe.RowFilter = FiltroElenco
        Catch ex As System.NullReferenceException
            ' Whatever the outcome here, the Count check below stops loading when the view is
            ' empty.
            MsgBar("Servizi non di ruolo non trovati", 0)
        Catch ex As Exception
            MostraErrore(ex, "Archivi")
        End Try
        ' Count is taken after the filter, so a table holding only placeholder rows also stops
        ' here.
        If DvAnagrafe.Count = 0 Then
            MsgBox("Nessun dato in memoria", MsgBoxStyle.Critical, "Attenzione")
            Exit Sub
        End If
        '
        DvAnagrafe.AllowNew = False ' I dati vengono inseriti solo tramite le procedure di acquisizione dati non mediante il datagrid
        ' AllowDelete is left on, so rows can still be removed through the binding by the delete
        ' handlers.
        DvAnagrafe.AllowEdit = False
        '
        AnagrafeBindingSource.DataSource = DvAnagrafe
        BdvAnagrafe.BindingSource = AnagrafeBindingSource
        GrdDipende.AutoGenerateColumns = False
        GrdDipende.DataSource = AnagrafeBindingSource


        GrdDipende.Focus()
    End Sub

    Private Sub CmdScegli_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdScegli.Click, GrdDipende.DoubleClick
        ' The previous code is kept so that choosing the same employee again can be refused
        ' without a reload.
        Dim CodDipende As String = C_Anagrafe.CodiceDipende
        Dim CdLavoratore As String
        '
        Try
            ' carica l'anagrafe della persona scelta
            CdLavoratore = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
            ' Exiting here still runs the Finally block, so the status bar is rewritten.
            If CdLavoratore = CodDipende Then
                MsgBox("Il codice scelto è uguale a quello in uso", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub
            End If
            ' The new code is stored before loading, because the following calls all read it from
            ' C_Anagrafe.
            C_Anagrafe.CodiceDipende = CdLavoratore
            ' legge il dipendente nel data set
            LeggeDipende(C_Anagrafe.CodiceDipende)
            '
            ' aggiorna i controlli delle maschere
            FrmAnagrafe.AggiornaControlli()
            FrmResoconti.AggiornaResoconto(C_Anagrafe.CodiceDipende)
            ' svuota la memoria dei dati di calcolo
            DsCalcoli.Clear()
            ' carica nei filtri gli anni scolastici delle presenze relativi al dipendente in servizio in memoria Dscalcoli
            AggiornaAnniScolasticiFiltro(C_Anagrafe.CodiceDipende)
            '
            ScrivePensSET()
            '
        Catch ex As Exception
            MostraErrore(ex, "Carica dati")
            Exit Sub
        Finally
            ' Finally also runs after an error, so from here on the bar shows the new code even if
            ' loading failed.
            MdiInizio.BarraStato.Panels(2).Text = C_Anagrafe.CodiceDipende   ' dipendente corrente
        End Try
        '
        ' cancella i nuovi dipendenti precedentemente inseriti con la maschera
        ' verranno elminati solo quelli con lo stesso codice istituto. 
        ' in questo modo si risolve il problemo di come gestire i dati cumulati 
        ' in caso di rapporti di lavoro multipli ( NCA,DOP) in uno stesso anno solare
        If C_Anagrafe.CodiceDipende.ToUpper <> "NESSUNO" Then CancellaDipende("Nessuno")
        '
        '
        MsgBar("Scelta Effettuata", 0)
        ' Sender is resolved late bound. A grid double click keeps the form open, while the button
        ' closes it.
        If sender.name = "CmdScegli" Then Me.Close()
    End Sub

    Private Sub CmdElimina_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdElimina.Click
        Dim codice As String
        Dim Riga As DataRow
        '
        Dim book As DialogResult = CType(MsgBox("Sicuro di voler eliminare il dato ", MsgBoxStyle.OkCancel, "ATTENZIONE"), DialogResult)
        ' Only Cancel stops the deletion; any other result goes on.
        If book = Windows.Forms.DialogResult.Cancel Then Exit Sub
        '
        If Me.BdvAnagrafe.BindingSource.Current Is Nothing Then Exit Sub
        codice = Me.BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
        '
        Try
            Dim Pos As Integer = Me.BdvAnagrafe.BindingSource.Position
            ' Removing through a DataView-backed source marks the underlying DataRow as Deleted,
            ' and Update then sends the delete.
            Me.BdvAnagrafe.BindingSource.RemoveAt(Pos)
            Me.BdvAnagrafe.BindingSource.EndEdit()
            Me.GrdDipende.EndEdit()
            CnArcDip.Open()
            DaAnagrafe.Update(DsArchivi, "Anagrafe")
            ' Accepting after Update drops the deleted row from the table for good.
            DsArchivi.Tables("Anagrafe").AcceptChanges()
            DsArchivi.AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato")
        Finally
            CnArcDip.Close()
        End Try

        ' Find needs a primary key on the table. The success message is shown only when the row is
        ' really gone.
        Riga = DsArchivi.Tables("Anagrafe").Rows.Find(codice) ' cerca la riga in tabella
        If IsNothing(Riga) Then MsgBar("Cancellazione effettuata", 0)
        '
        If DvAnagrafe.Count = 0 Then CmdElimina.Enabled = False
        '
        GrdDipende.Focus()
    End Sub

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        '
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' The navigator's delete button has already removed the row through the binding, so this
    ''' handler only saves the change.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(sender As Object, e As EventArgs) Handles BindingNavigatorDeleteItem.Click
        Try
            CnArcDip.Open()
            DaAnagrafe.Update(DsArchivi, "Anagrafe")
            DsArchivi.Tables("Anagrafe").AcceptChanges()
            DsArchivi.AcceptChanges()

        Catch ex As Exception
            MostraErrore(ex, "Elimina Dato")
        Finally
            CnArcDip.Close()
        End Try

    End Sub

    Private Sub CmdEsporta_Click(sender As Object, e As EventArgs) Handles CmdEsporta.Click
        Dim Cdl As String, Cognome As String, Nome As String
        '
        Try

            Cdl = BdvAnagrafe.BindingSource.Current("CodiceLavoratore")
            Cognome = BdvAnagrafe.BindingSource.Current("Cognome")
            Nome = BdvAnagrafe.BindingSource.Current("Nome")

            Dim RispEsporta As MsgBoxResult = CType(MsgBox("Esporto i dati di " & Cognome & " " & Nome & "?", MsgBoxStyle.OkCancel, "Attenzione"), MsgBoxResult)
            ' Any answer other than Ok reports that the action was cancelled.
            If RispEsporta = MsgBoxResult.Ok Then
                EffettuaBackupArchivi(Cdl)
                Exit Sub
            End If

            MsgBox("Azione Annullata ", MsgBoxStyle.OkOnly, "Attenzione")

        Catch ex As Exception
            MostraErrore(ex, "Esporta Dato")
        End Try
    End Sub

    Private Sub ToolStripTextBox1_Click(sender As Object, e As EventArgs) Handles ToolStripTextBox1.TextChanged
        Dim TextPassato As String = ToolStripTextBox1.Text
        DvAnagrafe.RowFilter = ""
        ' If the user types O'Br%, the filter becomes the base filter plus: and Cognome Like
        ' 'O''Br[%]%'.
        DvAnagrafe.RowFilter = FiltroElenco & " and Cognome Like '" & EscapeLike(TextPassato) & "%'"

    End Sub

    ''' <summary>
    ''' In DataColumn expressions, a wildcard or bracket wrapped in brackets is taken literally.
    ''' Doubling the apostrophe keeps the user's text inside the quoted literal.
    ''' </summary>
    Private Function EscapeLike(ByVal s As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In s
            Select Case c
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(c).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString()
    End Function
End Class
