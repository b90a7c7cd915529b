Imports System.Reflection

''' <summary>
''' Risponde ai messaggi (MsgBox, MessageBox) che il programma apre durante un test e ne conserva
''' il testo: un timer di Windows Forms gira anche dentro il ciclo modale del messaggio.
''' </summary>
Friend Class Messaggi
    Implements IDisposable

    Private WithEvents Orologio As New Timer With {.Interval = 50}
    Friend ReadOnly Testi As New List(Of String)
    Friend Risposta As DialogResult

    Friend Sub New(Optional ByVal Risposta As DialogResult = DialogResult.OK)
        Me.Risposta = Risposta
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each Finestra As Form In Application.OpenForms.Cast(Of Form).ToList()
            Dim Campo As FieldInfo = Finestra.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If Campo IsNot Nothing Then
                Testi.Add(CStr(Campo.GetValue(Finestra)))
                Finestra.DialogResult = Risposta
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub

End Class
