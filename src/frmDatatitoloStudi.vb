' Lets the user record or clear the dates on which the current worker obtained two study titles,
' an elementary one and a superior one. The dates live in two places that are kept in step: the
' career object `VbAvvioCarriera.C_Anagrafe.Carriera` and rows of the shared
' `DsArchivi.DateCarriera` table, with motivation code 171 for the elementary title and 172 for
' the superior one. On load the form reads only the career object. Save and Delete change both
' places and then push the table to the database through `DaDateCarriera`, opening the shared
' `CnArcDip` connection just for that update.
Imports System.Data.OleDb
Public Class FrmDataTitoloStudi

    Private Sub CmdChiudi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChiudi.Click
        Me.Close()
    End Sub
    Private Sub CkSiPossessoTitolo_CheckedChanged(sender As Object, e As EventArgs) Handles CkSiPossessoTitolo.CheckedChanged
        ' This only enables or disables the input group; unchecking it neither clears the boxes
        ' nor deletes any saved date.
        If CkSiPossessoTitolo.Checked = True Then
            GpbImmissioneRuolo.Enabled = True

        Else
            GpbImmissioneRuolo.Enabled = False
        End If
    End Sub

    Private Sub FrmDataTitoloStudi_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim RowsCarDoc As DataRow()

        RowsCarDoc = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and (CodiceMOtivazione = '171' or CodiceMOtivazione = '172')")
        ' The boxes and checkbox are reset first, so a title without a date stays blank. For
        ' example, if the elementary date is #1/1/3000# and the superior date is 15/06/1990, only
        ' the Media box is filled, and the checkbox is still checked.
        MtxtDataConseguimentoTitoloElementare.Text = String.Empty
        MtxtDataConseguimentoTitoloMedia.Text = String.Empty
        CkSiPossessoTitolo.Checked = False
        ' #1/1/3000# is the value compared against to mean that no elementary date is held.
        If VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare <> #1/1/3000# Then
            MtxtDataConseguimentoTitoloElementare.Text = VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare
            CkSiPossessoTitolo.Checked = True
        End If

        If VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore <> #1/1/3000# Then
            MtxtDataConseguimentoTitoloMedia.Text = VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore
            CkSiPossessoTitolo.Checked = True
        End If
    End Sub

    Private Sub CmdElimina_Click(sender As Object, e As EventArgs) Handles CmdElimina.Click
        '**************************
        ' Imposta i titoli di studio come mancanti
        '**************************
        Dim RowsCarDoc As DataRow()

        ' Both motivation codes are selected together, so one pass removes both title dates.
        ' `Delete` only marks each row, and the adapter `Update` below turns those marks into
        ' database deletions.
        RowsCarDoc = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and (CodiceMOtivazione = '171' or CodiceMOtivazione = '172')")
        For Each Riga As DataRow In RowsCarDoc
            Riga.Delete()
        Next
        ' The in-memory career is reset whether or not the database update below succeeds.
        VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare = ClsCarrieraDocentiReligione.DataErrataTitolo
        VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore = ClsCarrieraDocentiReligione.DataErrataTitolo
        CkSiPossessoTitolo.Checked = False
        MtxtDataConseguimentoTitoloElementare.Text = ""
        MtxtDataConseguimentoTitoloMedia.Text = ""
        '*****************************
        ' Aggisorna DB
        '****************************
        Try
            VbAvvioCarriera.CnArcDip.Open()
            ' `AcceptChanges` runs only if `Update` did not throw. On failure the deleted rows
            ' stay pending in the DataSet, and the `Finally` block still closes the connection.
            VbAvvioCarriera.DaDateCarriera.Update(VbAvvioCarriera.DsArchivi, "DateCarriera")
            VbAvvioCarriera.DsArchivi.DateCarriera.AcceptChanges()
        Catch ex As Exception
            MostraErrore(ex, "Salva Data")
        Finally
            VbAvvioCarriera.CnArcDip.Close()
        End Try

    End Sub

    Private Sub CmdSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSalva.Click
        Dim RigheDatecarriera As DataRow()
        Dim RigaDatecarriera As DataRow
        Dim Msg As String
        Dim TipoMsg As Short
        ' The first block handles code 171, the elementary title, with the Elementare box.
        RigheDatecarriera = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and CodiceMOtivazione = '171'")
        Try
            ' La maschera e i servizi leggono le date dalla carriera in memoria
            VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloElementare = CDate(MtxtDataConseguimentoTitoloElementare.Text)
            ' Only the first matching row is updated. If no row exists, a new one is added with
            ' code 171 and `CkFornito` set.
            If RigheDatecarriera.Length > 0 Then
                RigheDatecarriera(0).Item("Datacorrente") = CDate(MtxtDataConseguimentoTitoloElementare.Text)
                RigheDatecarriera(0).Item("CkFornito") = True
            Else
                'Popola la Datacarriera
                RigaDatecarriera = VbAvvioCarriera.DsArchivi.DateCarriera.NewRow
                RigaDatecarriera.Item("CodiceLavoratore") = VbAvvioCarriera.C_Anagrafe.CodiceDipende
                RigaDatecarriera.Item("Datacorrente") = CDate(MtxtDataConseguimentoTitoloElementare.Text)
                RigaDatecarriera.Item("CodiceMOtivazione") = 171
                RigaDatecarriera.Item("CkFornito") = True
                '*********************************************
                VbAvvioCarriera.DsArchivi.DateCarriera.Rows.Add(RigaDatecarriera)
            End If

        Catch Eccezione As InvalidCastException
            Msg = "Errore in savataggio"
            TipoMsg = 0
            Call VbAvvioCarriera.MsgBar(Msg, TipoMsg)
        Catch ex As Exception
            MostraErrore(ex, "Salva Data")
        End Try

        ' The same steps repeat for code 172, the superior title, using the Media box.
        RigheDatecarriera = VbAvvioCarriera.DsArchivi.DateCarriera.Select("CodiceLavoratore ='" & VbAvvioCarriera.C_Anagrafe.CodiceDipende & "' and CodiceMOtivazione = '172'")
        Try
            VbAvvioCarriera.C_Anagrafe.Carriera.DataInizioPossessoTitoloSuperiore = CDate(MtxtDataConseguimentoTitoloMedia.Text)
            If RigheDatecarriera.Length > 0 Then
                RigheDatecarriera(0).Item("Datacorrente") = CDate(MtxtDataConseguimentoTitoloMedia.Text)
                RigheDatecarriera(0).Item("CkFornito") = True
            Else
                'Popola la Datacarriera
                RigaDatecarriera = VbAvvioCarriera.DsArchivi.DateCarriera.NewRow
                RigaDatecarriera.Item("CodiceLavoratore") = VbAvvioCarriera.C_Anagrafe.CodiceDipende
                RigaDatecarriera.Item("Datacorrente") = CDate(MtxtDataConseguimentoTitoloMedia.Text)
                RigaDatecarriera.Item("CodiceMOtivazione") = 172
                RigaDatecarriera.Item("CkFornito") = True
                '*********************************************
                VbAvvioCarriera.DsArchivi.DateCarriera.Rows.Add(RigaDatecarriera)
            End If

        Catch Eccezione As InvalidCastException
            Msg = "Errore in savataggio"
            TipoMsg = 0
            Call VbAvvioCarriera.MsgBar(Msg, TipoMsg)
        Catch ex As Exception
            MostraErrore(ex, "Salva Data")
        End Try

        Try
            ' The update runs even if one or both conversions above failed, so any title that did
            ' convert is still written. On success `MsgBar` is called with an empty message.
            VbAvvioCarriera.CnArcDip.Open()
            VbAvvioCarriera.DaDateCarriera.Update(VbAvvioCarriera.DsArchivi, "DateCarriera")
            VbAvvioCarriera.DsArchivi.DateCarriera.AcceptChanges()
            Msg = ""
            TipoMsg = 0
            Call VbAvvioCarriera.MsgBar(Msg, TipoMsg)
        Catch ex As Exception
            MostraErrore(ex, "Salva Data")
        Finally
            VbAvvioCarriera.CnArcDip.Close()
        End Try
    End Sub
End Class
