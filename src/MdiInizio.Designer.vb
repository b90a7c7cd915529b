<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MdiInizio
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
    'Non modificarla mai utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuPrincipale = New System.Windows.Forms.MenuStrip()
        Me.MnuArchivio = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuScegli = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSalva = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSalvaConNome = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSeparatore1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuBackupXls = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuBackupXml = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRipristina = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuTabelle = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuSeparatore2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MnuEsci = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuPreruolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuServiziPreruolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRiepilogoPreruolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDatiUtili = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCarriera = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDataRicostruzione = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuDataTitolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuScatti = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCarrieraPreruolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRicostruzione = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuServiziRuolo = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuStipendi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuRiepilogoStipendi = New System.Windows.Forms.ToolStripMenuItem()
        Me.MnuCalcolaStipendi = New System.Windows.Forms.ToolStripMenuItem()
        Me.PnlFlag = New System.Windows.Forms.Panel()
        Me.CkFlagPreruolo = New System.Windows.Forms.CheckBox()
        Me.CkFlagRicostruzioneCarriera = New System.Windows.Forms.CheckBox()
        Me.CkFlagScattiBiennali = New System.Windows.Forms.CheckBox()
        Me.ProgressCalcola = New System.Windows.Forms.ProgressBar()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.Messaggio = New System.Windows.Forms.StatusBarPanel()
        Me.Informazioni = New System.Windows.Forms.StatusBarPanel()
        Me.Codice = New System.Windows.Forms.StatusBarPanel()
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.MenuPrincipale.SuspendLayout()
        Me.PnlFlag.SuspendLayout()
        CType(Me.Messaggio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Informazioni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuPrincipale
        '
        Me.MenuPrincipale.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuArchivio, Me.MnuPreruolo, Me.MnuCarriera, Me.MnuStipendi})
        Me.MenuPrincipale.Location = New System.Drawing.Point(0, 0)
        Me.MenuPrincipale.Name = "MenuPrincipale"
        Me.MenuPrincipale.Size = New System.Drawing.Size(1000, 24)
        Me.MenuPrincipale.TabIndex = 0
        '
        'MnuArchivio
        '
        Me.MnuArchivio.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuScegli, Me.MnuSalva, Me.MnuSalvaConNome, Me.MnuSeparatore1, Me.MnuBackupXls, Me.MnuBackupXml, Me.MnuRipristina, Me.MnuTabelle, Me.MnuSeparatore2, Me.MnuEsci})
        Me.MnuArchivio.Name = "MnuArchivio"
        Me.MnuArchivio.Text = "&Archivio"
        '
        'MnuScegli
        '
        Me.MnuScegli.Name = "MnuScegli"
        Me.MnuScegli.Text = "&Scegli docente"
        '
        'MnuSalva
        '
        Me.MnuSalva.Name = "MnuSalva"
        Me.MnuSalva.Text = "S&alva docente"
        '
        'MnuSalvaConNome
        '
        Me.MnuSalvaConNome.Name = "MnuSalvaConNome"
        Me.MnuSalvaConNome.Text = "Salva con &nome..."
        '
        'MnuBackupXls
        '
        Me.MnuBackupXls.Name = "MnuBackupXls"
        Me.MnuBackupXls.Text = "&Backup archivi in XLS"
        '
        'MnuBackupXml
        '
        Me.MnuBackupXml.Name = "MnuBackupXml"
        Me.MnuBackupXml.Text = "Backup archivi in X&ML"
        '
        'MnuRipristina
        '
        Me.MnuRipristina.Name = "MnuRipristina"
        Me.MnuRipristina.Text = "&Ripristina da backup..."
        '
        'MnuTabelle
        '
        Me.MnuTabelle.Name = "MnuTabelle"
        Me.MnuTabelle.Text = "&Tabelle archivi"
        '
        'MnuEsci
        '
        Me.MnuEsci.Name = "MnuEsci"
        Me.MnuEsci.Text = "&Esci"
        '
        'MnuPreruolo
        '
        Me.MnuPreruolo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuServiziPreruolo, Me.MnuRiepilogoPreruolo, Me.MnuDatiUtili})
        Me.MnuPreruolo.Name = "MnuPreruolo"
        Me.MnuPreruolo.Text = "&Preruolo"
        '
        'MnuServiziPreruolo
        '
        Me.MnuServiziPreruolo.Name = "MnuServiziPreruolo"
        Me.MnuServiziPreruolo.Text = "&Servizi preruolo"
        '
        'MnuRiepilogoPreruolo
        '
        Me.MnuRiepilogoPreruolo.Name = "MnuRiepilogoPreruolo"
        Me.MnuRiepilogoPreruolo.Text = "&Riepilogo servizi preruolo"
        '
        'MnuDatiUtili
        '
        Me.MnuDatiUtili.Name = "MnuDatiUtili"
        Me.MnuDatiUtili.Text = "&Dati utili preruolo"
        '
        'MnuCarriera
        '
        Me.MnuCarriera.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuDataRicostruzione, Me.MnuDataTitolo, Me.MnuScatti, Me.MnuCarrieraPreruolo, Me.MnuRicostruzione, Me.MnuServiziRuolo})
        Me.MnuCarriera.Name = "MnuCarriera"
        Me.MnuCarriera.Text = "&Carriera"
        '
        'MnuDataRicostruzione
        '
        Me.MnuDataRicostruzione.Name = "MnuDataRicostruzione"
        Me.MnuDataRicostruzione.Text = "Data &richiesta ricostruzione"
        '
        'MnuDataTitolo
        '
        Me.MnuDataTitolo.Name = "MnuDataTitolo"
        Me.MnuDataTitolo.Text = "Date &titoli di studio"
        '
        'MnuScatti
        '
        Me.MnuScatti.Name = "MnuScatti"
        Me.MnuScatti.Text = "&Scatti biennali preruolo"
        '
        'MnuCarrieraPreruolo
        '
        Me.MnuCarrieraPreruolo.Name = "MnuCarrieraPreruolo"
        Me.MnuCarrieraPreruolo.Text = "&Carriera preruolo completa"
        '
        'MnuRicostruzione
        '
        Me.MnuRicostruzione.Name = "MnuRicostruzione"
        Me.MnuRicostruzione.Text = "Ricostruzione &carriera"
        '
        'MnuServiziRuolo
        '
        Me.MnuServiziRuolo.Name = "MnuServiziRuolo"
        Me.MnuServiziRuolo.Text = "Servizi di r&uolo"
        '
        'MnuStipendi
        '
        Me.MnuStipendi.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuRiepilogoStipendi, Me.MnuCalcolaStipendi})
        Me.MnuStipendi.Name = "MnuStipendi"
        Me.MnuStipendi.Text = "&Stipendi"
        '
        'MnuRiepilogoStipendi
        '
        Me.MnuRiepilogoStipendi.Name = "MnuRiepilogoStipendi"
        Me.MnuRiepilogoStipendi.Text = "&Riepilogo stipendi"
        '
        'MnuCalcolaStipendi
        '
        Me.MnuCalcolaStipendi.Name = "MnuCalcolaStipendi"
        Me.MnuCalcolaStipendi.Text = "&Calcola stipendi"
        '
        'PnlFlag
        '
        Me.PnlFlag.BackColor = System.Drawing.Color.LightSeaGreen
        Me.PnlFlag.Controls.Add(Me.CkFlagPreruolo)
        Me.PnlFlag.Controls.Add(Me.CkFlagRicostruzioneCarriera)
        Me.PnlFlag.Controls.Add(Me.CkFlagScattiBiennali)
        Me.PnlFlag.Controls.Add(Me.ProgressCalcola)
        Me.PnlFlag.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PnlFlag.Name = "PnlFlag"
        Me.PnlFlag.Size = New System.Drawing.Size(1000, 30)
        Me.PnlFlag.TabIndex = 1
        '
        'CkFlagPreruolo
        '
        Me.CkFlagPreruolo.AutoCheck = False
        Me.CkFlagPreruolo.Location = New System.Drawing.Point(12, 5)
        Me.CkFlagPreruolo.Name = "CkFlagPreruolo"
        Me.CkFlagPreruolo.Size = New System.Drawing.Size(150, 20)
        Me.CkFlagPreruolo.TabIndex = 0
        Me.CkFlagPreruolo.Text = "Calcolo preruolo"
        '
        'CkFlagRicostruzioneCarriera
        '
        Me.CkFlagRicostruzioneCarriera.AutoCheck = False
        Me.CkFlagRicostruzioneCarriera.Location = New System.Drawing.Point(170, 5)
        Me.CkFlagRicostruzioneCarriera.Name = "CkFlagRicostruzioneCarriera"
        Me.CkFlagRicostruzioneCarriera.Size = New System.Drawing.Size(190, 20)
        Me.CkFlagRicostruzioneCarriera.TabIndex = 1
        Me.CkFlagRicostruzioneCarriera.Text = "Ricostruzione carriera"
        '
        'CkFlagScattiBiennali
        '
        Me.CkFlagScattiBiennali.AutoCheck = False
        Me.CkFlagScattiBiennali.Location = New System.Drawing.Point(370, 5)
        Me.CkFlagScattiBiennali.Name = "CkFlagScattiBiennali"
        Me.CkFlagScattiBiennali.Size = New System.Drawing.Size(150, 20)
        Me.CkFlagScattiBiennali.TabIndex = 2
        Me.CkFlagScattiBiennali.Text = "Scatti biennali"
        '
        'ProgressCalcola
        '
        Me.ProgressCalcola.Location = New System.Drawing.Point(540, 5)
        Me.ProgressCalcola.Name = "ProgressCalcola"
        Me.ProgressCalcola.Size = New System.Drawing.Size(300, 20)
        Me.ProgressCalcola.TabIndex = 3
        '
        'BarraStato
        '
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Messaggio, Me.Informazioni, Me.Codice})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(1000, 22)
        Me.BarraStato.TabIndex = 2
        '
        'Messaggio
        '
        Me.Messaggio.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Messaggio.Name = "Messaggio"
        Me.Messaggio.Text = "Pronto"
        Me.Messaggio.Width = 600
        '
        'Informazioni
        '
        Me.Informazioni.Name = "Informazioni"
        Me.Informazioni.Text = "Docente"
        Me.Informazioni.Width = 80
        '
        'Codice
        '
        Me.Codice.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Codice.Name = "Codice"
        Me.Codice.Width = 150
        '
        'StampaTabella
        '
        Me.StampaTabella.DocumentName = "Stampa Tabella"
        '
        'MdiInizio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.PnlFlag)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.MenuPrincipale)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuPrincipale
        Me.Name = "MdiInizio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CarDocRel - Ricostruzione carriera docenti di religione"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuPrincipale.ResumeLayout(False)
        Me.MenuPrincipale.PerformLayout()
        Me.PnlFlag.ResumeLayout(False)
        CType(Me.Messaggio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Informazioni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuPrincipale As System.Windows.Forms.MenuStrip
    Friend WithEvents MnuArchivio As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuScegli As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSalva As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSalvaConNome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSeparatore1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuBackupXls As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuBackupXml As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRipristina As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuTabelle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuSeparatore2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnuEsci As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuPreruolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuServiziPreruolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRiepilogoPreruolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDatiUtili As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuCarriera As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDataRicostruzione As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuDataTitolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuScatti As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuCarrieraPreruolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRicostruzione As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuServiziRuolo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuStipendi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuRiepilogoStipendi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnuCalcolaStipendi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PnlFlag As System.Windows.Forms.Panel
    Public WithEvents CkFlagPreruolo As System.Windows.Forms.CheckBox
    Public WithEvents CkFlagRicostruzioneCarriera As System.Windows.Forms.CheckBox
    Public WithEvents CkFlagScattiBiennali As System.Windows.Forms.CheckBox
    Public WithEvents ProgressCalcola As System.Windows.Forms.ProgressBar
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Friend WithEvents Messaggio As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Informazioni As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Codice As System.Windows.Forms.StatusBarPanel
    Public WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
End Class
