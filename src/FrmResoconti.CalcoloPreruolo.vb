' Clears and re-evaluates the pre-role religion year tables whenever either tab is clicked.
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    Private Sub TabPreruolo_Click(sender As Object, e As EventArgs) Handles TabPreruolo.Click, TabPeriodi.Click

        Dim wPreruolo As New ClsPreruoloDocReligione
        Try
            ' Both tables are emptied first, so each evaluation starts from empty tables; any
            ' exception is shown to the user rather than raised.
            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Clear()
            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.Clear()
            wPreruolo.ValutaAnniPreruoloReligione(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
        Catch ex As Exception
            VBGenerali.MostraErrore(ex, "Calolo Preruolo")
        End Try
    End Sub

End Class
