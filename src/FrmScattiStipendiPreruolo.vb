''' <summary>
''' A form that lists pre-role career rows in a grid and lets the user recalculate them. A private
''' table with the same schema is filled by C_Anagrafe.Carriera.CalcolaCarrieraPreruolo at load and
''' after each edit. The request date and the biennial-step checkbox are written straight into
''' C_Anagrafe.Carriera before recalculating, so the shared career object always holds the form's
''' current inputs. The change handlers act only when their control has focus, so values set in code
''' during Load do not start a recalculation.
''' </summary>
Public Class FrmScattiStipendiPreruolo

    ''' <summary>
    ''' DataTable.Clone copies the columns but no rows, so the grid gets its own empty table with
    ''' the dataset's schema.
    ''' </summary>
    Private TabellaCarriera As DataTable = DsCalcoli.CarrieraRuoloReligione.Clone


    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()

        ' Dispose follows Close so the form's resources are released at once.
        Me.Dispose()

    End Sub

    Private Sub FrmScattiPreruolo_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' On failure Load binds the grid and stops here: the date and checkbox are not
        ' loaded.
        If Not C_Anagrafe.Carriera.CalcolaCarrieraPreruolo(TabellaCarriera) Then
            MsgBox("Impossibile Aggiornare la carriera", MsgBoxStyle.Critical, "AggiornaCarriera")
            GrdCarrieraPreruolo.AutoGenerateColumns = False
            GrdCarrieraPreruolo.DataSource = TabellaCarriera
            Exit Sub
        End If

        ' A Nothing Date is Date.MinValue, so the field is filled only when a real date is stored.
        If CDate(C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera) > Nothing Then
            MtxtDataRichiestaRicostruzioneCarriera.Text = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera

        End If
        CkFlagScattiBiennali.Checked = C_Anagrafe.Carriera.FlagCalcoloScattiBiennali


        GrdCarrieraPreruolo.AutoGenerateColumns = False
        GrdCarrieraPreruolo.DataSource = TabellaCarriera

    End Sub

    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click

        ' The table is emptied first, so the grid stays empty if the calculation fails.
        TabellaCarriera.Clear()

        If Not C_Anagrafe.Carriera.CalcolaCarrieraPreruolo(TabellaCarriera) Then
            MsgBox("Impossibile Aggiornare la carriera", MsgBoxStyle.Critical, "AggiornaCarriera")
            Exit Sub
        End If
    End Sub

    Private Sub CambioValore(sender As Object, e As EventArgs) Handles MtxtDataRichiestaRicostruzioneCarriera.TextChanged

        ' Focused is read late-bound through Object, and it skips edits not made by the user, such
        ' as the Text set in Load.
        If sender.focused = False Then Exit Sub
        Try

            ' Every keystroke empties the grid, and it is refilled only once the masked text
            ' parses as a date.
            TabellaCarriera.Clear()

            Select Case sender.name
                Case "MtxtDataRichiestaRicostruzioneCarriera"
                    C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = MtxtDataRichiestaRicostruzioneCarriera.Text
                    EtiDataRicostruzioneCarriera.Text = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera

            End Select
            Dim Data As Date

            If Date.TryParse(MtxtDataRichiestaRicostruzioneCarriera.Text, Data) Then
                C_Anagrafe.Carriera.CalcolaCarrieraPreruolo(TabellaCarriera)
            End If

        Catch ex As Exception
            Select Case sender.name
                Case "MtxtDataRichiestaRicostruzioneCarriera"
                    MostraErrore(ex, "Inserimento dati " & sender.name)
            End Select
        End Try


    End Sub


    Private Sub Valore_Cambiato(sender As System.Object, e As System.EventArgs) Handles CkFlagScattiBiennali.CheckedChanged

        Dim Err As FormatException
        If sender.focused = False Then Exit Sub
        Try
            Select Case sender.name

                Case "CkFlagScattiBiennali"
                    C_Anagrafe.Carriera.FlagCalcoloScattiBiennali = CkFlagScattiBiennali.Checked
                    ' The MdiInizio checkbox is kept in step with the shared flag.
                    MdiInizio.CkFlagScattiBiennali.Checked = C_Anagrafe.Carriera.FlagCalcoloScattiBiennali
                    TabellaCarriera.Clear()
                    If Not C_Anagrafe.Carriera.CalcolaCarrieraPreruolo(TabellaCarriera) Then
                        MsgBox("Impossibile Aggiornare la carriera", MsgBoxStyle.Critical, "AggiornaCarriera")
                        Exit Sub
                    End If


                    ' gestisco il cambio in data
                Case "MtxtDataRichiestaRicostruzioneCarriera"


                    C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera = MtxtDataRichiestaRicostruzioneCarriera.Text
                    EtiDataRicostruzioneCarriera.Text = C_Anagrafe.Carriera.DataRichiestaRicostruzioneCarriera
                    DsCalcoli.CarrieraRuoloReligione.Clear()
                    Dim Data As Date
                    If Date.TryParse(MtxtDataRichiestaRicostruzioneCarriera.Text, Data) Then
                        C_Anagrafe.Carriera.CalcolaCarrieraSenzaRuolo("")
                    End If


            End Select

        Catch Err
            'fai nulla
        Catch ex As Exception
            MostraErrore(ex, "Inserimento dati " & sender.name)
        End Try

    End Sub

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click

    End Sub

    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click

    End Sub
End Class
