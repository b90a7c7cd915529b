' Shows a teacher's pre-role religion service years as three grids: a detail table, a per-year
' totals table and a list of service dates, all held in the shared VbAvvioCarriera.DsCalcoli
' dataset. On load the detail and totals tables are computed, then each grid is bound through its
' own BindingSource, and one navigator is moved between these sources as the tab changes. A
' toolbar toggle and a school-year combo narrow all three sources to the chosen year's CodiceAnno.
' Calculation and export first check whether the detail table is empty, and compute it only when
' it is.
Imports System.Drawing.Printing
Public Class FrmRiepioloServiziPreruolo
    Dim StampaRiepilogoServiziPreRuoloReligione As New PrintDocument
    Private BdsAnniPreruoloReligione As New BindingSource
    Private BdsAnniPreruoloReligioneTotale As New BindingSource
    Private BdsDate As New BindingSource

    Private Sub CmdChiudi_Click(sender As Object, e As EventArgs) Handles CmdChiudi.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub FrmResoconti_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The tables are filled first, then bound, so the grids open on computed data.
        AggiornaAnniPreruolo()

        InizializzaBinding()
    End Sub

#Region "Binding Sources"

    Private Sub InizializzaBinding()
        Try
            BdsDate.DataSource = VbAvvioCarriera.DsCalcoli.DateServizi.DefaultView
            ' On equal dates, rows with the higher Tipo come first.
            ' Il BindingSource di Mono rifiuta l'ordine su due colonne (ArgumentException): lo si dà
            ' alla vista che fa da sorgente
            VbAvvioCarriera.DsCalcoli.DateServizi.DefaultView.Sort = "Datacorrente ASC, Tipo DESC"


            ' DisplayMember and ValueMember are set before DataSource; AggiornaFiltro later reads
            ' DataInizio, DataFine and CodiceAnno from the selected row, so TabAnniFiltro must
            ' carry those columns.
            BdnAnniScolastici.ComboBox.DisplayMember = "Annoscolastico"
            BdnAnniScolastici.ComboBox.ValueMember = "CodiceAnno"
            BdnAnniScolastici.ComboBox.DataSource = VbAvvioCarriera.TabAnniFiltro


            BdsAnniPreruoloReligione.DataSource = VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloreligione")

            ' A single-column sort is set directly on the BindingSource, so the two-column
            ' restriction noted above does not apply here.
            BdsAnniPreruoloReligione.Sort = "DataInizio ASC"
            BdsAnniPreruoloReligioneTotale.DataSource = VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloReligioneTotale")

            BdsAnniPreruoloReligioneTotale.Sort = "CodiceAnno ASC"

            ' The navigator starts on the detail source, which matches tab 0 being selected at
            ' load.
            BdnPreruoloReligione.BindingSource = BdsAnniPreruoloReligione


            ' With auto-generation off, only the columns defined in the designer appear, whatever
            ' extra columns the tables carry.
            GrdAnniPreruoloReligione.AutoGenerateColumns = False
            GrdAnniPreruoloReligione.DataSource = BdsAnniPreruoloReligione


            GrdTotaleAnniPreruoloReligione.AutoGenerateColumns = False
            GrdTotaleAnniPreruoloReligione.DataSource = BdsAnniPreruoloReligioneTotale

            GrdDateServizi.AutoGenerateColumns = False
            GrdDateServizi.DataSource = BdsDate

        Catch ex As Exception
            ' Returning here leaves any later grid without its data source.
            MostraErrore(ex, "ERRORE Inizializzazione")
            Return

        End Try

    End Sub

#End Region

    Private Sub TabPreruolo_Click(sender As Object, e As EventArgs) Handles TabPreruolo.SelectedIndexChanged

        Try
            ' Index 0 is the detail tab and 1 the totals tab; any other index, such as the dates
            ' tab, moves the navigator to the date list.
            If TabPreruolo.SelectedIndex = 0 Then
                BdnPreruoloReligione.BindingSource = BdsAnniPreruoloReligione
            ElseIf TabPreruolo.SelectedIndex = 1 Then
                BdnPreruoloReligione.BindingSource = BdsAnniPreruoloReligioneTotale
            Else
                BdnPreruoloReligione.BindingSource = BdsDate

            End If
        Catch ex As Exception
            MostraErrore(ex, "Calolo Preruolo")
        End Try

    End Sub

    Private Sub CmdCalcola_Click(sender As Object, e As EventArgs) Handles CmdCalcola.Click
        ' AggiornaAnniPreruolo only recomputes when the detail table is empty, so both tables are
        ' cleared first to force a fresh calculation.
        VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Clear()
        VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.Clear()
        AggiornaAnniPreruolo()
    End Sub

