''' <summary>
''' Anteprima di stampa in cui la stampa fa prima scegliere la stampante, come in
''' ClsStampa.cmdPrint_Click: PrintDialog, poi le impostazioni scelte passano al documento.
''' </summary>
Public Class ClsPrintPreviewDialogSelectPrinter
    Inherits PrintPreviewDialog

    Public Sub New()
        ' In Mono l'anteprima ha una ToolBar il cui primo pulsante (Stampa) non stampa
        For Each Barra As ToolBar In Controls.OfType(Of ToolBar)()
            AddHandler Barra.ButtonClick, AddressOf Barra_ButtonClick
        Next
    End Sub

    Private Sub Barra_ButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
        If e.Button IsNot CType(sender, ToolBar).Buttons(0) Then Exit Sub
        ' In Mono l'anteprima lascia sul documento il proprio controller: la stampa usa quello standard
        Dim Controller As System.Drawing.Printing.PrintController = Document.PrintController
        Document.PrintController = New System.Drawing.Printing.StandardPrintController
        Try
            Document.Print()
        Finally
            Document.PrintController = Controller
        End Try
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        AddHandler Document.BeginPrint, AddressOf ScegliStampante
        AddHandler Document.QueryPageSettings, AddressOf GiraPaginaAnteprima
        MyBase.OnLoad(e)
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        RemoveHandler Document.BeginPrint, AddressOf ScegliStampante
        RemoveHandler Document.QueryPageSettings, AddressOf GiraPaginaAnteprima
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>
    ''' In Mono l'anteprima fa le pagine col formato della carta senza guardare l'orientamento: per il
    ''' foglio orizzontale le si passa il formato girato (la stampa su stampante lo gira da se').
    ''' </summary>
    Private Sub GiraPaginaAnteprima(ByVal sender As Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs)
        If Type.GetType("Mono.Runtime") Is Nothing OrElse Not e.PageSettings.Landscape Then Exit Sub
        If Not CType(sender, System.Drawing.Printing.PrintDocument).PrintController.IsPreview Then Exit Sub
        With e.PageSettings.PaperSize
            e.PageSettings.PaperSize = New System.Drawing.Printing.PaperSize(.PaperName, .Height, .Width)
        End With
    End Sub

    ''' <summary>
    ''' L'anteprima genera le pagine senza chiedere nulla; solo la stampa su stampante apre la
    ''' scelta, e l'annullamento ferma la stampa.
    ''' </summary>
    Private Sub ScegliStampante(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs)
        Dim doc As System.Drawing.Printing.PrintDocument = CType(sender, System.Drawing.Printing.PrintDocument)
        ' In Mono PrintAction resta PrintToFile anche in anteprima: conta il controller del documento
        If doc.PrintController.IsPreview Then Exit Sub
        Using pdi As New PrintDialog
            ' Solo la stampa di tutto il documento su stampante
            pdi.AllowPrintToFile = False
            pdi.AllowSelection = False
            pdi.AllowSomePages = False
            pdi.Document = doc
            ' Se l'anteprima rifa' le pagine mentre la scelta e' aperta, lascia sul documento il
            ' proprio controller: la stampa deve proseguire con quello con cui e' iniziata
            Dim Controller As System.Drawing.Printing.PrintController = doc.PrintController
            Dim Risposta As DialogResult = pdi.ShowDialog(Me)
            doc.PrintController = Controller
            If Risposta = DialogResult.OK Then
                doc.PrinterSettings = pdi.PrinterSettings
            Else
                e.Cancel = True
            End If
        End Using
    End Sub

End Class
