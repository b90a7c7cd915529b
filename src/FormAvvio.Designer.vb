<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAvvio
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CmdEsci = New System.Windows.Forms.Button()
        Me.CmdAvanti = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EtiNotifica = New System.Windows.Forms.Label()
        Me.EtiAutore = New System.Windows.Forms.Label()
        Me.EtiVersione = New System.Windows.Forms.Label()
        Me.EtiDataScadenza = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'CmdEsci
        '
        Me.CmdEsci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdEsci.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdEsci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdEsci.Location = New System.Drawing.Point(350, 376)
        Me.CmdEsci.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdEsci.Name = "CmdEsci"
        Me.CmdEsci.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdEsci.Size = New System.Drawing.Size(128, 44)
        Me.CmdEsci.TabIndex = 10
        Me.CmdEsci.Text = "&Esci"
        Me.CmdEsci.UseVisualStyleBackColor = False
        '
        'CmdAvanti
        '
        Me.CmdAvanti.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAvanti.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdAvanti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdAvanti.Location = New System.Drawing.Point(485, 374)
        Me.CmdAvanti.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdAvanti.Name = "CmdAvanti"
        Me.CmdAvanti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdAvanti.Size = New System.Drawing.Size(128, 46)
        Me.CmdAvanti.TabIndex = 6
        Me.CmdAvanti.Text = "&Avanti"
        Me.CmdAvanti.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(380, 36)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Programma Calcolo Carriera Docenti Religione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiNotifica
        '
        Me.EtiNotifica.BackColor = System.Drawing.Color.White
        Me.EtiNotifica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiNotifica.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiNotifica.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiNotifica.ForeColor = System.Drawing.Color.Black
        Me.EtiNotifica.Location = New System.Drawing.Point(6, 64)
        Me.EtiNotifica.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiNotifica.Name = "EtiNotifica"
        Me.EtiNotifica.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiNotifica.Size = New System.Drawing.Size(630, 255)
        Me.EtiNotifica.TabIndex = 9
        Me.EtiNotifica.Text = "pippo"
        Me.EtiNotifica.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAutore
        '
        Me.EtiAutore.BackColor = System.Drawing.Color.White
        Me.EtiAutore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAutore.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiAutore.ForeColor = System.Drawing.Color.Black
        Me.EtiAutore.Location = New System.Drawing.Point(6, 328)
        Me.EtiAutore.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiAutore.Name = "EtiAutore"
        Me.EtiAutore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiAutore.Size = New System.Drawing.Size(272, 32)
        Me.EtiAutore.TabIndex = 8
        Me.EtiAutore.Text = "Autore:   prof.  Mario Rossi  - Valverde"
        Me.EtiAutore.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiVersione
        '
        Me.EtiVersione.BackColor = System.Drawing.Color.White
        Me.EtiVersione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiVersione.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiVersione.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EtiVersione.Location = New System.Drawing.Point(330, 328)
        Me.EtiVersione.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiVersione.Name = "EtiVersione"
        Me.EtiVersione.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiVersione.Size = New System.Drawing.Size(306, 32)
        Me.EtiVersione.TabIndex = 7
        Me.EtiVersione.Text = "Versione n° 01.09 .2016"
        Me.EtiVersione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDataScadenza
        '
        Me.EtiDataScadenza.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EtiDataScadenza.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EtiDataScadenza.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiDataScadenza.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataScadenza.ForeColor = System.Drawing.Color.Black
        Me.EtiDataScadenza.Location = New System.Drawing.Point(497, 20)
        Me.EtiDataScadenza.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.EtiDataScadenza.Name = "EtiDataScadenza"
        Me.EtiDataScadenza.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiDataScadenza.Size = New System.Drawing.Size(139, 36)
        Me.EtiDataScadenza.TabIndex = 12
        Me.EtiDataScadenza.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(422, 29)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "scadenza"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FormAvvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(644, 432)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.EtiDataScadenza)
        Me.Controls.Add(Me.CmdEsci)
        Me.Controls.Add(Me.CmdAvanti)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.EtiNotifica)
        Me.Controls.Add(Me.EtiAutore)
        Me.Controls.Add(Me.EtiVersione)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormAvvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Avvio"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents CmdEsci As System.Windows.Forms.Button
    Public WithEvents CmdAvanti As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents EtiNotifica As System.Windows.Forms.Label
    Public WithEvents EtiAutore As System.Windows.Forms.Label
    Public WithEvents EtiVersione As System.Windows.Forms.Label
    Public WithEvents EtiDataScadenza As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
End Class
