' Places the form just below the main registry window, then binds its controls to data that
' VbAvvioCarriera holds: a shared DataView of service records, several tables of the DsCalcoli
' DataSet, and the school-year table behind the combo box. Load runs
' ServiziPreruoloReligioneBinding, which calls AggiornaResoconto once for the current employee,
' and then StipendioBinding. AggiornaResoconto rebuilds the RowFilter and Sort of the shared
' DataView from the employee code and, when the year check box is ticked, from the selected year's
' start and end dates. The grid is bound to that same view, so changing its filter is what
' refreshes the grid. Ticking the check box or changing the combo text runs AggiornaResoconto
' again.
Partial Public Class FrmResoconti
    Inherits System.Windows.Forms.Form

    Private Sub FrmResoconti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '' si allinea alla finestra principale
        Me.Left = FrmAnagrafe.Left
        ' The top edge sits 10 pixels below the bottom of FrmAnagrafe. For example, if FrmAnagrafe
        ' has Top 50 and Height 400, this form gets Top 460.
        Me.Top = FrmAnagrafe.Top + FrmAnagrafe.Height + 10
        ServiziPreruoloReligioneBinding()
        StipendioBinding()
    End Sub
    Private Sub ServiziPreruoloReligioneBinding()


        ' DisplayMember and ValueMember are set before DataSource, so the list shows the
        ' Annoscolastico text from the start. SelectedItem is then a row of TabAnniFiltro, and
        ' AggiornaResoconto reads DataInizio and DataFine from that row.
        CmbAnnoScolastico.DisplayMember = "Annoscolastico"
        CmbAnnoScolastico.ValueMember = "CodiceAnno"
        CmbAnnoScolastico.DataSource = VbAvvioCarriera.TabAnniFiltro

        Dim stringa As String
        Try
            ''  se sto evolvendo devo passare alla finestra resoconto i 
            ''  dati per lo specifico dipendente curcodicelavoratore
            stringa = "codicelavoratore like '" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "'"


            ' With AutoGenerateColumns off, the grid shows only the columns defined in the
            ' designer, even if the view has more.
            GrdServiziPreruoloReligione.AutoGenerateColumns = False
            GrdServiziPreruoloReligione.DataSource = VbAvvioCarriera.DvResServiziPreruoloReligione

            ' Applies the first filter, so the grid opens showing only the current employee's
            ' rows.
            AggiornaResoconto(VbAvvioCarriera.C_Anagrafe.CodiceDipende)

        Catch ex As Exception
            ' Errors are shown and then swallowed, so the bindings after this Try block still run.
            VBGenerali.MostraErrore(ex, "")
        End Try
        GrdAnniPreruoloReligione.AutoGenerateColumns = False
        ' Tables(name) returns Nothing when DsCalcoli has no table with that name, and the grid
        ' then shows no rows.
        GrdAnniPreruoloReligione.DataSource = VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloreligione")

        GrdTotaleAnniPreruoloReligione.AutoGenerateColumns = False
        GrdTotaleAnniPreruoloReligione.DataSource = VbAvvioCarriera.DsCalcoli.Tables("AnniPreruoloreligionetotale")


        '        GrdCarriera
        GrdCarriera.AutoGenerateColumns = False
        GrdCarriera.DataSource = VbAvvioCarriera.DsCalcoli.Tables("DatiCarriera")


    End Sub 'End 'ServiziPreruoloReligioneBiding

    Private Sub StipendioBinding()
        ''*****************
        '' Si fa il BINDING con la tabella
        ''*****************     
        Try
            ' Formatting is enabled, so the label shows the full month name and the four-digit
            ' year with the spaces in the format string. Nothing is the null value, so a DBNull
            ' date shows as an empty label.
            EtiAnnoCalcoloStipendio.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "DataCalcolo", True, DataSourceUpdateMode.OnValidation, Nothing, " MMMM / yyyy")
            ' All these labels bind to the same table, so they share one currency manager and show
            ' the same current row. "N2" gives two decimals with group separators in the current
            ' culture; in an English culture 1234.5 shows as 1,234.50.
            EtiStipendioBase.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "StipendioBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiContingenzaBase.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ContingenzaBase", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiRetribuzioneProfessionale.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "RetribuzioneProfessionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAumentoContratto.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "AumentoContratto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiVacanzaContratto.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "VacanzaContratto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiOreAggiuntive.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "OreAggiuntive", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiAdpersonam.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "Adpersonam", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            ' Columns whose names start with Eti are bound the same way. When such a column holds
            ' text, the N2 format string has no effect on the displayed value.
            EtiImp03.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiImp03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImp06.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiImp06", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            Imp06.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "Imp06", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImp07.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiImp07", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            Imp07.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "Imp07", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipImpTredicesima.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ImpTredicesima", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiTotaleImpStipendio.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "TotaleImpStipendio", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")


            '******
            EtiTipoRiduzioni01.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            ' Each of the four reduction groups binds the same four kinds of column: EtiRiduzNN,
            ' EtidiRiduzNN, EtisuRiduzNN and the amount ImpRiduzNN, with NN running from 01 to 04.
            EtiDiRiduzioni01.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni01.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni01.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ImpRiduz01", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            '******

            EtiTipoRiduzioni02.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni02.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni02.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni02.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ImpRiduz02", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            '******

            EtiTipoRiduzioni03.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni03.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni03.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni03.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ImpRiduz03", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            '******

            EtiTipoRiduzioni04.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtiRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiDiRiduzioni04.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtidiRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSuRiduzioni04.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "EtisuRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiImpRiduzioni04.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ImpRiduz04", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiTotRitStip.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "Totaleritenute", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            '********************
            EtiStipImponibileIrpef.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "ImponibileIrpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetLavDip.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "DetLavDip", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiStipDetConiuge.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "DetConiuge", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetFigli.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "DetFigli", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipDetAltri.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "DetAltriFamiliari", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiStipIrpefRegionale.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "IrpefRegionale", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")

            EtiIrpefSuStip.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "Irpef", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
            EtiSipendioNetto.DataBindings.Add("Text", VbAvvioCarriera.DsCalcoli.Tables("StipendioMese"), "StipendioNetto", True, DataSourceUpdateMode.OnValidation, Nothing, "N2")
        Catch ex As Exception
            ' If one Add throws, for example because a column name is not in the table, the
            ' bindings already added stay in place and the rest are skipped.
            VBGenerali.MostraErrore(ex, "")
        End Try


    End Sub 'End 'StipendioBinding

    ''' <summary>
    ''' Rebuilds the row filter of the shared DataView. Codice is only read, never assigned. The
    ''' filter text has no wildcard, so "like" matches the code exactly unless the code itself holds
    ''' * or %.
    ''' </summary>
    Friend Sub AggiornaResoconto(ByRef Codice As String)
        Dim strRicerca As String
        '            /* '' DATA GRID VIEW   CARRIERE
        strRicerca = "codicelavoratore like '" & Codice & "'"
        '            ' - AGGIORNAMENTO indici di ricerca

        If (CkFiltraPerAnno.Checked AndAlso CmbAnnoScolastico.SelectedItem IsNot Nothing) Then

            ' Both dates come from the selected school-year row and set the limits of the year
            ' filter.
            Dim DataInizioAnno As Date
            Dim DataFinAnno As Date

            ' SelectedItem must be a row of TabAnniFiltro with DataInizio and DataFine columns. If
            ' no school year is selected, SelectedItem is Nothing and the year filter is skipped.
            DataInizioAnno = CmbAnnoScolastico.SelectedItem("DataInizio")
            DataFinAnno = CmbAnnoScolastico.SelectedItem("DataFine")

            ' The dates are written in invariant month/day/year form between # marks, the date
            ' literal the DataView expression parser expects. A row passes only if its whole span
            ' lies inside the year: a row that starts before DataInizioAnno or ends after
            ' DataFinAnno is left out.
            strRicerca = "codicelavoratore like '" & Codice & "' and DataInizio >= #" & DataInizioAnno.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "# and DataFine <= #" & DataFinAnno.ToString("M/dd/yyyy", CultureInfo.InvariantCulture) & "#"

        End If

        ' The new filter replaces the old one entirely and is never combined with it.
        VbAvvioCarriera.DvResServiziPreruoloReligione.RowFilter = Nothing
        VbAvvioCarriera.DvResServiziPreruoloReligione.RowFilter = strRicerca
        ' Column names in a Sort expression match regardless of case, so "Datainizio" finds
        ' DataInizio. The oldest service appears first.
        VbAvvioCarriera.DvResServiziPreruoloReligione.Sort = "Datainizio ASC"


    End Sub

    ''' <summary>
    ''' Both the combo box's TextChanged and the check box's CheckedChanged run this handler. A year
    ''' change while the box is unticked still refilters, using only the employee code.
    ''' </summary>
    Private Sub CkFiltraPerAnno_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAnnoScolastico.TextChanged, CkFiltraPerAnno.CheckedChanged
        AggiornaResoconto(VbAvvioCarriera.C_Anagrafe.CodiceDipende)
    End Sub

End Class
