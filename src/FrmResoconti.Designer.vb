Partial Class FrmResoconti
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim dataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPreruolo = New System.Windows.Forms.TabControl()
        Me.TabPreruoloReligione = New System.Windows.Forms.TabPage()
        Me.CkFiltraPerAnno = New System.Windows.Forms.CheckBox()
        Me.EtiAnnoScolastico = New System.Windows.Forms.Label()
        Me.EtiDataFineAnno = New System.Windows.Forms.Label()
        Me.EtiDataInizioAnno = New System.Windows.Forms.Label()
        Me.CmbAnnoScolastico = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GrdServiziPreruoloReligione = New System.Windows.Forms.DataGridView()
        Me.TipoScuola = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrarioSvolto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Nomina = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RagioniStrutturali = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PossessoTitolo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Anni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giorni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPeriodi = New System.Windows.Forms.TabPage()
        Me.GrdAnniPreruoloReligione = New System.Windows.Forms.DataGridView()
        Me.AnnoScolastico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabAnni = New System.Windows.Forms.TabPage()
        Me.GrdTotaleAnniPreruoloReligione = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TabCarriera = New System.Windows.Forms.TabPage()
        Me.GrdCarriera = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ScattoStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreFatte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreAggiuntive = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabStipendio = New System.Windows.Forms.TabPage()
        Me.EtiAnnoCalcoloStipendio = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.EtiSipendioNetto = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.EtiStipIrpefRegionale = New System.Windows.Forms.Label()
        Me.EtiIrpefSuStip = New System.Windows.Forms.Label()
        Me.EtiStipDetFigli = New System.Windows.Forms.Label()
        Me.EtiStipDetAltri = New System.Windows.Forms.Label()
        Me.EtiStipDetLavDip = New System.Windows.Forms.Label()
        Me.EtiStipDetConiuge = New System.Windows.Forms.Label()
        Me.EtiStipImponibileIrpef = New System.Windows.Forms.Label()
        Me.EtiDeduzioneBase = New System.Windows.Forms.Label()
        Me.EtiDeduzioniFamiliari = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.EtiTotRitStip = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni10 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiImpRiduzioni02 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni10 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiSuRiduzioni02 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni10 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiDiRiduzioni02 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni09 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni10 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni07 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni08 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni05 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni06 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni03 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni04 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni01 = New System.Windows.Forms.Label()
        Me.EtiTipoRiduzioni02 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.EtiTotaleImpStipendio = New System.Windows.Forms.Label()
        Me.Imp07 = New System.Windows.Forms.Label()
        Me.EtiStipImpTredicesima = New System.Windows.Forms.Label()
        Me.EtiAdpersonam = New System.Windows.Forms.Label()
        Me.Imp06 = New System.Windows.Forms.Label()
        Me.EtiAumentoContratto = New System.Windows.Forms.Label()
        Me.EtiOreAggiuntive = New System.Windows.Forms.Label()
        Me.EtiRetribuzioneProfessionale = New System.Windows.Forms.Label()
        Me.EtiVacanzaContratto = New System.Windows.Forms.Label()
        Me.EtiStipendioBase = New System.Windows.Forms.Label()
        Me.EtiContingenzaBase = New System.Windows.Forms.Label()
        Me.EtiImp07 = New System.Windows.Forms.Label()
        Me.EtiImp08 = New System.Windows.Forms.Label()
        Me.EtiImp05 = New System.Windows.Forms.Label()
        Me.EtiImp06 = New System.Windows.Forms.Label()
        Me.EtiImp03 = New System.Windows.Forms.Label()
        Me.Eti001 = New System.Windows.Forms.Label()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.EtiImp02 = New System.Windows.Forms.Label()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TabPreruolo.SuspendLayout()
        Me.TabPreruoloReligione.SuspendLayout()
        CType(Me.GrdServiziPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPeriodi.SuspendLayout()
        CType(Me.GrdAnniPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabAnni.SuspendLayout()
        CType(Me.GrdTotaleAnniPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCarriera.SuspendLayout()
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabStipendio.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(217, 22)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Dati Preruolo Religione"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPreruolo
        '
        Me.TabPreruolo.Controls.Add(Me.TabPreruoloReligione)
        Me.TabPreruolo.Controls.Add(Me.TabPeriodi)
        Me.TabPreruolo.Controls.Add(Me.TabAnni)
        Me.TabPreruolo.Controls.Add(Me.TabCarriera)
        Me.TabPreruolo.Controls.Add(Me.TabStipendio)
        Me.TabPreruolo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPreruolo.HotTrack = True
        Me.TabPreruolo.ItemSize = New System.Drawing.Size(100, 21)
        Me.TabPreruolo.Location = New System.Drawing.Point(0, 0)
        Me.TabPreruolo.Name = "TabPreruolo"
        Me.TabPreruolo.Padding = New System.Drawing.Point(30, 3)
        Me.TabPreruolo.SelectedIndex = 0
        Me.TabPreruolo.Size = New System.Drawing.Size(900, 362)
        Me.TabPreruolo.TabIndex = 1
        '
        'TabPreruoloReligione
        '
        Me.TabPreruoloReligione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPreruoloReligione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPreruoloReligione.Controls.Add(Me.CkFiltraPerAnno)
        Me.TabPreruoloReligione.Controls.Add(Me.EtiAnnoScolastico)
        Me.TabPreruoloReligione.Controls.Add(Me.EtiDataFineAnno)
        Me.TabPreruoloReligione.Controls.Add(Me.EtiDataInizioAnno)
        Me.TabPreruoloReligione.Controls.Add(Me.CmbAnnoScolastico)
        Me.TabPreruoloReligione.Controls.Add(Me.Label7)
        Me.TabPreruoloReligione.Controls.Add(Me.GrdServiziPreruoloReligione)
        Me.TabPreruoloReligione.Controls.Add(Me.Label1)
        Me.TabPreruoloReligione.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPreruoloReligione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPreruoloReligione.Location = New System.Drawing.Point(4, 25)
        Me.TabPreruoloReligione.Name = "TabPreruoloReligione"
        Me.TabPreruoloReligione.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPreruoloReligione.Size = New System.Drawing.Size(892, 333)
        Me.TabPreruoloReligione.TabIndex = 0
        Me.TabPreruoloReligione.Text = "Servizi Preruolo Religione"
        '
        'CkFiltraPerAnno
        '
        Me.CkFiltraPerAnno.Appearance = System.Windows.Forms.Appearance.Button
        Me.CkFiltraPerAnno.AutoSize = True
        Me.CkFiltraPerAnno.BackColor = System.Drawing.SystemColors.Control
        Me.CkFiltraPerAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkFiltraPerAnno.Location = New System.Drawing.Point(737, 6)
        Me.CkFiltraPerAnno.Name = "CkFiltraPerAnno"
        Me.CkFiltraPerAnno.Size = New System.Drawing.Size(47, 26)
        Me.CkFiltraPerAnno.TabIndex = 153
        Me.CkFiltraPerAnno.Text = "Filtro"
        Me.CkFiltraPerAnno.UseVisualStyleBackColor = False
        '
        'EtiAnnoScolastico
        '
        Me.EtiAnnoScolastico.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnnoScolastico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnnoScolastico.Location = New System.Drawing.Point(788, 8)
        Me.EtiAnnoScolastico.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnnoScolastico.Name = "EtiAnnoScolastico"
        Me.EtiAnnoScolastico.Size = New System.Drawing.Size(97, 22)
        Me.EtiAnnoScolastico.TabIndex = 152
        Me.EtiAnnoScolastico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataFineAnno
        '
        Me.EtiDataFineAnno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataFineAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataFineAnno.Location = New System.Drawing.Point(638, 8)
        Me.EtiDataFineAnno.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataFineAnno.Name = "EtiDataFineAnno"
        Me.EtiDataFineAnno.Size = New System.Drawing.Size(97, 22)
        Me.EtiDataFineAnno.TabIndex = 151
        Me.EtiDataFineAnno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDataInizioAnno
        '
        Me.EtiDataInizioAnno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataInizioAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataInizioAnno.Location = New System.Drawing.Point(539, 8)
        Me.EtiDataInizioAnno.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiDataInizioAnno.Name = "EtiDataInizioAnno"
        Me.EtiDataInizioAnno.Size = New System.Drawing.Size(97, 22)
        Me.EtiDataInizioAnno.TabIndex = 150
        Me.EtiDataInizioAnno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbAnnoScolastico
        '
        Me.CmbAnnoScolastico.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoScolastico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoScolastico.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoScolastico.FormattingEnabled = True
        Me.CmbAnnoScolastico.Location = New System.Drawing.Point(416, 7)
        Me.CmbAnnoScolastico.Name = "CmbAnnoScolastico"
        Me.CmbAnnoScolastico.Size = New System.Drawing.Size(119, 24)
        Me.CmbAnnoScolastico.TabIndex = 148
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(237, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 22)
        Me.Label7.TabIndex = 149
        Me.Label7.Text = "Anno Scolastico"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GrdServiziPreruoloReligione
        '
        Me.GrdServiziPreruoloReligione.AllowUserToAddRows = False
        Me.GrdServiziPreruoloReligione.AllowUserToOrderColumns = True
        dataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdServiziPreruoloReligione.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle1
        Me.GrdServiziPreruoloReligione.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdServiziPreruoloReligione.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        dataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdServiziPreruoloReligione.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle2
        Me.GrdServiziPreruoloReligione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdServiziPreruoloReligione.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TipoScuola, Me.DataInizio, Me.DataFine, Me.OrarioSvolto, Me.C_Nomina, Me.RagioniStrutturali, Me.PossessoTitolo, Me.Anni, Me.Mesi, Me.Giorni})
        Me.GrdServiziPreruoloReligione.Location = New System.Drawing.Point(6, 33)
        Me.GrdServiziPreruoloReligione.MultiSelect = False
        Me.GrdServiziPreruoloReligione.Name = "GrdServiziPreruoloReligione"
        Me.GrdServiziPreruoloReligione.RowHeadersWidth = 20
        Me.GrdServiziPreruoloReligione.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdServiziPreruoloReligione.RowsDefaultCellStyle = dataGridViewCellStyle3
        Me.GrdServiziPreruoloReligione.RowTemplate.Height = 20
        Me.GrdServiziPreruoloReligione.Size = New System.Drawing.Size(884, 291)
        Me.GrdServiziPreruoloReligione.TabIndex = 142
        '
        'TipoScuola
        '
        Me.TipoScuola.DataPropertyName = "C_Scuola"
        Me.TipoScuola.HeaderText = "Tipo Scuola"
        Me.TipoScuola.Name = "TipoScuola"
        Me.TipoScuola.Width = 170
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        dataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle4.Format = "d"
        dataGridViewCellStyle4.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = dataGridViewCellStyle4
        Me.DataInizio.HeaderText = "Data Inizio"
        Me.DataInizio.MaxInputLength = 15
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.ReadOnly = True
        Me.DataInizio.Width = 84
        '
        'DataFine
        '
        Me.DataFine.DataPropertyName = "DataFine"
        dataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle5.Format = "d"
        dataGridViewCellStyle5.NullValue = Nothing
        Me.DataFine.DefaultCellStyle = dataGridViewCellStyle5
        Me.DataFine.HeaderText = "Data Finale"
        Me.DataFine.Name = "DataFine"
        Me.DataFine.Width = 84
        '
        'OrarioSvolto
        '
        Me.OrarioSvolto.DataPropertyName = "OrarioSvolto"
        dataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OrarioSvolto.DefaultCellStyle = dataGridViewCellStyle6
        Me.OrarioSvolto.HeaderText = "Ore Fatte"
        Me.OrarioSvolto.Name = "OrarioSvolto"
        Me.OrarioSvolto.ReadOnly = True
        Me.OrarioSvolto.Width = 42
        '
        'C_Nomina
        '
        Me.C_Nomina.DataPropertyName = "C_Nomina"
        Me.C_Nomina.HeaderText = "Tipo Nomina"
        Me.C_Nomina.MaxInputLength = 200
        Me.C_Nomina.Name = "C_Nomina"
        Me.C_Nomina.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.C_Nomina.Width = 200
        '
        'RagioniStrutturali
        '
        Me.RagioniStrutturali.DataPropertyName = "RagioniStrutturali"
        Me.RagioniStrutturali.HeaderText = "Rag Strut."
        Me.RagioniStrutturali.Name = "RagioniStrutturali"
        Me.RagioniStrutturali.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RagioniStrutturali.Width = 50
        '
        'PossessoTitolo
        '
        Me.PossessoTitolo.DataPropertyName = "PossessoTitolo"
        Me.PossessoTitolo.HeaderText = "Poss. Titolo"
        Me.PossessoTitolo.Name = "PossessoTitolo"
        Me.PossessoTitolo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PossessoTitolo.Width = 50
        '
        'Anni
        '
        Me.Anni.DataPropertyName = "Anni"
        dataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Anni.DefaultCellStyle = dataGridViewCellStyle7
        Me.Anni.HeaderText = "Anni"
        Me.Anni.Name = "Anni"
        Me.Anni.Width = 40
        '
        'Mesi
        '
        Me.Mesi.DataPropertyName = "Mesi"
        dataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Mesi.DefaultCellStyle = dataGridViewCellStyle8
        Me.Mesi.HeaderText = "Mesi"
        Me.Mesi.Name = "Mesi"
        Me.Mesi.Width = 40
        '
        'Giorni
        '
        Me.Giorni.DataPropertyName = "Giorni"
        dataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Giorni.DefaultCellStyle = dataGridViewCellStyle9
        Me.Giorni.HeaderText = "Gior."
        Me.Giorni.Name = "Giorni"
        Me.Giorni.Width = 40
        '
        'TabPeriodi
        '
        Me.TabPeriodi.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabPeriodi.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPeriodi.Controls.Add(Me.GrdAnniPreruoloReligione)
        Me.TabPeriodi.Controls.Add(Me.Label2)
        Me.TabPeriodi.Location = New System.Drawing.Point(4, 25)
        Me.TabPeriodi.Name = "TabPeriodi"
        Me.TabPeriodi.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPeriodi.Size = New System.Drawing.Size(892, 333)
        Me.TabPeriodi.TabIndex = 1
        Me.TabPeriodi.Text = "Preruolo Per Periodi "
        '
        'GrdAnniPreruoloReligione
        '
        Me.GrdAnniPreruoloReligione.AllowUserToAddRows = False
        Me.GrdAnniPreruoloReligione.AllowUserToOrderColumns = True
        dataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdAnniPreruoloReligione.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle10
        Me.GrdAnniPreruoloReligione.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdAnniPreruoloReligione.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        dataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdAnniPreruoloReligione.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle11
        Me.GrdAnniPreruoloReligione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdAnniPreruoloReligione.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AnnoScolastico, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.GrdAnniPreruoloReligione.Location = New System.Drawing.Point(3, 32)
        Me.GrdAnniPreruoloReligione.MultiSelect = False
        Me.GrdAnniPreruoloReligione.Name = "GrdAnniPreruoloReligione"
        Me.GrdAnniPreruoloReligione.RowHeadersWidth = 20
        Me.GrdAnniPreruoloReligione.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdAnniPreruoloReligione.RowsDefaultCellStyle = dataGridViewCellStyle12
        Me.GrdAnniPreruoloReligione.RowTemplate.Height = 20
        Me.GrdAnniPreruoloReligione.Size = New System.Drawing.Size(884, 292)
        Me.GrdAnniPreruoloReligione.TabIndex = 144
        '
        'AnnoScolastico
        '
        Me.AnnoScolastico.DataPropertyName = "C_AnnoScolastico"
        Me.AnnoScolastico.HeaderText = "Anno Scolastico"
        Me.AnnoScolastico.Name = "AnnoScolastico"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DataInizio"
        dataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle13.Format = "d"
        dataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = dataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn2.HeaderText = "Data Inizio"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 84
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DataFine"
        dataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle14.Format = "d"
        dataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = dataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data Finale"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 84
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OrarioSvolto"
        dataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = dataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ore Fatte"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 42
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Giorni"
        dataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = dataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn8.HeaderText = "Gior."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "RagioniStrutturali"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Rag Strut."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "PossessoTitolo"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Poss. Titolo"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.Width = 50
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(4, 7)
        Me.Label2.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(775, 22)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Dati Preruolo Religione"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabAnni
        '
        Me.TabAnni.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabAnni.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabAnni.Controls.Add(Me.GrdTotaleAnniPreruoloReligione)
        Me.TabAnni.Location = New System.Drawing.Point(4, 25)
        Me.TabAnni.Name = "TabAnni"
        Me.TabAnni.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAnni.Size = New System.Drawing.Size(892, 333)
        Me.TabAnni.TabIndex = 2
        Me.TabAnni.Text = "Preruolo Per Anni"
        '
        'GrdTotaleAnniPreruoloReligione
        '
        Me.GrdTotaleAnniPreruoloReligione.AllowUserToAddRows = False
        Me.GrdTotaleAnniPreruoloReligione.AllowUserToOrderColumns = True
        dataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdTotaleAnniPreruoloReligione.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle17
        Me.GrdTotaleAnniPreruoloReligione.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdTotaleAnniPreruoloReligione.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        dataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdTotaleAnniPreruoloReligione.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle18
        Me.GrdTotaleAnniPreruoloReligione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdTotaleAnniPreruoloReligione.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn9, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewCheckBoxColumn4})
        Me.GrdTotaleAnniPreruoloReligione.Location = New System.Drawing.Point(185, 6)
        Me.GrdTotaleAnniPreruoloReligione.MultiSelect = False
        Me.GrdTotaleAnniPreruoloReligione.Name = "GrdTotaleAnniPreruoloReligione"
        Me.GrdTotaleAnniPreruoloReligione.RowHeadersWidth = 20
        Me.GrdTotaleAnniPreruoloReligione.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        dataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdTotaleAnniPreruoloReligione.RowsDefaultCellStyle = dataGridViewCellStyle19
        Me.GrdTotaleAnniPreruoloReligione.RowTemplate.Height = 20
        Me.GrdTotaleAnniPreruoloReligione.Size = New System.Drawing.Size(472, 318)
        Me.GrdTotaleAnniPreruoloReligione.TabIndex = 145
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "C_AnnoScolastico"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Anno Scolastico"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "OrarioSvolto"
        dataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = dataGridViewCellStyle20
        Me.DataGridViewTextBoxColumn7.HeaderText = "Ore Fatte"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 42
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Giorni"
        dataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = dataGridViewCellStyle21
        Me.DataGridViewTextBoxColumn9.HeaderText = "Gior."
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 40
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "RagioniStrutturali"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "Rag Strut."
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn3.Width = 50
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "PossessoTitolo"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "Poss. Titolo"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        Me.DataGridViewCheckBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn4.Width = 50
        '
        'TabCarriera
        '
        Me.TabCarriera.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabCarriera.Controls.Add(Me.GrdCarriera)
        Me.TabCarriera.Controls.Add(Me.Label3)
        Me.TabCarriera.Location = New System.Drawing.Point(4, 25)
        Me.TabCarriera.Name = "TabCarriera"
        Me.TabCarriera.Size = New System.Drawing.Size(892, 333)
        Me.TabCarriera.TabIndex = 3
        Me.TabCarriera.Text = "Carriera"
        '
        'GrdCarriera
        '
        Me.GrdCarriera.AllowUserToAddRows = False
        Me.GrdCarriera.AllowUserToDeleteRows = False
        Me.GrdCarriera.AllowUserToResizeColumns = False
        Me.GrdCarriera.AllowUserToResizeRows = False
        dataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        dataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        dataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        Me.GrdCarriera.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle22
        Me.GrdCarriera.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GrdCarriera.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdCarriera.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        dataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        dataGridViewCellStyle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        dataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        dataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCarriera.ColumnHeadersDefaultCellStyle = dataGridViewCellStyle23
        Me.GrdCarriera.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCarriera.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataCorrente, Me.C_Motivazione, Me.NomeClasseStip, Me.ScattoStip, Me.NomeMansione, Me.OreFatte, Me.OreAggiuntive})
        Me.GrdCarriera.Cursor = System.Windows.Forms.Cursors.Default
        Me.GrdCarriera.Location = New System.Drawing.Point(56, 38)
        Me.GrdCarriera.Name = "GrdCarriera"
        Me.GrdCarriera.RowHeadersVisible = False
        Me.GrdCarriera.RowHeadersWidth = 20
        dataGridViewCellStyle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdCarriera.RowsDefaultCellStyle = dataGridViewCellStyle24
        Me.GrdCarriera.Size = New System.Drawing.Size(780, 285)
        Me.GrdCarriera.TabIndex = 4
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        dataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle25.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.CodiceMotivazione.DefaultCellStyle = dataGridViewCellStyle25
        Me.CodiceMotivazione.HeaderText = "Mot"
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.Width = 40
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataCorrente"
        dataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataCorrente.DefaultCellStyle = dataGridViewCellStyle26
        Me.DataCorrente.HeaderText = "Data"
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.Width = 85
        '
        'C_Motivazione
        '
        Me.C_Motivazione.DataPropertyName = "C_Motivazione"
        Me.C_Motivazione.HeaderText = "Motivazione"
        Me.C_Motivazione.Name = "C_Motivazione"
        Me.C_Motivazione.Width = 220
        '
        'NomeClasseStip
        '
        Me.NomeClasseStip.DataPropertyName = "NomeClasseStip"
        dataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle27.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.NomeClasseStip.DefaultCellStyle = dataGridViewCellStyle27
        Me.NomeClasseStip.HeaderText = "Classe Stip."
        Me.NomeClasseStip.Name = "NomeClasseStip"
        Me.NomeClasseStip.Width = 60
        '
        'ScattoStip
        '
        Me.ScattoStip.DataPropertyName = "ScattoStip"
        dataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ScattoStip.DefaultCellStyle = dataGridViewCellStyle28
        Me.ScattoStip.HeaderText = "Pos. Stip"
        Me.ScattoStip.Name = "ScattoStip"
        Me.ScattoStip.Width = 40
        '
        'NomeMansione
        '
        Me.NomeMansione.DataPropertyName = "C_MansioneStipendio"
        dataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        dataGridViewCellStyle29.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.NomeMansione.DefaultCellStyle = dataGridViewCellStyle29
        Me.NomeMansione.HeaderText = "Mansione"
        Me.NomeMansione.Name = "NomeMansione"
        Me.NomeMansione.Width = 220
        '
        'OreFatte
        '
        Me.OreFatte.DataPropertyName = "OreFatte"
        dataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle30.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.OreFatte.DefaultCellStyle = dataGridViewCellStyle30
        Me.OreFatte.HeaderText = "Ore Fatte"
        Me.OreFatte.Name = "OreFatte"
        Me.OreFatte.Width = 45
        '
        'OreAggiuntive
        '
        Me.OreAggiuntive.DataPropertyName = "OreAggiuntive"
        dataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        dataGridViewCellStyle31.Format = "N0"
        dataGridViewCellStyle31.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.OreAggiuntive.DefaultCellStyle = dataGridViewCellStyle31
        Me.OreAggiuntive.HeaderText = "Ore Agg."
        Me.OreAggiuntive.MaxInputLength = 5
        Me.OreAggiuntive.Name = "OreAggiuntive"
        Me.OreAggiuntive.Width = 40
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(60, 9)
        Me.Label3.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(775, 22)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Carriera"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabStipendio
        '
        Me.TabStipendio.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabStipendio.Controls.Add(Me.EtiAnnoCalcoloStipendio)
        Me.TabStipendio.Controls.Add(Me.Label4)
        Me.TabStipendio.Controls.Add(Me.Panel1)
        Me.TabStipendio.Location = New System.Drawing.Point(4, 25)
        Me.TabStipendio.Name = "TabStipendio"
        Me.TabStipendio.Padding = New System.Windows.Forms.Padding(3)
        Me.TabStipendio.Size = New System.Drawing.Size(892, 333)
        Me.TabStipendio.TabIndex = 4
        Me.TabStipendio.Text = "Stipendio"
        '
        'EtiAnnoCalcoloStipendio
        '
        Me.EtiAnnoCalcoloStipendio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnnoCalcoloStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnnoCalcoloStipendio.ForeColor = System.Drawing.Color.Black
        Me.EtiAnnoCalcoloStipendio.Location = New System.Drawing.Point(633, 12)
        Me.EtiAnnoCalcoloStipendio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAnnoCalcoloStipendio.Name = "EtiAnnoCalcoloStipendio"
        Me.EtiAnnoCalcoloStipendio.Size = New System.Drawing.Size(203, 24)
        Me.EtiAnnoCalcoloStipendio.TabIndex = 37
        Me.EtiAnnoCalcoloStipendio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(50, 12)
        Me.Label4.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(533, 24)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Stipendio Mensile"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseWaitCursor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkTurquoise
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.EtiSipendioNetto)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Location = New System.Drawing.Point(50, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(786, 270)
        Me.Panel1.TabIndex = 34
        '
        'EtiSipendioNetto
        '
        Me.EtiSipendioNetto.BackColor = System.Drawing.Color.Red
        Me.EtiSipendioNetto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSipendioNetto.ForeColor = System.Drawing.Color.Yellow
        Me.EtiSipendioNetto.Location = New System.Drawing.Point(671, 225)
        Me.EtiSipendioNetto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiSipendioNetto.Name = "EtiSipendioNetto"
        Me.EtiSipendioNetto.Size = New System.Drawing.Size(102, 22)
        Me.EtiSipendioNetto.TabIndex = 22
        Me.EtiSipendioNetto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Controls.Add(Me.EtiStipIrpefRegionale)
        Me.GroupBox3.Controls.Add(Me.EtiIrpefSuStip)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetFigli)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetAltri)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetLavDip)
        Me.GroupBox3.Controls.Add(Me.EtiStipDetConiuge)
        Me.GroupBox3.Controls.Add(Me.EtiStipImponibileIrpef)
        Me.GroupBox3.Controls.Add(Me.EtiDeduzioneBase)
        Me.GroupBox3.Controls.Add(Me.EtiDeduzioniFamiliari)
        Me.GroupBox3.Controls.Add(Me.Label99)
        Me.GroupBox3.Controls.Add(Me.Label100)
        Me.GroupBox3.Controls.Add(Me.Label97)
        Me.GroupBox3.Controls.Add(Me.Label98)
        Me.GroupBox3.Controls.Add(Me.Label95)
        Me.GroupBox3.Controls.Add(Me.Label96)
        Me.GroupBox3.Controls.Add(Me.Label94)
        Me.GroupBox3.Controls.Add(Me.Label92)
        Me.GroupBox3.Controls.Add(Me.Label93)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(539, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(237, 209)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Irpef"
        '
        'EtiStipIrpefRegionale
        '
        Me.EtiStipIrpefRegionale.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiStipIrpefRegionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipIrpefRegionale.ForeColor = System.Drawing.Color.Yellow
        Me.EtiStipIrpefRegionale.Location = New System.Drawing.Point(153, 165)
        Me.EtiStipIrpefRegionale.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipIrpefRegionale.Name = "EtiStipIrpefRegionale"
        Me.EtiStipIrpefRegionale.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipIrpefRegionale.TabIndex = 19
        Me.EtiStipIrpefRegionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiIrpefSuStip
        '
        Me.EtiIrpefSuStip.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiIrpefSuStip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiIrpefSuStip.ForeColor = System.Drawing.Color.Yellow
        Me.EtiIrpefSuStip.Location = New System.Drawing.Point(153, 183)
        Me.EtiIrpefSuStip.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiIrpefSuStip.Name = "EtiIrpefSuStip"
        Me.EtiIrpefSuStip.Size = New System.Drawing.Size(80, 18)
        Me.EtiIrpefSuStip.TabIndex = 20
        Me.EtiIrpefSuStip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetFigli
        '
        Me.EtiStipDetFigli.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipDetFigli.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetFigli.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetFigli.Location = New System.Drawing.Point(153, 129)
        Me.EtiStipDetFigli.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetFigli.Name = "EtiStipDetFigli"
        Me.EtiStipDetFigli.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetFigli.TabIndex = 17
        Me.EtiStipDetFigli.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetAltri
        '
        Me.EtiStipDetAltri.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipDetAltri.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetAltri.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetAltri.Location = New System.Drawing.Point(153, 147)
        Me.EtiStipDetAltri.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetAltri.Name = "EtiStipDetAltri"
        Me.EtiStipDetAltri.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetAltri.TabIndex = 18
        Me.EtiStipDetAltri.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetLavDip
        '
        Me.EtiStipDetLavDip.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipDetLavDip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetLavDip.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetLavDip.Location = New System.Drawing.Point(153, 93)
        Me.EtiStipDetLavDip.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetLavDip.Name = "EtiStipDetLavDip"
        Me.EtiStipDetLavDip.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetLavDip.TabIndex = 15
        Me.EtiStipDetLavDip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipDetConiuge
        '
        Me.EtiStipDetConiuge.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipDetConiuge.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipDetConiuge.ForeColor = System.Drawing.Color.Black
        Me.EtiStipDetConiuge.Location = New System.Drawing.Point(153, 111)
        Me.EtiStipDetConiuge.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipDetConiuge.Name = "EtiStipDetConiuge"
        Me.EtiStipDetConiuge.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipDetConiuge.TabIndex = 16
        Me.EtiStipDetConiuge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipImponibileIrpef
        '
        Me.EtiStipImponibileIrpef.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipImponibileIrpef.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipImponibileIrpef.ForeColor = System.Drawing.Color.Black
        Me.EtiStipImponibileIrpef.Location = New System.Drawing.Point(153, 75)
        Me.EtiStipImponibileIrpef.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipImponibileIrpef.Name = "EtiStipImponibileIrpef"
        Me.EtiStipImponibileIrpef.Size = New System.Drawing.Size(80, 18)
        Me.EtiStipImponibileIrpef.TabIndex = 14
        Me.EtiStipImponibileIrpef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDeduzioneBase
        '
        Me.EtiDeduzioneBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDeduzioneBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDeduzioneBase.ForeColor = System.Drawing.Color.Black
        Me.EtiDeduzioneBase.Location = New System.Drawing.Point(153, 21)
        Me.EtiDeduzioneBase.Name = "EtiDeduzioneBase"
        Me.EtiDeduzioneBase.Size = New System.Drawing.Size(80, 18)
        Me.EtiDeduzioneBase.TabIndex = 11
        Me.EtiDeduzioneBase.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDeduzioniFamiliari
        '
        Me.EtiDeduzioniFamiliari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDeduzioniFamiliari.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDeduzioniFamiliari.ForeColor = System.Drawing.Color.Black
        Me.EtiDeduzioniFamiliari.Location = New System.Drawing.Point(153, 39)
        Me.EtiDeduzioniFamiliari.Name = "EtiDeduzioniFamiliari"
        Me.EtiDeduzioniFamiliari.Size = New System.Drawing.Size(80, 18)
        Me.EtiDeduzioniFamiliari.TabIndex = 12
        Me.EtiDeduzioniFamiliari.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Fuchsia
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Yellow
        Me.Label99.Location = New System.Drawing.Point(6, 165)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(145, 18)
        Me.Label99.TabIndex = 9
        Me.Label99.Text = "IRPEF Regionale"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Fuchsia
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Yellow
        Me.Label100.Location = New System.Drawing.Point(6, 183)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(145, 18)
        Me.Label100.TabIndex = 10
        Me.Label100.Text = "IRPEF"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Location = New System.Drawing.Point(6, 129)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(145, 18)
        Me.Label97.TabIndex = 7
        Me.Label97.Text = "Ded. Figli"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Location = New System.Drawing.Point(6, 147)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(145, 18)
        Me.Label98.TabIndex = 8
        Me.Label98.Text = "Ded. Altri"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Location = New System.Drawing.Point(6, 93)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(145, 18)
        Me.Label95.TabIndex = 5
        Me.Label95.Text = "Ded. Lav. Dipendente"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Location = New System.Drawing.Point(6, 111)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(145, 18)
        Me.Label96.TabIndex = 6
        Me.Label96.Text = "Ded. Coniuge"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Location = New System.Drawing.Point(6, 75)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(145, 18)
        Me.Label94.TabIndex = 4
        Me.Label94.Text = "ImponibileIrpef"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Location = New System.Drawing.Point(6, 21)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(145, 18)
        Me.Label92.TabIndex = 1
        Me.Label92.Text = "Deduzione Base"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(6, 39)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(145, 18)
        Me.Label93.TabIndex = 2
        Me.Label93.Text = "Deduzioni familiari"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.EtiTotRitStip)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni10)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiImpRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni10)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiSuRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni10)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiDiRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni09)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni10)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni07)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni08)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni05)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni06)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni03)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni04)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni01)
        Me.GroupBox2.Controls.Add(Me.EtiTipoRiduzioni02)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(210, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(327, 243)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ritenute previdenziali"
        '
        'EtiTotRitStip
        '
        Me.EtiTotRitStip.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiTotRitStip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotRitStip.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTotRitStip.Location = New System.Drawing.Point(223, 205)
        Me.EtiTotRitStip.Name = "EtiTotRitStip"
        Me.EtiTotRitStip.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiTotRitStip.Size = New System.Drawing.Size(97, 20)
        Me.EtiTotRitStip.TabIndex = 51
        Me.EtiTotRitStip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni09
        '
        Me.EtiImpRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni09.Location = New System.Drawing.Point(262, 165)
        Me.EtiImpRiduzioni09.Name = "EtiImpRiduzioni09"
        Me.EtiImpRiduzioni09.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni09.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni09.TabIndex = 44
        Me.EtiImpRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni10
        '
        Me.EtiImpRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni10.Location = New System.Drawing.Point(262, 183)
        Me.EtiImpRiduzioni10.Name = "EtiImpRiduzioni10"
        Me.EtiImpRiduzioni10.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni10.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni10.TabIndex = 49
        Me.EtiImpRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni07
        '
        Me.EtiImpRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni07.Location = New System.Drawing.Point(262, 129)
        Me.EtiImpRiduzioni07.Name = "EtiImpRiduzioni07"
        Me.EtiImpRiduzioni07.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni07.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni07.TabIndex = 34
        Me.EtiImpRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni08
        '
        Me.EtiImpRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni08.Location = New System.Drawing.Point(262, 147)
        Me.EtiImpRiduzioni08.Name = "EtiImpRiduzioni08"
        Me.EtiImpRiduzioni08.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni08.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni08.TabIndex = 39
        Me.EtiImpRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni05
        '
        Me.EtiImpRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni05.Location = New System.Drawing.Point(262, 93)
        Me.EtiImpRiduzioni05.Name = "EtiImpRiduzioni05"
        Me.EtiImpRiduzioni05.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni05.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni05.TabIndex = 24
        Me.EtiImpRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni06
        '
        Me.EtiImpRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni06.Location = New System.Drawing.Point(262, 111)
        Me.EtiImpRiduzioni06.Name = "EtiImpRiduzioni06"
        Me.EtiImpRiduzioni06.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni06.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni06.TabIndex = 29
        Me.EtiImpRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni03
        '
        Me.EtiImpRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni03.Location = New System.Drawing.Point(262, 57)
        Me.EtiImpRiduzioni03.Name = "EtiImpRiduzioni03"
        Me.EtiImpRiduzioni03.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni03.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni03.TabIndex = 14
        Me.EtiImpRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni04
        '
        Me.EtiImpRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni04.Location = New System.Drawing.Point(262, 75)
        Me.EtiImpRiduzioni04.Name = "EtiImpRiduzioni04"
        Me.EtiImpRiduzioni04.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni04.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni04.TabIndex = 19
        Me.EtiImpRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni01
        '
        Me.EtiImpRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImpRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni01.Location = New System.Drawing.Point(262, 21)
        Me.EtiImpRiduzioni01.Name = "EtiImpRiduzioni01"
        Me.EtiImpRiduzioni01.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni01.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni01.TabIndex = 4
        Me.EtiImpRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImpRiduzioni02
        '
        Me.EtiImpRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImpRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImpRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiImpRiduzioni02.Location = New System.Drawing.Point(262, 39)
        Me.EtiImpRiduzioni02.Name = "EtiImpRiduzioni02"
        Me.EtiImpRiduzioni02.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.EtiImpRiduzioni02.Size = New System.Drawing.Size(60, 18)
        Me.EtiImpRiduzioni02.TabIndex = 9
        Me.EtiImpRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiSuRiduzioni09
        '
        Me.EtiSuRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni09.Location = New System.Drawing.Point(224, 165)
        Me.EtiSuRiduzioni09.Name = "EtiSuRiduzioni09"
        Me.EtiSuRiduzioni09.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni09.TabIndex = 43
        Me.EtiSuRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni10
        '
        Me.EtiSuRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni10.Location = New System.Drawing.Point(224, 183)
        Me.EtiSuRiduzioni10.Name = "EtiSuRiduzioni10"
        Me.EtiSuRiduzioni10.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni10.TabIndex = 48
        Me.EtiSuRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni07
        '
        Me.EtiSuRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni07.Location = New System.Drawing.Point(224, 129)
        Me.EtiSuRiduzioni07.Name = "EtiSuRiduzioni07"
        Me.EtiSuRiduzioni07.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni07.TabIndex = 33
        Me.EtiSuRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni08
        '
        Me.EtiSuRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni08.Location = New System.Drawing.Point(224, 147)
        Me.EtiSuRiduzioni08.Name = "EtiSuRiduzioni08"
        Me.EtiSuRiduzioni08.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni08.TabIndex = 38
        Me.EtiSuRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni05
        '
        Me.EtiSuRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni05.Location = New System.Drawing.Point(224, 93)
        Me.EtiSuRiduzioni05.Name = "EtiSuRiduzioni05"
        Me.EtiSuRiduzioni05.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni05.TabIndex = 23
        Me.EtiSuRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni06
        '
        Me.EtiSuRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni06.Location = New System.Drawing.Point(224, 111)
        Me.EtiSuRiduzioni06.Name = "EtiSuRiduzioni06"
        Me.EtiSuRiduzioni06.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni06.TabIndex = 28
        Me.EtiSuRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni03
        '
        Me.EtiSuRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni03.Location = New System.Drawing.Point(224, 57)
        Me.EtiSuRiduzioni03.Name = "EtiSuRiduzioni03"
        Me.EtiSuRiduzioni03.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni03.TabIndex = 13
        Me.EtiSuRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni04
        '
        Me.EtiSuRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni04.Location = New System.Drawing.Point(224, 75)
        Me.EtiSuRiduzioni04.Name = "EtiSuRiduzioni04"
        Me.EtiSuRiduzioni04.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni04.TabIndex = 18
        Me.EtiSuRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni01
        '
        Me.EtiSuRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiSuRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni01.Location = New System.Drawing.Point(224, 21)
        Me.EtiSuRiduzioni01.Name = "EtiSuRiduzioni01"
        Me.EtiSuRiduzioni01.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni01.TabIndex = 3
        Me.EtiSuRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiSuRiduzioni02
        '
        Me.EtiSuRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiSuRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiSuRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiSuRiduzioni02.Location = New System.Drawing.Point(224, 39)
        Me.EtiSuRiduzioni02.Name = "EtiSuRiduzioni02"
        Me.EtiSuRiduzioni02.Size = New System.Drawing.Size(35, 18)
        Me.EtiSuRiduzioni02.TabIndex = 8
        Me.EtiSuRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(195, 165)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(27, 18)
        Me.Label44.TabIndex = 42
        Me.Label44.Text = "Su"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(195, 183)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(27, 18)
        Me.Label45.TabIndex = 47
        Me.Label45.Text = "Su"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(195, 129)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(27, 18)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Su"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(195, 147)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(27, 18)
        Me.Label47.TabIndex = 37
        Me.Label47.Text = "Su"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(195, 93)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(27, 18)
        Me.Label48.TabIndex = 22
        Me.Label48.Text = "Su"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(195, 111)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(27, 18)
        Me.Label49.TabIndex = 27
        Me.Label49.Text = "Su"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(195, 57)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(27, 18)
        Me.Label50.TabIndex = 12
        Me.Label50.Text = "Su"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(195, 75)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(27, 18)
        Me.Label51.TabIndex = 17
        Me.Label51.Text = "Su"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(195, 21)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(27, 18)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Su"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(195, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(27, 18)
        Me.Label53.TabIndex = 7
        Me.Label53.Text = "Su"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiDiRiduzioni09
        '
        Me.EtiDiRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni09.Location = New System.Drawing.Point(157, 165)
        Me.EtiDiRiduzioni09.Name = "EtiDiRiduzioni09"
        Me.EtiDiRiduzioni09.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni09.TabIndex = 41
        Me.EtiDiRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni10
        '
        Me.EtiDiRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni10.Location = New System.Drawing.Point(157, 183)
        Me.EtiDiRiduzioni10.Name = "EtiDiRiduzioni10"
        Me.EtiDiRiduzioni10.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni10.TabIndex = 46
        Me.EtiDiRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni07
        '
        Me.EtiDiRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni07.Location = New System.Drawing.Point(157, 129)
        Me.EtiDiRiduzioni07.Name = "EtiDiRiduzioni07"
        Me.EtiDiRiduzioni07.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni07.TabIndex = 31
        Me.EtiDiRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni08
        '
        Me.EtiDiRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni08.Location = New System.Drawing.Point(157, 147)
        Me.EtiDiRiduzioni08.Name = "EtiDiRiduzioni08"
        Me.EtiDiRiduzioni08.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni08.TabIndex = 36
        Me.EtiDiRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni05
        '
        Me.EtiDiRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni05.Location = New System.Drawing.Point(157, 93)
        Me.EtiDiRiduzioni05.Name = "EtiDiRiduzioni05"
        Me.EtiDiRiduzioni05.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni05.TabIndex = 21
        Me.EtiDiRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni06
        '
        Me.EtiDiRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni06.Location = New System.Drawing.Point(157, 111)
        Me.EtiDiRiduzioni06.Name = "EtiDiRiduzioni06"
        Me.EtiDiRiduzioni06.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni06.TabIndex = 26
        Me.EtiDiRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni03
        '
        Me.EtiDiRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni03.Location = New System.Drawing.Point(157, 57)
        Me.EtiDiRiduzioni03.Name = "EtiDiRiduzioni03"
        Me.EtiDiRiduzioni03.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni03.TabIndex = 11
        Me.EtiDiRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni04
        '
        Me.EtiDiRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni04.Location = New System.Drawing.Point(157, 75)
        Me.EtiDiRiduzioni04.Name = "EtiDiRiduzioni04"
        Me.EtiDiRiduzioni04.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni04.TabIndex = 16
        Me.EtiDiRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni01
        '
        Me.EtiDiRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDiRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni01.Location = New System.Drawing.Point(157, 21)
        Me.EtiDiRiduzioni01.Name = "EtiDiRiduzioni01"
        Me.EtiDiRiduzioni01.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni01.TabIndex = 1
        Me.EtiDiRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiDiRiduzioni02
        '
        Me.EtiDiRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDiRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDiRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiDiRiduzioni02.Location = New System.Drawing.Point(157, 39)
        Me.EtiDiRiduzioni02.Name = "EtiDiRiduzioni02"
        Me.EtiDiRiduzioni02.Size = New System.Drawing.Size(35, 18)
        Me.EtiDiRiduzioni02.TabIndex = 6
        Me.EtiDiRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiTipoRiduzioni09
        '
        Me.EtiTipoRiduzioni09.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni09.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni09.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni09.Location = New System.Drawing.Point(6, 165)
        Me.EtiTipoRiduzioni09.Name = "EtiTipoRiduzioni09"
        Me.EtiTipoRiduzioni09.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni09.TabIndex = 40
        Me.EtiTipoRiduzioni09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni10
        '
        Me.EtiTipoRiduzioni10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni10.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni10.Location = New System.Drawing.Point(6, 183)
        Me.EtiTipoRiduzioni10.Name = "EtiTipoRiduzioni10"
        Me.EtiTipoRiduzioni10.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni10.TabIndex = 45
        Me.EtiTipoRiduzioni10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni07
        '
        Me.EtiTipoRiduzioni07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni07.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni07.Location = New System.Drawing.Point(6, 129)
        Me.EtiTipoRiduzioni07.Name = "EtiTipoRiduzioni07"
        Me.EtiTipoRiduzioni07.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni07.TabIndex = 30
        Me.EtiTipoRiduzioni07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni08
        '
        Me.EtiTipoRiduzioni08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni08.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni08.Location = New System.Drawing.Point(6, 147)
        Me.EtiTipoRiduzioni08.Name = "EtiTipoRiduzioni08"
        Me.EtiTipoRiduzioni08.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni08.TabIndex = 35
        Me.EtiTipoRiduzioni08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni05
        '
        Me.EtiTipoRiduzioni05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni05.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni05.Location = New System.Drawing.Point(6, 93)
        Me.EtiTipoRiduzioni05.Name = "EtiTipoRiduzioni05"
        Me.EtiTipoRiduzioni05.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni05.TabIndex = 20
        Me.EtiTipoRiduzioni05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni06
        '
        Me.EtiTipoRiduzioni06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni06.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni06.Location = New System.Drawing.Point(6, 111)
        Me.EtiTipoRiduzioni06.Name = "EtiTipoRiduzioni06"
        Me.EtiTipoRiduzioni06.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni06.TabIndex = 25
        Me.EtiTipoRiduzioni06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni03
        '
        Me.EtiTipoRiduzioni03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni03.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni03.Location = New System.Drawing.Point(6, 57)
        Me.EtiTipoRiduzioni03.Name = "EtiTipoRiduzioni03"
        Me.EtiTipoRiduzioni03.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni03.TabIndex = 10
        Me.EtiTipoRiduzioni03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni04
        '
        Me.EtiTipoRiduzioni04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni04.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni04.Location = New System.Drawing.Point(6, 75)
        Me.EtiTipoRiduzioni04.Name = "EtiTipoRiduzioni04"
        Me.EtiTipoRiduzioni04.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni04.TabIndex = 15
        Me.EtiTipoRiduzioni04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni01
        '
        Me.EtiTipoRiduzioni01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiTipoRiduzioni01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni01.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni01.Location = New System.Drawing.Point(6, 21)
        Me.EtiTipoRiduzioni01.Name = "EtiTipoRiduzioni01"
        Me.EtiTipoRiduzioni01.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni01.TabIndex = 0
        Me.EtiTipoRiduzioni01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoRiduzioni02
        '
        Me.EtiTipoRiduzioni02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoRiduzioni02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoRiduzioni02.ForeColor = System.Drawing.Color.Black
        Me.EtiTipoRiduzioni02.Location = New System.Drawing.Point(6, 39)
        Me.EtiTipoRiduzioni02.Name = "EtiTipoRiduzioni02"
        Me.EtiTipoRiduzioni02.Size = New System.Drawing.Size(148, 18)
        Me.EtiTipoRiduzioni02.TabIndex = 5
        Me.EtiTipoRiduzioni02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Fuchsia
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Yellow
        Me.Label43.Location = New System.Drawing.Point(4, 205)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(148, 20)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "Totale"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.EtiTotaleImpStipendio)
        Me.GroupBox1.Controls.Add(Me.Imp07)
        Me.GroupBox1.Controls.Add(Me.EtiStipImpTredicesima)
        Me.GroupBox1.Controls.Add(Me.EtiAdpersonam)
        Me.GroupBox1.Controls.Add(Me.Imp06)
        Me.GroupBox1.Controls.Add(Me.EtiAumentoContratto)
        Me.GroupBox1.Controls.Add(Me.EtiOreAggiuntive)
        Me.GroupBox1.Controls.Add(Me.EtiRetribuzioneProfessionale)
        Me.GroupBox1.Controls.Add(Me.EtiVacanzaContratto)
        Me.GroupBox1.Controls.Add(Me.EtiStipendioBase)
        Me.GroupBox1.Controls.Add(Me.EtiContingenzaBase)
        Me.GroupBox1.Controls.Add(Me.EtiImp07)
        Me.GroupBox1.Controls.Add(Me.EtiImp08)
        Me.GroupBox1.Controls.Add(Me.EtiImp05)
        Me.GroupBox1.Controls.Add(Me.EtiImp06)
        Me.GroupBox1.Controls.Add(Me.EtiImp03)
        Me.GroupBox1.Controls.Add(Me.Eti001)
        Me.GroupBox1.Controls.Add(Me.Label03)
        Me.GroupBox1.Controls.Add(Me.EtiImp02)
        Me.GroupBox1.Controls.Add(Me.Label01)
        Me.GroupBox1.Controls.Add(Me.Label02)
        Me.GroupBox1.Controls.Add(Me.Label04)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(3, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(206, 243)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Importi"
        '
        'EtiTotaleImpStipendio
        '
        Me.EtiTotaleImpStipendio.BackColor = System.Drawing.Color.Fuchsia
        Me.EtiTotaleImpStipendio.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTotaleImpStipendio.ForeColor = System.Drawing.Color.Yellow
        Me.EtiTotaleImpStipendio.Location = New System.Drawing.Point(133, 205)
        Me.EtiTotaleImpStipendio.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiTotaleImpStipendio.Name = "EtiTotaleImpStipendio"
        Me.EtiTotaleImpStipendio.Size = New System.Drawing.Size(70, 20)
        Me.EtiTotaleImpStipendio.TabIndex = 21
        Me.EtiTotaleImpStipendio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Imp07
        '
        Me.Imp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Imp07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imp07.ForeColor = System.Drawing.Color.Black
        Me.Imp07.Location = New System.Drawing.Point(133, 165)
        Me.Imp07.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Imp07.Name = "Imp07"
        Me.Imp07.Size = New System.Drawing.Size(70, 18)
        Me.Imp07.TabIndex = 19
        Me.Imp07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipImpTredicesima
        '
        Me.EtiStipImpTredicesima.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiStipImpTredicesima.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipImpTredicesima.ForeColor = System.Drawing.Color.Black
        Me.EtiStipImpTredicesima.Location = New System.Drawing.Point(133, 183)
        Me.EtiStipImpTredicesima.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipImpTredicesima.Name = "EtiStipImpTredicesima"
        Me.EtiStipImpTredicesima.Size = New System.Drawing.Size(70, 18)
        Me.EtiStipImpTredicesima.TabIndex = 20
        Me.EtiStipImpTredicesima.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAdpersonam
        '
        Me.EtiAdpersonam.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAdpersonam.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAdpersonam.ForeColor = System.Drawing.Color.Black
        Me.EtiAdpersonam.Location = New System.Drawing.Point(133, 129)
        Me.EtiAdpersonam.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAdpersonam.Name = "EtiAdpersonam"
        Me.EtiAdpersonam.Size = New System.Drawing.Size(70, 18)
        Me.EtiAdpersonam.TabIndex = 17
        Me.EtiAdpersonam.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Imp06
        '
        Me.Imp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Imp06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Imp06.ForeColor = System.Drawing.Color.Black
        Me.Imp06.Location = New System.Drawing.Point(133, 147)
        Me.Imp06.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.Imp06.Name = "Imp06"
        Me.Imp06.Size = New System.Drawing.Size(70, 18)
        Me.Imp06.TabIndex = 18
        Me.Imp06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiAumentoContratto
        '
        Me.EtiAumentoContratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAumentoContratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAumentoContratto.ForeColor = System.Drawing.Color.Black
        Me.EtiAumentoContratto.Location = New System.Drawing.Point(133, 93)
        Me.EtiAumentoContratto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiAumentoContratto.Name = "EtiAumentoContratto"
        Me.EtiAumentoContratto.Size = New System.Drawing.Size(70, 18)
        Me.EtiAumentoContratto.TabIndex = 15
        Me.EtiAumentoContratto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiOreAggiuntive
        '
        Me.EtiOreAggiuntive.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiOreAggiuntive.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOreAggiuntive.ForeColor = System.Drawing.Color.Black
        Me.EtiOreAggiuntive.Location = New System.Drawing.Point(133, 111)
        Me.EtiOreAggiuntive.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiOreAggiuntive.Name = "EtiOreAggiuntive"
        Me.EtiOreAggiuntive.Size = New System.Drawing.Size(70, 18)
        Me.EtiOreAggiuntive.TabIndex = 16
        Me.EtiOreAggiuntive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiRetribuzioneProfessionale
        '
        Me.EtiRetribuzioneProfessionale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiRetribuzioneProfessionale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiRetribuzioneProfessionale.ForeColor = System.Drawing.Color.Black
        Me.EtiRetribuzioneProfessionale.Location = New System.Drawing.Point(133, 57)
        Me.EtiRetribuzioneProfessionale.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiRetribuzioneProfessionale.Name = "EtiRetribuzioneProfessionale"
        Me.EtiRetribuzioneProfessionale.Size = New System.Drawing.Size(70, 18)
        Me.EtiRetribuzioneProfessionale.TabIndex = 13
        Me.EtiRetribuzioneProfessionale.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiVacanzaContratto
        '
        Me.EtiVacanzaContratto.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiVacanzaContratto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiVacanzaContratto.ForeColor = System.Drawing.Color.Black
        Me.EtiVacanzaContratto.Location = New System.Drawing.Point(133, 75)
        Me.EtiVacanzaContratto.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiVacanzaContratto.Name = "EtiVacanzaContratto"
        Me.EtiVacanzaContratto.Size = New System.Drawing.Size(70, 18)
        Me.EtiVacanzaContratto.TabIndex = 14
        Me.EtiVacanzaContratto.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiStipendioBase
        '
        Me.EtiStipendioBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiStipendioBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiStipendioBase.ForeColor = System.Drawing.Color.Black
        Me.EtiStipendioBase.Location = New System.Drawing.Point(133, 21)
        Me.EtiStipendioBase.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiStipendioBase.Name = "EtiStipendioBase"
        Me.EtiStipendioBase.Size = New System.Drawing.Size(70, 18)
        Me.EtiStipendioBase.TabIndex = 11
        Me.EtiStipendioBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiContingenzaBase
        '
        Me.EtiContingenzaBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiContingenzaBase.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiContingenzaBase.ForeColor = System.Drawing.Color.Black
        Me.EtiContingenzaBase.Location = New System.Drawing.Point(133, 39)
        Me.EtiContingenzaBase.Margin = New System.Windows.Forms.Padding(3, 0, 5, 0)
        Me.EtiContingenzaBase.Name = "EtiContingenzaBase"
        Me.EtiContingenzaBase.Size = New System.Drawing.Size(70, 18)
        Me.EtiContingenzaBase.TabIndex = 12
        Me.EtiContingenzaBase.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiImp07
        '
        Me.EtiImp07.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp07.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp07.ForeColor = System.Drawing.Color.Black
        Me.EtiImp07.Location = New System.Drawing.Point(6, 165)
        Me.EtiImp07.Name = "EtiImp07"
        Me.EtiImp07.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp07.TabIndex = 9
        Me.EtiImp07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp08
        '
        Me.EtiImp08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp08.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp08.ForeColor = System.Drawing.Color.Black
        Me.EtiImp08.Location = New System.Drawing.Point(6, 183)
        Me.EtiImp08.Name = "EtiImp08"
        Me.EtiImp08.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp08.TabIndex = 10
        Me.EtiImp08.Text = "Tredicesima"
        Me.EtiImp08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp05
        '
        Me.EtiImp05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp05.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp05.ForeColor = System.Drawing.Color.Black
        Me.EtiImp05.Location = New System.Drawing.Point(6, 129)
        Me.EtiImp05.Name = "EtiImp05"
        Me.EtiImp05.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp05.TabIndex = 7
        Me.EtiImp05.Text = "Adpersonam"
        Me.EtiImp05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp06
        '
        Me.EtiImp06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp06.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp06.ForeColor = System.Drawing.Color.Black
        Me.EtiImp06.Location = New System.Drawing.Point(6, 147)
        Me.EtiImp06.Name = "EtiImp06"
        Me.EtiImp06.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp06.TabIndex = 8
        Me.EtiImp06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp03
        '
        Me.EtiImp03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiImp03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp03.ForeColor = System.Drawing.Color.Black
        Me.EtiImp03.Location = New System.Drawing.Point(6, 93)
        Me.EtiImp03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.EtiImp03.Name = "EtiImp03"
        Me.EtiImp03.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp03.TabIndex = 5
        Me.EtiImp03.Text = "Aumento"
        Me.EtiImp03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Eti001
        '
        Me.Eti001.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Eti001.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eti001.ForeColor = System.Drawing.Color.Black
        Me.Eti001.Location = New System.Drawing.Point(6, 111)
        Me.Eti001.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Eti001.Name = "Eti001"
        Me.Eti001.Size = New System.Drawing.Size(125, 18)
        Me.Eti001.TabIndex = 6
        Me.Eti001.Text = "Ore Aggiuntive"
        Me.Eti001.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label03
        '
        Me.Label03.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label03.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label03.ForeColor = System.Drawing.Color.Black
        Me.Label03.Location = New System.Drawing.Point(6, 57)
        Me.Label03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(125, 18)
        Me.Label03.TabIndex = 3
        Me.Label03.Text = "Comp. Profess."
        Me.Label03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiImp02
        '
        Me.EtiImp02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiImp02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiImp02.ForeColor = System.Drawing.Color.Black
        Me.EtiImp02.Location = New System.Drawing.Point(6, 75)
        Me.EtiImp02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.EtiImp02.Name = "EtiImp02"
        Me.EtiImp02.Size = New System.Drawing.Size(125, 18)
        Me.EtiImp02.TabIndex = 4
        Me.EtiImp02.Text = "Vacanza Contratt."
        Me.EtiImp02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label01
        '
        Me.Label01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label01.ForeColor = System.Drawing.Color.Black
        Me.Label01.Location = New System.Drawing.Point(6, 21)
        Me.Label01.Name = "Label01"
        Me.Label01.Size = New System.Drawing.Size(125, 18)
        Me.Label01.TabIndex = 1
        Me.Label01.Text = "Stipendio"
        Me.Label01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label02
        '
        Me.Label02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label02.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label02.ForeColor = System.Drawing.Color.Black
        Me.Label02.Location = New System.Drawing.Point(6, 39)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(125, 18)
        Me.Label02.TabIndex = 2
        Me.Label02.Text = "Contingenza"
        Me.Label02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label04
        '
        Me.Label04.BackColor = System.Drawing.Color.Fuchsia
        Me.Label04.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label04.ForeColor = System.Drawing.Color.Yellow
        Me.Label04.Location = New System.Drawing.Point(4, 205)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(125, 20)
        Me.Label04.TabIndex = 3
        Me.Label04.Text = "Totale"
        Me.Label04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Red
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Yellow
        Me.Label101.Location = New System.Drawing.Point(543, 225)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(119, 22)
        Me.Label101.TabIndex = 3
        Me.Label101.Text = "Stipendio netto"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmResoconti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(900, 362)
        Me.Controls.Add(Me.TabPreruolo)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 215)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmResoconti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Resoconti"
        Me.TabPreruolo.ResumeLayout(False)
        Me.TabPreruoloReligione.ResumeLayout(False)
        Me.TabPreruoloReligione.PerformLayout()
        CType(Me.GrdServiziPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPeriodi.ResumeLayout(False)
        CType(Me.GrdAnniPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabAnni.ResumeLayout(False)
        CType(Me.GrdTotaleAnniPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCarriera.ResumeLayout(False)
        CType(Me.GrdCarriera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabStipendio.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
