' Startup notice form: when it loads it shows an expiry date taken from VbAvvioCarriera.DataSca,
' the running executable's file version, and a fixed disclaimer text. The Avanti button closes
' only this form, while Esci stops the whole program.
Option Strict Off
Option Explicit On
Partial Public Class FormAvvio
    Inherits System.Windows.Forms.Form

    Private Sub FormAvvio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' ToShortDateString formats the date using the current culture's short date pattern.
        EtiDataScadenza.Text = VbAvvioCarriera.DataSca.ToShortDateString

        Dim Messaggio As String

        ' Str puts a leading space before non-negative numbers, so major 1, minor 2, build 3 gives
        ' "Versione  n. 1. 2.3". Only the build part uses ToString, without a space.
        Messaggio = "Versione  n." & Str(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart)
        Messaggio = Messaggio & "." & Str(FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart)
        Messaggio = Messaggio & "." & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart.ToString

        ' Any exception raised while setting the labels is caught and ignored, so the form still
        ' opens.
        Try
            EtiVersione.Text = Messaggio
            EtiNotifica.Text = "Il presente programma  calcola la carriera docenti religione " & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "Ha solo scopo didattico, i risultati devono ritenersi solo indicativi." & vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "L'autore non risponde in alcun caso per gli eventuali danni " & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "(interruzione dell'attività, perdita di informazione o d'altra perdita economica)" & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "conseguenti all'uso programma." & vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "Il programma fa riferimento alla normativa successiva al 1990." & vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "Versione di prova, non defintiva." & vbCrLf & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "Il progamma calcola gli scatti biennali ed  effettua la ricostruzione di carriere" & vbCrLf
            EtiNotifica.Text = EtiNotifica.Text & "Ma NON TIENE CONTO delle variazioni di orario avvenute dopo la ricostruzione. "


        Catch

        End Try


    End Sub



    Private Sub CmdAvanti_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdAvanti.Click
        ' Closes only this form, without ending the program.
        Me.Close()
    End Sub

    ''' <summary>
    ''' End stops the program immediately from this button.
    ''' </summary>
    Private Sub cmdesci_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdEsci.Click

        End


    End Sub
End Class