#Region "Filtro"

    Private Sub BdnCkFiltro_Click(sender As Object, e As EventArgs) Handles BdnCkFiltro.Click

        ' The click toggles the state itself and marks the active filter in red; the
        ' CheckStateChanged handler below also calls AggiornaFiltro, so the filter is reapplied on
        ' each change.
        If Not BdnCkFiltro.Checked Then
            BdnCkFiltro.Checked = True
            BdnCkFiltro.BackColor = Color.Red

        Else
            BdnCkFiltro.Checked = False
            BdnCkFiltro.BackColor = Color.Beige


        End If
        AggiornaFiltro()


    End Sub

    Private Sub BdnCkFiltro_CheckedChanged(sender As Object, e As EventArgs) Handles BdnCkFiltro.CheckStateChanged, BdnAnniScolastici.SelectedIndexChanged
        AggiornaFiltro()
    End Sub

    Private Function AggiornaFiltro() As Boolean
        Dim CodAnnoSelz As String

        Dim DataInizioAnno As Date
        Dim DataFineAnno As Date
        Dim FiltroData As String

        Try
            DataInizioAnno = BdnAnniScolastici.SelectedItem("DataInizio")
            DataFineAnno = BdnAnniScolastici.SelectedItem("DataFine")
            CodAnnoSelz = BdnAnniScolastici.SelectedItem("CodiceAnno")
            ' The chosen year's bounds are shown even when the filter is off.
            BdnDataInizio.Text = DataInizioAnno.ToShortDateString
            BdnDataFine.Text = DataFineAnno.ToShortDateString


            FiltroData = ""

            ' With the toggle off, every filter is removed from all three sources and the function
            ' ends without applying the year.
            If Not BdnCkFiltro.Checked Then

                BdsAnniPreruoloReligione.RemoveFilter()
                BdsAnniPreruoloReligioneTotale.RemoveFilter()
                BdsDate.RemoveFilter()
                Exit Function
            End If


            ' A year whose start date is not after 1/1/1900 leaves the existing filters unchanged.
            If DataInizioAnno > #1/1/1900# Then

                Try

                    ' The same equality expression goes to all three sources; for a selected code
                    ' of 7 it reads CodiceAnno= '7'.
                    BdsAnniPreruoloReligione.Filter = "CodiceAnno= '" & CodAnnoSelz & "'"
                    BdsAnniPreruoloReligioneTotale.Filter = "CodiceAnno= '" & CodAnnoSelz & "'"
                    BdsDate.Filter = "CodiceAnno= '" & CodAnnoSelz & "'"

                Catch ex As Exception
                    MostraErrore(ex, "Aggiunge Filtro")
                End Try

            End If

        Catch ex As Exception
            MostraErrore(ex, "Errore nel Filtro")
        End Try
    End Function

#End Region

#Region "Esegue Calcolo"

#End Region
    ''' <summary>
    ''' Aggiorna la tabella AnniPreruoloReligione
    ''' </summary>
    ''' <returns>Esito operazione</returns>
    ''' <remarks></remarks>
    Private Function AggiornaAnniPreruolo() As Boolean
        Try
            ' Existing rows are reused as they are; only an empty detail table triggers a new
            ' calculation for the current employee code.
            If VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Count = 0 Then

                Dim ClsDurataPreruoloDocente As New ClsPreruoloDocReligione

                VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Clear()
                VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.Clear()

                ' The success flag returned here is not checked; the function returns False only
                ' when an exception is raised.
                ClsDurataPreruoloDocente.ValutaAnniPreruoloReligione(VbAvvioCarriera.C_Anagrafe.CodiceDipende)

            End If

        Catch ex As Exception
            MostraErrore(ex, "Calcolo Preruolo")
            Return False

        End Try

        Return True
    End Function

    Private Sub CmdStampa_Click(sender As Object, e As EventArgs) Handles CmdStampa.Click
        ' As in AggiornaAnniPreruolo, data is computed only when missing, but here a False result
        ' from the calculation stops the export with a message.
        If VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Rows.Count = 0 Then

            Dim ClsDurataPreruoloDocente As New ClsPreruoloDocReligione

            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.Clear()
            VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.Clear()

            If Not ClsDurataPreruoloDocente.ValutaAnniPreruoloReligione(VbAvvioCarriera.C_Anagrafe.CodiceDipende) Then

                MsgBox("Errore: Dati Carriera non presenti", MsgBoxStyle.Critical, "Attenzione")
                Exit Sub


            End If

        End If


        Try
            If TabPreruolo.SelectedIndex = 0 Then
                Dim tabella As DataTable
                Dim StTabella As String
                ' The grid's filter string is copied into the table's default view, so ToTable
                ' copies only the rows visible for the selected year, or all rows when no filter
                ' is set.
                StTabella = BdsAnniPreruoloReligione.Filter
                VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.DefaultView.RowFilter = StTabella
                tabella = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.DefaultView.ToTable
                Dim stpT As New ClsStampaTabella
                stpT.TabellaDati = tabella
                stpT.Nometabella = "AnniPreruoloReligione"

            Else

                ' AggiornaFiltro gives both sources the same filter string, so the detail source's
                ' filter equals the totals filter here.
                Dim tabella2 As DataTable
                Dim Sttabella2 As String
                Sttabella2 = BdsAnniPreruoloReligione.Filter
                VbAvvioCarriera.DsCalcoli.AnniPreruoloReligione.DefaultView.RowFilter = Sttabella2
                tabella2 = VbAvvioCarriera.DsCalcoli.AnniPreruoloReligioneTotale.DefaultView.ToTable
                Dim stpT2 As New ClsStampaTabella
                stpT2.TabellaDati = tabella2
                stpT2.Nometabella = "AnniPreruoloReligioneTotale"

            End If
        Catch ex As Exception
            MostraErrore(ex, "StampaPreruolo")
        End Try

    End Sub

    Private Sub CmdInserisci_Click(sender As Object, e As EventArgs) Handles CmdInserisci.Click
        ' Runs the insert routine of VBCaricaArchivi without touching this form's tables or
        ' bindings.
        VBCaricaArchivi.InserisciInDatiUtili()
    End Sub
End Class
