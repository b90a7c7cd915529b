<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRicostruzioneCarrieraReligione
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
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdCarrieraRicostruzionePreruolo = New System.Windows.Forms.DataGridView()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataCorrente = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NomeClasseStip = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_MansioneStipendio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiGiuridici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnniEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MesiEconomici = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ADpersonam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CmdCalcola = New System.Windows.Forms.Button()
        Me.EtiDataConfermaRicostruzione = New System.Windows.Forms.Label()
        Me.EtiClasseAssegnataRicostruzione = New System.Windows.Forms.Label()
        Me.EtiAnniAssegnatiRicostruzione = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EtiGiorniTotale = New System.Windows.Forms.Label()
        Me.EtiMesiTotale = New System.Windows.Forms.Label()
        Me.StampaTabella = New System.Drawing.Printing.PrintDocument()
        Me.TxtMesiMilitare = New System.Windows.Forms.TextBox()
        Me.TxtAnniMilitare = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.EtiTipoMansione = New System.Windows.Forms.Label()
        Me.EtiAnniTotale = New System.Windows.Forms.Label()
        Me.EtiGiorniRuolo = New System.Windows.Forms.Label()
        Me.EtiMesiRuolo = New System.Windows.Forms.Label()
        Me.EtiAnniRuolo = New System.Windows.Forms.Label()
        Me.EtiGiorniPreRuoloEcon = New System.Windows.Forms.Label()
        Me.EtiMesiPreRuoloEcon = New System.Windows.Forms.Label()
        Me.TxtGiorniMIlitare = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MtxtDataRichiestaRicostruzione = New System.Windows.Forms.MaskedTextBox()
        Me.CmbMansione = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MtxtDataCalcoloRicostruzione = New System.Windows.Forms.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtGiorniPreruolo = New System.Windows.Forms.TextBox()
        Me.TxtMesiPreruolo = New System.Windows.Forms.TextBox()
        Me.TxtAnniPreruolo = New System.Windows.Forms.TextBox()
        Me.EtiAnniPreRuoloEcon = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.PannelloRisultati = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.EtiGiorniPreRuoloGiur = New System.Windows.Forms.Label()
        Me.EtiMesiPreRuoloGiur = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.EtiAnniPreRuoloGiur = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdValutaPreruolo = New System.Windows.Forms.Button()
        Me.CmdStampaRicostruzione = New System.Windows.Forms.Button()
        Me.BarraStato = New System.Windows.Forms.StatusBar()
        Me.DatoErrore = New System.Windows.Forms.StatusBarPanel()
        Me.Tipo = New System.Windows.Forms.StatusBarPanel()
        Me.Quota = New System.Windows.Forms.StatusBarPanel()
        Me.Codice_Trasformazione = New System.Windows.Forms.StatusBarPanel()
        CType(Me.GrdCarrieraRicostruzionePreruolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.PannelloRisultati.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(684, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(111, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdCarrieraRicostruzionePreruolo
        '
        Me.GrdCarrieraRicostruzionePreruolo.AllowUserToAddRows = False
        Me.GrdCarrieraRicostruzionePreruolo.AllowUserToDeleteRows = False
        Me.GrdCarrieraRicostruzionePreruolo.AllowUserToOrderColumns = True
        Me.GrdCarrieraRicostruzionePreruolo.AllowUserToResizeColumns = False
        Me.GrdCarrieraRicostruzionePreruolo.AllowUserToResizeRows = False
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.ActiveCaption
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.White
        Me.GrdCarrieraRicostruzionePreruolo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.GrdCarrieraRicostruzionePreruolo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdCarrieraRicostruzionePreruolo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.GrdCarrieraRicostruzionePreruolo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdCarrieraRicostruzionePreruolo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMotivazione, Me.DataCorrente, Me.NomeClasseStip, Me.C_Motivazione, Me.C_MansioneStipendio, Me.AnniGiuridici, Me.MesiGiuridici, Me.AnniEconomici, Me.MesiEconomici, Me.ADpersonam})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.GrdCarrieraRicostruzionePreruolo.DefaultCellStyle = DataGridViewCellStyle1
        Me.GrdCarrieraRicostruzionePreruolo.Location = New System.Drawing.Point(2, 207)
        Me.GrdCarrieraRicostruzionePreruolo.MultiSelect = False
        Me.GrdCarrieraRicostruzionePreruolo.Name = "GrdCarrieraRicostruzionePreruolo"
        Me.GrdCarrieraRicostruzionePreruolo.ReadOnly = True
        Me.GrdCarrieraRicostruzionePreruolo.RowHeadersVisible = False
        Me.GrdCarrieraRicostruzionePreruolo.RowHeadersWidth = 30
        Me.GrdCarrieraRicostruzionePreruolo.Size = New System.Drawing.Size(790, 323)
        Me.GrdCarrieraRicostruzionePreruolo.TabIndex = 60
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        Me.CodiceMotivazione.FillWeight = 9.390445!
        Me.CodiceMotivazione.HeaderText = "Mot."
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.ReadOnly = True
        Me.CodiceMotivazione.Width = 30
        '
        'DataCorrente
        '
        Me.DataCorrente.DataPropertyName = "DataCorrente"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DataCorrente.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataCorrente.FillWeight = 37.48186!
        Me.DataCorrente.HeaderText = "Data"
        Me.DataCorrente.Name = "DataCorrente"
        Me.DataCorrente.ReadOnly = True
        Me.DataCorrente.Width = 70
        '
        'NomeClasseStip
        '
        Me.NomeClasseStip.DataPropertyName = "NomeClasseStip"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.NomeClasseStip.DefaultCellStyle = DataGridViewCellStyle3
        Me.NomeClasseStip.FillWeight = 334.6274!
        Me.NomeClasseStip.HeaderText = "Classe /ab"
        Me.NomeClasseStip.Name = "NomeClasseStip"
        Me.NomeClasseStip.ReadOnly = True
        Me.NomeClasseStip.Width = 49
        '
        'C_Motivazione
        '
        Me.C_Motivazione.DataPropertyName = "C_Motivazione"
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.C_Motivazione.DefaultCellStyle = DataGridViewCellStyle4
        Me.C_Motivazione.FillWeight = 130.1621!
        Me.C_Motivazione.HeaderText = "Motivazione"
        Me.C_Motivazione.Name = "C_Motivazione"
        Me.C_Motivazione.ReadOnly = True
        Me.C_Motivazione.Width = 188
        '
        'C_MansioneStipendio
        '
        Me.C_MansioneStipendio.DataPropertyName = "C_MansioneStipendio"
        Me.C_MansioneStipendio.FillWeight = 57.88138!
        Me.C_MansioneStipendio.HeaderText = "Mansione"
        Me.C_MansioneStipendio.Name = "C_MansioneStipendio"
        Me.C_MansioneStipendio.ReadOnly = True
        Me.C_MansioneStipendio.Width = 180
        '
        'AnniGiuridici
        '
        Me.AnniGiuridici.DataPropertyName = "AnniGiuridici"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AnniGiuridici.DefaultCellStyle = DataGridViewCellStyle5
        Me.AnniGiuridici.FillWeight = 30.45686!
        Me.AnniGiuridici.HeaderText = "Anni  Giu/Ec"
        Me.AnniGiuridici.Name = "AnniGiuridici"
        Me.AnniGiuridici.ReadOnly = True
        Me.AnniGiuridici.Width = 45
        '
        'MesiGiuridici
        '
        Me.MesiGiuridici.DataPropertyName = "MesiGiuridici"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.MesiGiuridici.DefaultCellStyle = DataGridViewCellStyle6
        Me.MesiGiuridici.HeaderText = "Mesi Giu/Ec"
        Me.MesiGiuridici.Name = "MesiGiuridici"
        Me.MesiGiuridici.ReadOnly = True
        Me.MesiGiuridici.Width = 45
        '
        'AnniEconomici
        '
        Me.AnniEconomici.DataPropertyName = "AnniEconomici"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.AnniEconomici.DefaultCellStyle = DataGridViewCellStyle7
        Me.AnniEconomici.HeaderText = "Anni SoloEc"
        Me.AnniEconomici.Name = "AnniEconomici"
        Me.AnniEconomici.ReadOnly = True
        Me.AnniEconomici.Width = 45
        '
        'MesiEconomici
        '
        Me.MesiEconomici.DataPropertyName = "MesiEconomici"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.MesiEconomici.DefaultCellStyle = DataGridViewCellStyle8
        Me.MesiEconomici.HeaderText = "Mesi SoloEc"
        Me.MesiEconomici.Name = "MesiEconomici"
        Me.MesiEconomici.ReadOnly = True
        Me.MesiEconomici.Width = 45
        '
        'ADpersonam
        '
        Me.ADpersonam.DataPropertyName = "ImportoAdPersonam"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N0"
        DataGridViewCellStyle21.NullValue = Nothing
        DataGridViewCellStyle21.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.ADpersonam.DefaultCellStyle = DataGridViewCellStyle21
        Me.ADpersonam.HeaderText = "Ad Personam"
        Me.ADpersonam.Name = "ADpersonam"
        Me.ADpersonam.ReadOnly = True
        Me.ADpersonam.Width = 71
        '
        'CmdCalcola
        '
        Me.CmdCalcola.BackColor = System.Drawing.SystemColors.Control
        Me.CmdCalcola.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdCalcola.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdCalcola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCalcola.ForeColor = System.Drawing.Color.Black
        Me.CmdCalcola.Location = New System.Drawing.Point(0, 0)
        Me.CmdCalcola.Name = "CmdCalcola"
        Me.CmdCalcola.Size = New System.Drawing.Size(110, 26)
        Me.CmdCalcola.TabIndex = 0
        Me.CmdCalcola.Text = "&Calcola"
        Me.CmdCalcola.UseVisualStyleBackColor = False
        '
        'EtiDataConfermaRicostruzione
        '
        Me.EtiDataConfermaRicostruzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiDataConfermaRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataConfermaRicostruzione.Location = New System.Drawing.Point(197, 3)
        Me.EtiDataConfermaRicostruzione.Name = "EtiDataConfermaRicostruzione"
        Me.EtiDataConfermaRicostruzione.Size = New System.Drawing.Size(141, 20)
        Me.EtiDataConfermaRicostruzione.TabIndex = 112
        Me.EtiDataConfermaRicostruzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiClasseAssegnataRicostruzione
        '
        Me.EtiClasseAssegnataRicostruzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiClasseAssegnataRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiClasseAssegnataRicostruzione.Location = New System.Drawing.Point(245, 132)
        Me.EtiClasseAssegnataRicostruzione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiClasseAssegnataRicostruzione.Name = "EtiClasseAssegnataRicostruzione"
        Me.EtiClasseAssegnataRicostruzione.Size = New System.Drawing.Size(93, 19)
        Me.EtiClasseAssegnataRicostruzione.TabIndex = 111
        Me.EtiClasseAssegnataRicostruzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniAssegnatiRicostruzione
        '
        Me.EtiAnniAssegnatiRicostruzione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniAssegnatiRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniAssegnatiRicostruzione.Location = New System.Drawing.Point(197, 132)
        Me.EtiAnniAssegnatiRicostruzione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniAssegnatiRicostruzione.Name = "EtiAnniAssegnatiRicostruzione"
        Me.EtiAnniAssegnatiRicostruzione.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniAssegnatiRicostruzione.TabIndex = 109
        Me.EtiAnniAssegnatiRicostruzione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 132)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(183, 19)
        Me.Label24.TabIndex = 108
        Me.Label24.Text = "Classe assegnata"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiGiorniTotale
        '
        Me.EtiGiorniTotale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniTotale.Location = New System.Drawing.Point(293, 111)
        Me.EtiGiorniTotale.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniTotale.Name = "EtiGiorniTotale"
        Me.EtiGiorniTotale.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniTotale.TabIndex = 106
        Me.EtiGiorniTotale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiTotale
        '
        Me.EtiMesiTotale.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiTotale.Location = New System.Drawing.Point(245, 111)
        Me.EtiMesiTotale.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiTotale.Name = "EtiMesiTotale"
        Me.EtiMesiTotale.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiTotale.TabIndex = 107
        Me.EtiMesiTotale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StampaTabella
        '
        '
        'TxtMesiMilitare
        '
        Me.TxtMesiMilitare.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiMilitare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiMilitare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiMilitare.ForeColor = System.Drawing.Color.White
        Me.TxtMesiMilitare.Location = New System.Drawing.Point(227, 137)
        Me.TxtMesiMilitare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiMilitare.Name = "TxtMesiMilitare"
        Me.TxtMesiMilitare.Size = New System.Drawing.Size(42, 22)
        Me.TxtMesiMilitare.TabIndex = 113
        '
        'TxtAnniMilitare
        '
        Me.TxtAnniMilitare.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniMilitare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniMilitare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniMilitare.ForeColor = System.Drawing.Color.White
        Me.TxtAnniMilitare.Location = New System.Drawing.Point(179, 137)
        Me.TxtAnniMilitare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniMilitare.Name = "TxtAnniMilitare"
        Me.TxtAnniMilitare.Size = New System.Drawing.Size(41, 22)
        Me.TxtAnniMilitare.TabIndex = 112
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 137)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 22)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Servizio Militare"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EtiTipoMansione
        '
        Me.EtiTipoMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiTipoMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiTipoMansione.Location = New System.Drawing.Point(363, 15)
        Me.EtiTipoMansione.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiTipoMansione.Name = "EtiTipoMansione"
        Me.EtiTipoMansione.Size = New System.Drawing.Size(45, 19)
        Me.EtiTipoMansione.TabIndex = 110
        Me.EtiTipoMansione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniTotale
        '
        Me.EtiAnniTotale.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniTotale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniTotale.Location = New System.Drawing.Point(197, 111)
        Me.EtiAnniTotale.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniTotale.Name = "EtiAnniTotale"
        Me.EtiAnniTotale.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniTotale.TabIndex = 105
        Me.EtiAnniTotale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniRuolo
        '
        Me.EtiGiorniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniRuolo.Location = New System.Drawing.Point(293, 90)
        Me.EtiGiorniRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniRuolo.Name = "EtiGiorniRuolo"
        Me.EtiGiorniRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniRuolo.TabIndex = 103
        Me.EtiGiorniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiRuolo
        '
        Me.EtiMesiRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiRuolo.Location = New System.Drawing.Point(245, 90)
        Me.EtiMesiRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiRuolo.Name = "EtiMesiRuolo"
        Me.EtiMesiRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiRuolo.TabIndex = 104
        Me.EtiMesiRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniRuolo
        '
        Me.EtiAnniRuolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniRuolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniRuolo.Location = New System.Drawing.Point(197, 90)
        Me.EtiAnniRuolo.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniRuolo.Name = "EtiAnniRuolo"
        Me.EtiAnniRuolo.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniRuolo.TabIndex = 102
        Me.EtiAnniRuolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniPreRuoloEcon
        '
        Me.EtiGiorniPreRuoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniPreRuoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniPreRuoloEcon.Location = New System.Drawing.Point(293, 48)
        Me.EtiGiorniPreRuoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniPreRuoloEcon.Name = "EtiGiorniPreRuoloEcon"
        Me.EtiGiorniPreRuoloEcon.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniPreRuoloEcon.TabIndex = 100
        Me.EtiGiorniPreRuoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPreRuoloEcon
        '
        Me.EtiMesiPreRuoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPreRuoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPreRuoloEcon.Location = New System.Drawing.Point(245, 48)
        Me.EtiMesiPreRuoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPreRuoloEcon.Name = "EtiMesiPreRuoloEcon"
        Me.EtiMesiPreRuoloEcon.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiPreRuoloEcon.TabIndex = 101
        Me.EtiMesiPreRuoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtGiorniMIlitare
        '
        Me.TxtGiorniMIlitare.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniMIlitare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniMIlitare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniMIlitare.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniMIlitare.Location = New System.Drawing.Point(277, 137)
        Me.TxtGiorniMIlitare.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniMIlitare.Name = "TxtGiorniMIlitare"
        Me.TxtGiorniMIlitare.Size = New System.Drawing.Size(42, 22)
        Me.TxtGiorniMIlitare.TabIndex = 114
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.MediumTurquoise
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.MtxtDataRichiestaRicostruzione)
        Me.Panel3.Controls.Add(Me.CmbMansione)
        Me.Panel3.Controls.Add(Me.TxtGiorniMIlitare)
        Me.Panel3.Controls.Add(Me.TxtMesiMilitare)
        Me.Panel3.Controls.Add(Me.TxtAnniMilitare)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.EtiTipoMansione)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.MtxtDataCalcoloRicostruzione)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.TxtGiorniPreruolo)
        Me.Panel3.Controls.Add(Me.TxtMesiPreruolo)
        Me.Panel3.Controls.Add(Me.TxtAnniPreruolo)
        Me.Panel3.Location = New System.Drawing.Point(2, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(431, 168)
        Me.Panel3.TabIndex = 61
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 22)
        Me.Label5.TabIndex = 117
        Me.Label5.Text = "Data Richiesta"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtDataRichiestaRicostruzione
        '
        Me.MtxtDataRichiestaRicostruzione.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataRichiestaRicostruzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataRichiestaRicostruzione.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.MtxtDataRichiestaRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataRichiestaRicostruzione.ForeColor = System.Drawing.Color.White
        Me.MtxtDataRichiestaRicostruzione.Location = New System.Drawing.Point(177, 5)
        Me.MtxtDataRichiestaRicostruzione.Mask = "00/00/0000"
        Me.MtxtDataRichiestaRicostruzione.Name = "MtxtDataRichiestaRicostruzione"
        Me.MtxtDataRichiestaRicostruzione.Size = New System.Drawing.Size(90, 22)
        Me.MtxtDataRichiestaRicostruzione.TabIndex = 116
        Me.MtxtDataRichiestaRicostruzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataRichiestaRicostruzione.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataRichiestaRicostruzione.ValidatingType = GetType(Date)
        '
        'CmbMansione
        '
        Me.CmbMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbMansione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansione.ForeColor = System.Drawing.Color.White
        Me.CmbMansione.FormattingEnabled = True
        Me.CmbMansione.Location = New System.Drawing.Point(177, 71)
        Me.CmbMansione.Name = "CmbMansione"
        Me.CmbMansione.Size = New System.Drawing.Size(243, 24)
        Me.CmbMansione.Sorted = True
        Me.CmbMansione.TabIndex = 115
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(170, 22)
        Me.Label8.TabIndex = 45
        Me.Label8.Text = "Data Calcolo "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MtxtDataCalcoloRicostruzione
        '
        Me.MtxtDataCalcoloRicostruzione.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataCalcoloRicostruzione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MtxtDataCalcoloRicostruzione.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludePrompt
        Me.MtxtDataCalcoloRicostruzione.Enabled = False
        Me.MtxtDataCalcoloRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataCalcoloRicostruzione.ForeColor = System.Drawing.Color.White
        Me.MtxtDataCalcoloRicostruzione.Location = New System.Drawing.Point(177, 38)
        Me.MtxtDataCalcoloRicostruzione.Mask = "00/00/0000"
        Me.MtxtDataCalcoloRicostruzione.Name = "MtxtDataCalcoloRicostruzione"
        Me.MtxtDataCalcoloRicostruzione.Size = New System.Drawing.Size(90, 22)
        Me.MtxtDataCalcoloRicostruzione.TabIndex = 0
        Me.MtxtDataCalcoloRicostruzione.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataCalcoloRicostruzione.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.MtxtDataCalcoloRicostruzione.ValidatingType = GetType(Date)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 71)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(170, 22)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Mansione"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 22)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "Preruolo AA MM GG"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtGiorniPreruolo
        '
        Me.TxtGiorniPreruolo.BackColor = System.Drawing.Color.Blue
        Me.TxtGiorniPreruolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtGiorniPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGiorniPreruolo.ForeColor = System.Drawing.Color.White
        Me.TxtGiorniPreruolo.Location = New System.Drawing.Point(276, 104)
        Me.TxtGiorniPreruolo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtGiorniPreruolo.Name = "TxtGiorniPreruolo"
        Me.TxtGiorniPreruolo.Size = New System.Drawing.Size(42, 22)
        Me.TxtGiorniPreruolo.TabIndex = 6
        '
        'TxtMesiPreruolo
        '
        Me.TxtMesiPreruolo.BackColor = System.Drawing.Color.Blue
        Me.TxtMesiPreruolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMesiPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMesiPreruolo.ForeColor = System.Drawing.Color.White
        Me.TxtMesiPreruolo.Location = New System.Drawing.Point(226, 104)
        Me.TxtMesiPreruolo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtMesiPreruolo.Name = "TxtMesiPreruolo"
        Me.TxtMesiPreruolo.Size = New System.Drawing.Size(42, 22)
        Me.TxtMesiPreruolo.TabIndex = 5
        '
        'TxtAnniPreruolo
        '
        Me.TxtAnniPreruolo.BackColor = System.Drawing.Color.Blue
        Me.TxtAnniPreruolo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAnniPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAnniPreruolo.ForeColor = System.Drawing.Color.White
        Me.TxtAnniPreruolo.Location = New System.Drawing.Point(178, 104)
        Me.TxtAnniPreruolo.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtAnniPreruolo.Name = "TxtAnniPreruolo"
        Me.TxtAnniPreruolo.Size = New System.Drawing.Size(41, 22)
        Me.TxtAnniPreruolo.TabIndex = 4
        '
        'EtiAnniPreRuoloEcon
        '
        Me.EtiAnniPreRuoloEcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPreRuoloEcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPreRuoloEcon.Location = New System.Drawing.Point(197, 48)
        Me.EtiAnniPreRuoloEcon.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPreRuoloEcon.Name = "EtiAnniPreRuoloEcon"
        Me.EtiAnniPreRuoloEcon.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniPreRuoloEcon.TabIndex = 99
        Me.EtiAnniPreRuoloEcon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(183, 20)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "Anzianità al"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(183, 19)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "Ruolo"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(183, 19)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Preruolo Giuridico"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(183, 19)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Preruolo Economico"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(183, 19)
        Me.Label3.TabIndex = 94
        Me.Label3.Text = "Totale = Ruolo + Giuridici"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(110, 0)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(150, 26)
        Me.CmdStampa.TabIndex = 2
        Me.CmdStampa.Text = "Stampa Tabella"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'PannelloRisultati
        '
        Me.PannelloRisultati.BackColor = System.Drawing.SystemColors.Control
        Me.PannelloRisultati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PannelloRisultati.Controls.Add(Me.EtiDataConfermaRicostruzione)
        Me.PannelloRisultati.Controls.Add(Me.EtiClasseAssegnataRicostruzione)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniAssegnatiRicostruzione)
        Me.PannelloRisultati.Controls.Add(Me.Label24)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniTotale)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiTotale)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniTotale)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniRuolo)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniPreRuoloEcon)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiPreRuoloEcon)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniPreRuoloEcon)
        Me.PannelloRisultati.Controls.Add(Me.Label11)
        Me.PannelloRisultati.Controls.Add(Me.Label10)
        Me.PannelloRisultati.Controls.Add(Me.Label7)
        Me.PannelloRisultati.Controls.Add(Me.Label4)
        Me.PannelloRisultati.Controls.Add(Me.Label3)
        Me.PannelloRisultati.Controls.Add(Me.Label13)
        Me.PannelloRisultati.Controls.Add(Me.EtiGiorniPreRuoloGiur)
        Me.PannelloRisultati.Controls.Add(Me.EtiMesiPreRuoloGiur)
        Me.PannelloRisultati.Controls.Add(Me.Label16)
        Me.PannelloRisultati.Controls.Add(Me.Label17)
        Me.PannelloRisultati.Controls.Add(Me.EtiAnniPreRuoloGiur)
        Me.PannelloRisultati.Location = New System.Drawing.Point(441, 36)
        Me.PannelloRisultati.Name = "PannelloRisultati"
        Me.PannelloRisultati.Size = New System.Drawing.Size(348, 166)
        Me.PannelloRisultati.TabIndex = 58
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(197, 27)
        Me.Label13.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 19)
        Me.Label13.TabIndex = 89
        Me.Label13.Text = "a"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniPreRuoloGiur
        '
        Me.EtiGiorniPreRuoloGiur.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiGiorniPreRuoloGiur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniPreRuoloGiur.Location = New System.Drawing.Point(293, 69)
        Me.EtiGiorniPreRuoloGiur.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiGiorniPreRuoloGiur.Name = "EtiGiorniPreRuoloGiur"
        Me.EtiGiorniPreRuoloGiur.Size = New System.Drawing.Size(45, 19)
        Me.EtiGiorniPreRuoloGiur.TabIndex = 38
        Me.EtiGiorniPreRuoloGiur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiMesiPreRuoloGiur
        '
        Me.EtiMesiPreRuoloGiur.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiPreRuoloGiur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiPreRuoloGiur.Location = New System.Drawing.Point(245, 69)
        Me.EtiMesiPreRuoloGiur.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiMesiPreRuoloGiur.Name = "EtiMesiPreRuoloGiur"
        Me.EtiMesiPreRuoloGiur.Size = New System.Drawing.Size(45, 19)
        Me.EtiMesiPreRuoloGiur.TabIndex = 39
        Me.EtiMesiPreRuoloGiur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(245, 27)
        Me.Label16.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 19)
        Me.Label16.TabIndex = 92
        Me.Label16.Text = "m"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(293, 27)
        Me.Label17.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(45, 19)
        Me.Label17.TabIndex = 91
        Me.Label17.Text = "g"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniPreRuoloGiur
        '
        Me.EtiAnniPreRuoloGiur.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPreRuoloGiur.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPreRuoloGiur.Location = New System.Drawing.Point(197, 69)
        Me.EtiAnniPreRuoloGiur.Margin = New System.Windows.Forms.Padding(1, 0, 1, 0)
        Me.EtiAnniPreRuoloGiur.Name = "EtiAnniPreRuoloGiur"
        Me.EtiAnniPreRuoloGiur.Size = New System.Drawing.Size(45, 19)
        Me.EtiAnniPreRuoloGiur.TabIndex = 36
        Me.EtiAnniPreRuoloGiur.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdValutaPreruolo)
        Me.Panel1.Controls.Add(Me.CmdStampaRicostruzione)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdCalcola)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(799, 30)
        Me.Panel1.TabIndex = 59
        '
        'CmdValutaPreruolo
        '
        Me.CmdValutaPreruolo.BackColor = System.Drawing.SystemColors.Control
        Me.CmdValutaPreruolo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdValutaPreruolo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdValutaPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdValutaPreruolo.ForeColor = System.Drawing.Color.Black
        Me.CmdValutaPreruolo.Location = New System.Drawing.Point(260, 0)
        Me.CmdValutaPreruolo.Name = "CmdValutaPreruolo"
        Me.CmdValutaPreruolo.Size = New System.Drawing.Size(134, 26)
        Me.CmdValutaPreruolo.TabIndex = 6
        Me.CmdValutaPreruolo.Text = "&Valuta Anni Utili"
        Me.CmdValutaPreruolo.UseVisualStyleBackColor = False
        '
        'CmdStampaRicostruzione
        '
        Me.CmdStampaRicostruzione.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampaRicostruzione.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaRicostruzione.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdStampaRicostruzione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaRicostruzione.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaRicostruzione.Location = New System.Drawing.Point(574, 0)
        Me.CmdStampaRicostruzione.Name = "CmdStampaRicostruzione"
        Me.CmdStampaRicostruzione.Size = New System.Drawing.Size(110, 26)
        Me.CmdStampaRicostruzione.TabIndex = 5
        Me.CmdStampaRicostruzione.Text = "Stampa"
        Me.CmdStampaRicostruzione.UseVisualStyleBackColor = False
        '
        'BarraStato
        '
        Me.BarraStato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarraStato.Location = New System.Drawing.Point(0, 532)
        Me.BarraStato.Margin = New System.Windows.Forms.Padding(4)
        Me.BarraStato.Name = "BarraStato"
        Me.BarraStato.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.DatoErrore, Me.Tipo, Me.Quota, Me.Codice_Trasformazione})
        Me.BarraStato.ShowPanels = True
        Me.BarraStato.Size = New System.Drawing.Size(799, 22)
        Me.BarraStato.SizingGrip = False
        Me.BarraStato.TabIndex = 62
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
        'FrmRicostruzioneCarrieraReligione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 554)
        Me.Controls.Add(Me.BarraStato)
        Me.Controls.Add(Me.GrdCarrieraRicostruzionePreruolo)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.PannelloRisultati)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmRicostruzioneCarrieraReligione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ricostruzione Carriera"
        CType(Me.GrdCarrieraRicostruzionePreruolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.PannelloRisultati.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.DatoErrore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tipo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Quota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Codice_Trasformazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents GrdCarrieraRicostruzionePreruolo As System.Windows.Forms.DataGridView
    Friend WithEvents CmdCalcola As System.Windows.Forms.Button
    Friend WithEvents EtiDataConfermaRicostruzione As System.Windows.Forms.Label
    Friend WithEvents EtiClasseAssegnataRicostruzione As System.Windows.Forms.Label
    Friend WithEvents EtiAnniAssegnatiRicostruzione As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniTotale As System.Windows.Forms.Label
    Friend WithEvents EtiMesiTotale As System.Windows.Forms.Label
    Friend WithEvents StampaTabella As System.Drawing.Printing.PrintDocument
    Friend WithEvents TxtMesiMilitare As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniMilitare As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EtiTipoMansione As System.Windows.Forms.Label
    Friend WithEvents EtiAnniTotale As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiMesiRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiAnniRuolo As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniPreRuoloEcon As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPreRuoloEcon As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniMIlitare As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataCalcoloRicostruzione As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtGiorniPreruolo As System.Windows.Forms.TextBox
    Friend WithEvents TxtMesiPreruolo As System.Windows.Forms.TextBox
    Friend WithEvents TxtAnniPreruolo As System.Windows.Forms.TextBox
    Friend WithEvents EtiAnniPreRuoloEcon As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents PannelloRisultati As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniPreRuoloGiur As System.Windows.Forms.Label
    Friend WithEvents EtiMesiPreRuoloGiur As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPreRuoloGiur As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmbMansione As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MtxtDataRichiestaRicostruzione As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataCorrente As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomeClasseStip As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Motivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_MansioneStipendio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiGiuridici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnniEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MesiEconomici As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADpersonam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdStampaRicostruzione As System.Windows.Forms.Button
    Friend WithEvents CmdValutaPreruolo As System.Windows.Forms.Button
    Public WithEvents BarraStato As System.Windows.Forms.StatusBar
    Public WithEvents DatoErrore As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Tipo As System.Windows.Forms.StatusBarPanel
    Public WithEvents Quota As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Codice_Trasformazione As System.Windows.Forms.StatusBarPanel
End Class
