''' <summary>
''' Anteprima di stampa in cui la stampa fa prima scegliere la stampante, come in
''' ClsStampa.cmdPrint_Click: PrintDialog, poi le impostazioni scelte passano al documento.
''' </summary>
Public Class ClsPrintPreviewDialogSelectPrinter
    Inherits PrintPreviewDialog

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        AddHandler Document.BeginPrint, AddressOf ScegliStampante
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        RemoveHandler Document.BeginPrint, AddressOf ScegliStampante
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>
    ''' L'anteprima genera le pagine senza chiedere nulla; solo la stampa su stampante apre la
    ''' scelta, e l'annullamento ferma la stampa.
    ''' </summary>
    Private Sub ScegliStampante(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        If e.PrintAction <> System.Drawing.Printing.PrintAction.PrintToPrinter Then Exit Sub
        Dim doc As System.Drawing.Printing.PrintDocument = CType(sender, System.Drawing.Printing.PrintDocument)
        Using pdi As New PrintDialog
            ' Solo la stampa di tutto il documento su stampante
            pdi.AllowPrintToFile = False
            pdi.AllowSelection = False
            pdi.AllowSomePages = False
            pdi.Document = doc
            If pdi.ShowDialog(Me) = DialogResult.OK Then
                doc.PrinterSettings = pdi.PrinterSettings
            Else
                e.Cancel = True
            End If
        End Using
    End Sub

End Class
