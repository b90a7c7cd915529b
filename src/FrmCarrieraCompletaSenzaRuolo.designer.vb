<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCarrieraCompletaSenzaRuolo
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle2 = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CkFlagScattiBiennali = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MtxtDataRichiestaRicostruzioneCarriera = New System.Windows.Forms.MaskedTextBox()
        Me.EtiAnniPreruolo = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.EtiDataRicostruzioneCarriera = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CkFlagRicostruzioneCarriera = New System.Windows.Forms.CheckBox()
        Me.CkFlagPreruolo = New System.Windows.Forms.CheckBox()
        Me.GrdCarriera = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScattoStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreFatte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreAggiuntive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.DatoErrore = New System.Windows.Forms.StatusBarPanel()
        Me.Tipo = New System.Windows.Forms.StatusBarPanel()
        Me.Quota = New System.Windows.Forms.StatusBarPanel()
        Me.Codice_Trasformazione = New System.Windows.Forms.StatusBarPanel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(910, 30)
        Me.Panel1.TabIndex = 60
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(110, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(110, 26)
        Me.CmdCalcola.TabIndex = 5
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(0, 0)
        Me.CmdStampa.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(110, 26)
        Me.CmdStampa.TabIndex = 2
        Me.CmdStampa.Text = "Stampa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(796, 0)
        Me.CmdChiudi.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(110, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel2.Controls.Add(Me.CkFlagScattiBiennali)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.MtxtDataRichiestaRicostruzioneCarriera)
        Me.Panel2.Controls.Add(Me.EtiAnniPreruolo)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.EtiDataRicostruzioneCarriera)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.CkFlagRicostruzioneCarriera)
        Me.Panel2.Controls.Add(Me.CkFlagPreruolo)
        Me.Panel2.Location = New System.Drawing.Point(6, 49)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(899, 78)
        Me.Panel2.TabIndex = 63
        '
        'CkFlagScattiBiennali
        '
        Me.CkFlagScattiBiennali.AutoSize = True
        Me.CkFlagScattiBiennali.Location = New System.Drawing.Point(320, 16)
        Me.CkFlagScattiBiennali.Name = "CkFlagScattiBiennali"
        Me.CkFlagScattiBiennali.Size = New System.Drawing.Size(111, 20)
        Me.CkFlagScattiBiennali.TabIndex = 121
        Me.CkFlagScattiBiennali.Text = "Scatti Biennali"
        Me.CkFlagScattiBiennali.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(441, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(217, 22)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "Data Richiesta Ricostruzione"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtDataRichiestaRicostruzioneCarriera
        '
        Me.MtxtDataRichiestaRicostruzioneCarriera.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataRichiestaRicostruzioneCarriera.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataRichiestaRicostruzioneCarriera.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.MtxtDataRichiestaRicostruzioneCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataRichiestaRicostruzioneCarriera.ForeColor = System.Drawing.Color.White
        Me.MtxtDataRichiestaRicostruzioneCarriera.Location = New System.Drawing.Point(677, 41)
        Me.MtxtDataRichiestaRicostruzioneCarriera.Mask = "00/00/0000"
        Me.MtxtDataRichiestaRicostruzioneCarriera.Name = "MtxtDataRichiestaRicostruzioneCarriera"
        Me.MtxtDataRichiestaRicostruzioneCarriera.Size = New System.Drawing.Size(103, 22)
        Me.MtxtDataRichiestaRicostruzioneCarriera.TabIndex = 119
        Me.MtxtDataRichiestaRicostruzioneCarriera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataRichiestaRicostruzioneCarriera.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataRichiestaRicostruzioneCarriera.ValidatingType = GetType(Date)
        '
        'EtiAnniPreruolo
        '
        Me.EtiAnniPreruolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPreruolo.Location = New System.Drawing.Point(677, 16)
        Me.EtiAnniPreruolo.Name = "EtiAnniPreruolo"
        Me.EtiAnniPreruolo.Size = New System.Drawing.Size(62, 20)
        Me.EtiAnniPreruolo.TabIndex = 6
        Me.EtiAnniPreruolo.Text = "Data"
        Me.EtiAnniPreruolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(441, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(217, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Anni Preruolo Validi"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataRicostruzioneCarriera
        '
        Me.EtiDataRicostruzioneCarriera.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataRicostruzioneCarriera.Location = New System.Drawing.Point(786, 42)
        Me.EtiDataRicostruzioneCarriera.Name = "EtiDataRicostruzioneCarriera"
        Me.EtiDataRicostruzioneCarriera.Size = New System.Drawing.Size(106, 20)
        Me.EtiDataRicostruzioneCarriera.TabIndex = 4
        Me.EtiDataRicostruzioneCarriera.Text = "Data"
        Me.EtiDataRicostruzioneCarriera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 38)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Indicare Il tipo Di calcolo"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkFlagRicostruzioneCarriera
        '
        Me.CkFlagRicostruzioneCarriera.AutoSize = True
        Me.CkFlagRicostruzioneCarriera.Location = New System.Drawing.Point(231, 42)
        Me.CkFlagRicostruzioneCarriera.Name = "CkFlagRicostruzioneCarriera"
        Me.CkFlagRicostruzioneCarriera.Size = New System.Drawing.Size(159, 20)
        Me.CkFlagRicostruzioneCarriera.TabIndex = 1
        Me.CkFlagRicostruzioneCarriera.Text = "RicostruzioneCarriera "
        Me.CkFlagRicostruzioneCarriera.UseVisualStyleBackColor = True
        '
        'CkFlagPreruolo
        '
        Me.CkFlagPreruolo.AutoSize = True
        Me.CkFlagPreruolo.Location = New System.Drawing.Point(231, 16)
        Me.CkFlagPreruolo.Name = "CkFlagPreruolo"
        Me.CkFlagPreruolo.Size = New System.Drawing.Size(78, 20)
        Me.CkFlagPreruolo.TabIndex = 0
        Me.CkFlagPreruolo.Text = "Preruolo"
        Me.CkFlagPreruolo.UseVisualStyleBackColor = True
        '
        'GrdCarriera
        '
        Me.GrdCarriera.AllowUserToAddRows = False
        Me.GrdCarriera.AllowUserToDeleteRows = False
        Me.GrdCarriera.AllowUserToResizeColumns = False
        Me.GrdCarriera.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GrdCarriera.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdCarriera.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdCarriera.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdCarriera.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCarriera.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.GrdCarriera.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCarriera.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataCorrente, Me.C_Motivazione, Me.NomeClasseStip, Me.ScattoStip, Me.NomeMansione, Me.AnniGiuridici, Me.MesiGiuridici, Me.AnniEconomici, Me.MesiEconomici, Me.OreFatte, Me.OreAggiuntive})
        Me.GrdCarriera.Cursor = System.Windows.Forms.Cursors.Default
        Me.GrdCarriera.Location = New System.Drawing.Point(5, 134)
        Me.GrdCarriera.Name = "GrdCarriera"
        Me.GrdCarriera.RowHeadersVisible = False
        Me.GrdCarriera.RowHeadersWidth = 20
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCarriera.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdCarriera.Size = New System.Drawing.Size(900, 439)
        Me.GrdCarriera.TabIndex = 64
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.CodiceMotivazione.DefaultCellStyle = DataGridViewCellStyle4
        Me.CodiceMotivazione.HeaderText = "Mot"
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.Width = 40
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataCorrente"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataCorrente.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataCorrente.HeaderText = "Data"
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.Width = 85
        '
        'C_Motivazione
        '
        Me.C_Motivazione.DataPropertyName = "C_Motivazione"
        Me.C_Motivazione.HeaderText = "Motivazione"
        Me.C_Motivazione.Name = "C_Motivazione"
        Me.C_Motivazione.Width = 200
        '
        'NomeClasseStip
        '
        Me.NomeClasseStip.DataPropertyName = "NomeClasseStip"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.NomeClasseStip.DefaultCellStyle = DataGridViewCellStyle6
        Me.NomeClasseStip.HeaderText = "Classe Stip."
        Me.NomeClasseStip.Name = "NomeClasseStip"
        Me.NomeClasseStip.Width = 60
        '
        'ScattoStip
        '
        Me.ScattoStip.DataPropertyName = "ScattoStip"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ScattoStip.DefaultCellStyle = DataGridViewCellStyle7
        Me.ScattoStip.HeaderText = "Pos. Stip"
        Me.ScattoStip.Name = "ScattoStip"
        Me.ScattoStip.Width = 35
        '
        'NomeMansione
        '
        Me.NomeMansione.DataPropertyName = "C_MansioneStipendio"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.NomeMansione.DefaultCellStyle = DataGridViewCellStyle8
        Me.NomeMansione.HeaderText = "Mansione"
        Me.NomeMansione.Name = "NomeMansione"
        Me.NomeMansione.Width = 200
        '
        'AnniGiuridici
        '
        Me.AnniGiuridici.DataPropertyName = "AnniGiuridici"
        Me.AnniGiuridici.HeaderText = "Anni Giur."
        Me.AnniGiuridici.Name = "AnniGiuridici"
        Me.AnniGiuridici.Width = 40
        '
        'MesiGiuridici
        '
        Me.MesiGiuridici.DataPropertyName = "MesiGiuridici"
        Me.MesiGiuridici.HeaderText = "Mesi Giuri."
        Me.MesiGiuridici.Name = "MesiGiuridici"
        Me.MesiGiuridici.Width = 40
        '
        'AnniEconomici
        '
        Me.AnniEconomici.DataPropertyName = "AnniEconomici"
        Me.AnniEconomici.HeaderText = "Anni Econ."
        Me.AnniEconomici.Name = "AnniEconomici"
        Me.AnniEconomici.Width = 40
        '
        'MesiEconomici
        '
        Me.MesiEconomici.DataPropertyName = "MesiEconomici"
        Me.MesiEconomici.HeaderText = "Mesi Econ."
        Me.MesiEconomici.Name = "MesiEconomici"
        Me.MesiEconomici.Width = 40
        '
        'OreFatte
        '
        Me.OreFatte.DataPropertyName = "OreFatte"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OreFatte.DefaultCellStyle = DataGridViewCellStyle9
        Me.OreFatte.HeaderText = "Ore Fatte"
        Me.OreFatte.Name = "OreFatte"
        Me.OreFatte.Width = 45
        '
        'OreAggiuntive
        '
        Me.OreAggiuntive.DataPropertyName = "OreAggiuntive"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N0"
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.OreAggiuntive.DefaultCellStyle = DataGridViewCellStyle10
        Me.OreAggiuntive.HeaderText = "Ore Agg."
        Me.OreAggiuntive.MaxInputLength = 5
        Me.OreAggiuntive.Name = "OreAggiuntive"
        Me.OreAggiuntive.Width = 40
        '
        'BarraStato
        '
        Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraStato.Location = New System.Drawing.Point(0, 580)
        Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.DatoErrore, Me.Tipo, Me.Quota, Me.Codice_Trasformazione})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(910, 22)
        Me.BarraStato.SizingGrip = False
        Me.BarraStato.TabIndex = 65
        '
        'DatoErrore
        '
        Me.DatoErrore.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.DatoErrore.Name = "DatoErrore"
        Me.DatoErrore.Text = "Pronto"
        Me.DatoErrore.Width = 600
        '
        'Tipo
        '
        Me.Tipo.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tipo.Name = "Tipo"
        Me.Tipo.Style = System.Windows.Forms.StatusBarPanelStyle.OwnerDraw
        Me.Tipo.Width = 50
        '
        'Quota
        '
        Me.Quota.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Quota.Name = "Quota"
        Me.Quota.Width = 50
        '
        'Codice_Trasformazione
        '
        Me.Codice_Trasformazione.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.Codice_Trasformazione.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.Codice_Trasformazione.Name = "Codice_Trasformazione"
        '
        'FrmCarrieraCompletaSenzaRuolo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 602)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.GrdCarriera)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmCarrieraCompletaSenzaRuolo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carriera Preruolo"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CkFlagRicostruzioneCarriera As System.Windows.Forms.CheckBox
    Friend WithEvents CkFlagPreruolo As System.Windows.Forms.CheckBox
    Friend WithEvents EtiDataRicostruzioneCarriera As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents GrdCarriera As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPreruolo As System.Windows.Forms.Label
    Friend WithEvents MtxtDataRichiestaRicostruzioneCarriera As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataCorrente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Motivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeClasseStip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ScattoStip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreFatte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreAggiuntive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CkFlagScattiBiennali As System.Windows.Forms.CheckBox
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Public WithEvents DatoErrore As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Tipo As System.Windows.Forms.StatusBarPanel
    Public WithEvents Quota As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Codice_Trasformazione As System.Windows.Forms.StatusBarPanel
End Class
