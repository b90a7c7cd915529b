<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmServiziPreuroloReligione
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmServiziPreuroloReligione))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdInserisci = New System.Windows.Forms.Button()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdStampa = New System.Windows.Forms.Button()
        Me.CmdAggiorna = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.GrdServiziPreruoloReligione = New System.Windows.Forms.DataGridView()
        Me.CodiceMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrarioSvolto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.C_Nomina = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RagioniStrutturali = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PossessoTitolo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Anni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mesi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giorni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OreMansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BdnPreruoloReligione = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BdnAnniScolastici = New System.Windows.Forms.ToolStripComboBox()
        Me.BdnCkFiltro = New System.Windows.Forms.ToolStripButton()
        Me.BdnDataInizio = New System.Windows.Forms.ToolStripTextBox()
        Me.BdnDataFine = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BdnDataInizioAnnoCorrente = New System.Windows.Forms.ToolStripTextBox()
        Me.BdnDataFineAnnoCorrente = New System.Windows.Forms.ToolStripTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.EtiOrarioMansione = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CmbTipoNomina = New System.Windows.Forms.ComboBox()
        Me.MtxtDataIniziale = New System.Windows.Forms.MaskedTextBox()
        Me.MtxtDataFinale = New System.Windows.Forms.MaskedTextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CKRagioniStrutturali = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.EtiAnniCorrenti = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CkPossessoTitoloPerInsegnare = New System.Windows.Forms.CheckBox()
        Me.EtiMesiCorrenti = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.EtiGiorniCorrenti = New System.Windows.Forms.Label()
        Me.MTxtOrarioSvolto = New System.Windows.Forms.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CmbMansione = New System.Windows.Forms.ComboBox()
        Me.CmbTipoScuola = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelTesto = New System.Windows.Forms.Panel()
        Me.EtiCodiceAnno = New System.Windows.Forms.Label()
        Me.EtiAnnoScolastico = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GrdAnniPreruoloReligione = New System.Windows.Forms.DataGridView()
        Me.AnnoScolastico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Panel1.SuspendLayout()
        CType(Me.GrdServiziPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BdnPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnPreruoloReligione.SuspendLayout()
        Me.PanelTesto.SuspendLayout()
        CType(Me.GrdAnniPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdInserisci)
        Me.Panel1.Controls.Add(Me.CmdAnnulla)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdStampa)
        Me.Panel1.Controls.Add(Me.CmdAggiorna)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(834, 30)
        Me.Panel1.TabIndex = 65
        '
        'CmdInserisci
        '
        Me.CmdInserisci.BackColor = System.Drawing.SystemColors.Control
        Me.CmdInserisci.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdInserisci.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdInserisci.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInserisci.ForeColor = System.Drawing.Color.Black
        Me.CmdInserisci.Location = New System.Drawing.Point(540, 0)
        Me.CmdInserisci.Name = "CmdInserisci"
        Me.CmdInserisci.Size = New System.Drawing.Size(90, 26)
        Me.CmdInserisci.TabIndex = 9
        Me.CmdInserisci.Text = "Inserisci"
        Me.CmdInserisci.UseVisualStyleBackColor = False
        '
        'CmdAnnulla
        '
        Me.CmdAnnulla.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAnnulla.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAnnulla.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnnulla.ForeColor = System.Drawing.Color.Black
        Me.CmdAnnulla.Location = New System.Drawing.Point(450, 0)
        Me.CmdAnnulla.Name = "CmdAnnulla"
        Me.CmdAnnulla.Size = New System.Drawing.Size(90, 26)
        Me.CmdAnnulla.TabIndex = 8
        Me.CmdAnnulla.Text = "Annulla"
        Me.CmdAnnulla.UseVisualStyleBackColor = False
        '
        'CmdElimina
        '
        Me.CmdElimina.BackColor = System.Drawing.SystemColors.Control
        Me.CmdElimina.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdElimina.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdElimina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdElimina.ForeColor = System.Drawing.Color.Black
        Me.CmdElimina.Location = New System.Drawing.Point(360, 0)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(90, 26)
        Me.CmdElimina.TabIndex = 7
        Me.CmdElimina.Text = "&Elimina"
        Me.CmdElimina.UseVisualStyleBackColor = False
        '
        'CmdNuovo
        '
        Me.CmdNuovo.BackColor = System.Drawing.SystemColors.Control
        Me.CmdNuovo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdNuovo.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdNuovo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdNuovo.ForeColor = System.Drawing.Color.Black
        Me.CmdNuovo.Location = New System.Drawing.Point(270, 0)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(90, 26)
        Me.CmdNuovo.TabIndex = 6
        Me.CmdNuovo.Text = "&Nuovo"
        Me.CmdNuovo.UseVisualStyleBackColor = False
        '
        'CmdSalva
        '
        Me.CmdSalva.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSalva.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdSalva.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdSalva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSalva.ForeColor = System.Drawing.Color.Black
        Me.CmdSalva.Location = New System.Drawing.Point(180, 0)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(90, 26)
        Me.CmdSalva.TabIndex = 5
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdStampa
        '
        Me.CmdStampa.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampa.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampa.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampa.ForeColor = System.Drawing.Color.Black
        Me.CmdStampa.Location = New System.Drawing.Point(90, 0)
        Me.CmdStampa.Name = "CmdStampa"
        Me.CmdStampa.Size = New System.Drawing.Size(90, 26)
        Me.CmdStampa.TabIndex = 2
        Me.CmdStampa.Text = "Stam&pa"
        Me.CmdStampa.UseVisualStyleBackColor = False
        '
        'CmdAggiorna
        '
        Me.CmdAggiorna.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAggiorna.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAggiorna.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAggiorna.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAggiorna.ForeColor = System.Drawing.Color.Black
        Me.CmdAggiorna.Location = New System.Drawing.Point(0, 0)
        Me.CmdAggiorna.Name = "CmdAggiorna"
        Me.CmdAggiorna.Size = New System.Drawing.Size(90, 26)
        Me.CmdAggiorna.TabIndex = 0
        Me.CmdAggiorna.Text = "&Aggiorna"
        Me.CmdAggiorna.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(740, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(90, 26)
        Me.CmdChiudi.TabIndex = 4
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'GrdServiziPreruoloReligione
        '
        Me.GrdServiziPreruoloReligione.AllowUserToAddRows = False
        Me.GrdServiziPreruoloReligione.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdServiziPreruoloReligione.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdServiziPreruoloReligione.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdServiziPreruoloReligione.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdServiziPreruoloReligione.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.GrdServiziPreruoloReligione.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdServiziPreruoloReligione.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CodiceMansione, Me.DataInizio, Me.DataFine, Me.OrarioSvolto, Me.C_Nomina, Me.RagioniStrutturali, Me.PossessoTitolo, Me.Anni, Me.Mesi, Me.Giorni, Me.OreMansione})
        Me.GrdServiziPreruoloReligione.Location = New System.Drawing.Point(12, 152)
        Me.GrdServiziPreruoloReligione.MultiSelect = False
        Me.GrdServiziPreruoloReligione.Name = "GrdServiziPreruoloReligione"
        Me.GrdServiziPreruoloReligione.RowHeadersWidth = 20
        Me.GrdServiziPreruoloReligione.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdServiziPreruoloReligione.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.GrdServiziPreruoloReligione.RowTemplate.Height = 20
        Me.GrdServiziPreruoloReligione.Size = New System.Drawing.Size(819, 326)
        Me.GrdServiziPreruoloReligione.TabIndex = 0
        '
        'CodiceMansione
        '
        Me.CodiceMansione.DataPropertyName = "C_Mansione"
        Me.CodiceMansione.HeaderText = "Mansione"
        Me.CodiceMansione.Name = "CodiceMansione"
        Me.CodiceMansione.Width = 170
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "DataInizio"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataInizio.HeaderText = "Data Inizio"
        Me.DataInizio.MaxInputLength = 15
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.ReadOnly = True
        Me.DataInizio.Width = 84
        '
        'DataFine
        '
        Me.DataFine.DataPropertyName = "DataFine"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Format = "d"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataFine.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataFine.HeaderText = "Data Finale"
        Me.DataFine.Name = "DataFine"
        Me.DataFine.Width = 84
        '
        'OrarioSvolto
        '
        Me.OrarioSvolto.DataPropertyName = "OrarioSvolto"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OrarioSvolto.DefaultCellStyle = DataGridViewCellStyle5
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
        Me.C_Nomina.Width = 150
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Anni.DefaultCellStyle = DataGridViewCellStyle6
        Me.Anni.HeaderText = "Anni"
        Me.Anni.Name = "Anni"
        Me.Anni.Width = 40
        '
        'Mesi
        '
        Me.Mesi.DataPropertyName = "Mesi"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Mesi.DefaultCellStyle = DataGridViewCellStyle7
        Me.Mesi.HeaderText = "Mesi"
        Me.Mesi.Name = "Mesi"
        Me.Mesi.Width = 40
        '
        'Giorni
        '
        Me.Giorni.DataPropertyName = "Giorni"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Giorni.DefaultCellStyle = DataGridViewCellStyle8
        Me.Giorni.HeaderText = "Gior."
        Me.Giorni.Name = "Giorni"
        Me.Giorni.Width = 40
        '
        'OreMansione
        '
        Me.OreMansione.DataPropertyName = "OrarioMansione"
        Me.OreMansione.HeaderText = "Ore Mans."
        Me.OreMansione.Name = "OreMansione"
        Me.OreMansione.Visible = False
        Me.OreMansione.Width = 42
        '
        'BdnPreruoloReligione
        '
        Me.BdnPreruoloReligione.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnPreruoloReligione.AutoSize = False
        Me.BdnPreruoloReligione.CountItem = Me.BindingNavigatorCountItem
        Me.BdnPreruoloReligione.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnPreruoloReligione.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnPreruoloReligione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnPreruoloReligione.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.BdnAnniScolastici, Me.BdnCkFiltro, Me.BdnDataInizio, Me.BdnDataFine, Me.ToolStripSeparator2, Me.BdnDataInizioAnnoCorrente, Me.BdnDataFineAnnoCorrente})
        Me.BdnPreruoloReligione.Location = New System.Drawing.Point(0, 590)
        Me.BdnPreruoloReligione.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnPreruoloReligione.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnPreruoloReligione.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnPreruoloReligione.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnPreruoloReligione.Name = "BdnPreruoloReligione"
        Me.BdnPreruoloReligione.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnPreruoloReligione.Size = New System.Drawing.Size(834, 22)
        Me.BdnPreruoloReligione.TabIndex = 142
        Me.BdnPreruoloReligione.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorAddNewItem.Text = "Aggiungi nuovo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 19)
        Me.BindingNavigatorCountItem.Text = "di {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Numero totale di elementi"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Enabled = False
        Me.BindingNavigatorDeleteItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMovePreviousItem.Text = "Sposta indietro"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posizione"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posizione corrente"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 22)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(ComponentResourceManager.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveLastItem.Text = "Sposta in ultima posizione"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 22)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 22)
        '
        'BdnAnniScolastici
        '
        Me.BdnAnniScolastici.AutoSize = False
        Me.BdnAnniScolastici.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnAnniScolastici.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnAnniScolastici.Name = "BdnAnniScolastici"
        Me.BdnAnniScolastici.Size = New System.Drawing.Size(100, 23)
        '
        'BdnCkFiltro
        '
        Me.BdnCkFiltro.AutoSize = False
        Me.BdnCkFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.BdnCkFiltro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BdnCkFiltro.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnCkFiltro.Image = CType(ComponentResourceManager.GetObject("BdnCkFiltro.Image"), System.Drawing.Image)
        Me.BdnCkFiltro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BdnCkFiltro.Name = "BdnCkFiltro"
        Me.BdnCkFiltro.Size = New System.Drawing.Size(50, 22)
        Me.BdnCkFiltro.Text = "Filtro"
        '
        'BdnDataInizio
        '
        Me.BdnDataInizio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BdnDataInizio.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataInizio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataInizio.Name = "BdnDataInizio"
        Me.BdnDataInizio.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataInizio.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BdnDataFine
        '
        Me.BdnDataFine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataFine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataFine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataFine.Name = "BdnDataFine"
        Me.BdnDataFine.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataFine.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.BackColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.ForeColor = System.Drawing.Color.Black
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 22)
        '
        'BdnDataInizioAnnoCorrente
        '
        Me.BdnDataInizioAnnoCorrente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataInizioAnnoCorrente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataInizioAnnoCorrente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataInizioAnnoCorrente.Name = "BdnDataInizioAnnoCorrente"
        Me.BdnDataInizioAnnoCorrente.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataInizioAnnoCorrente.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BdnDataInizioAnnoCorrente.ToolTipText = "Data inizio Anno Scolastico"
        '
        'BdnDataFineAnnoCorrente
        '
        Me.BdnDataFineAnnoCorrente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataFineAnnoCorrente.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BdnDataFineAnnoCorrente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataFineAnnoCorrente.Name = "BdnDataFineAnnoCorrente"
        Me.BdnDataFineAnnoCorrente.Size = New System.Drawing.Size(90, 22)
        Me.BdnDataFineAnnoCorrente.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(133, 22)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Mansione"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiOrarioMansione
        '
        Me.EtiOrarioMansione.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiOrarioMansione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiOrarioMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiOrarioMansione.Location = New System.Drawing.Point(551, 5)
        Me.EtiOrarioMansione.Name = "EtiOrarioMansione"
        Me.EtiOrarioMansione.Size = New System.Drawing.Size(45, 22)
        Me.EtiOrarioMansione.TabIndex = 27
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(443, 82)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(116, 22)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Orario svolto"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbTipoNomina
        '
        Me.CmbTipoNomina.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbTipoNomina.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbTipoNomina.BackColor = System.Drawing.Color.Blue
        Me.CmbTipoNomina.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoNomina.ForeColor = System.Drawing.Color.White
        Me.CmbTipoNomina.FormattingEnabled = True
        Me.CmbTipoNomina.Location = New System.Drawing.Point(141, 30)
        Me.CmbTipoNomina.Name = "CmbTipoNomina"
        Me.CmbTipoNomina.Size = New System.Drawing.Size(292, 24)
        Me.CmbTipoNomina.TabIndex = 0
        '
        'MtxtDataIniziale
        '
        Me.MtxtDataIniziale.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataIniziale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataIniziale.ForeColor = System.Drawing.Color.White
        Me.MtxtDataIniziale.Location = New System.Drawing.Point(141, 82)
        Me.MtxtDataIniziale.Mask = "00/00/0000"
        Me.MtxtDataIniziale.Name = "MtxtDataIniziale"
        Me.MtxtDataIniziale.Size = New System.Drawing.Size(100, 22)
        Me.MtxtDataIniziale.TabIndex = 4
        Me.MtxtDataIniziale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataIniziale.ValidatingType = GetType(Date)
        '
        'MtxtDataFinale
        '
        Me.MtxtDataFinale.BackColor = System.Drawing.Color.Blue
        Me.MtxtDataFinale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MtxtDataFinale.ForeColor = System.Drawing.Color.White
        Me.MtxtDataFinale.Location = New System.Drawing.Point(333, 82)
        Me.MtxtDataFinale.Mask = "00/00/0000"
        Me.MtxtDataFinale.Name = "MtxtDataFinale"
        Me.MtxtDataFinale.Size = New System.Drawing.Size(100, 22)
        Me.MtxtDataFinale.TabIndex = 5
        Me.MtxtDataFinale.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MtxtDataFinale.ValidatingType = GetType(Date)
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 82)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(133, 22)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "Date periodo:   Inizio"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(261, 82)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(69, 22)
        Me.Label27.TabIndex = 31
        Me.Label27.Text = "Fine"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(443, 5)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(107, 22)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "Orario Mansione"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CKRagioniStrutturali
        '
        Me.CKRagioniStrutturali.BackColor = System.Drawing.Color.Blue
        Me.CKRagioniStrutturali.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CKRagioniStrutturali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKRagioniStrutturali.Location = New System.Drawing.Point(564, 57)
        Me.CKRagioniStrutturali.Name = "CKRagioniStrutturali"
        Me.CKRagioniStrutturali.Size = New System.Drawing.Size(32, 22)
        Me.CKRagioniStrutturali.TabIndex = 3
        Me.CKRagioniStrutturali.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 31)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(133, 22)
        Me.Label25.TabIndex = 33
        Me.Label25.Text = "Nomina"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(657, 57)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 22)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Anni"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiAnniCorrenti
        '
        Me.EtiAnniCorrenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnniCorrenti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAnniCorrenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniCorrenti.Location = New System.Drawing.Point(657, 82)
        Me.EtiAnniCorrenti.Name = "EtiAnniCorrenti"
        Me.EtiAnniCorrenti.Size = New System.Drawing.Size(45, 22)
        Me.EtiAnniCorrenti.TabIndex = 35
        Me.EtiAnniCorrenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(711, 57)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 22)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Mesi"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CkPossessoTitoloPerInsegnare
        '
        Me.CkPossessoTitoloPerInsegnare.BackColor = System.Drawing.Color.Blue
        Me.CkPossessoTitoloPerInsegnare.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPossessoTitoloPerInsegnare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkPossessoTitoloPerInsegnare.Location = New System.Drawing.Point(564, 31)
        Me.CkPossessoTitoloPerInsegnare.Name = "CkPossessoTitoloPerInsegnare"
        Me.CkPossessoTitoloPerInsegnare.Size = New System.Drawing.Size(32, 22)
        Me.CkPossessoTitoloPerInsegnare.TabIndex = 1
        Me.CkPossessoTitoloPerInsegnare.UseVisualStyleBackColor = False
        '
        'EtiMesiCorrenti
        '
        Me.EtiMesiCorrenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiMesiCorrenti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiMesiCorrenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiMesiCorrenti.Location = New System.Drawing.Point(711, 82)
        Me.EtiMesiCorrenti.Name = "EtiMesiCorrenti"
        Me.EtiMesiCorrenti.Size = New System.Drawing.Size(45, 22)
        Me.EtiMesiCorrenti.TabIndex = 37
        Me.EtiMesiCorrenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(765, 57)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 22)
        Me.Label22.TabIndex = 38
        Me.Label22.Text = "Giorni"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EtiGiorniCorrenti
        '
        Me.EtiGiorniCorrenti.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiGiorniCorrenti.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiGiorniCorrenti.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiGiorniCorrenti.Location = New System.Drawing.Point(765, 82)
        Me.EtiGiorniCorrenti.Name = "EtiGiorniCorrenti"
        Me.EtiGiorniCorrenti.Size = New System.Drawing.Size(45, 22)
        Me.EtiGiorniCorrenti.TabIndex = 39
        Me.EtiGiorniCorrenti.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MTxtOrarioSvolto
        '
        Me.MTxtOrarioSvolto.BackColor = System.Drawing.Color.Blue
        Me.MTxtOrarioSvolto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtOrarioSvolto.ForeColor = System.Drawing.Color.White
        Me.MTxtOrarioSvolto.Location = New System.Drawing.Point(564, 82)
        Me.MTxtOrarioSvolto.Margin = New System.Windows.Forms.Padding(0)
        Me.MTxtOrarioSvolto.Mask = "00"
        Me.MTxtOrarioSvolto.Name = "MTxtOrarioSvolto"
        Me.MTxtOrarioSvolto.Size = New System.Drawing.Size(32, 22)
        Me.MTxtOrarioSvolto.TabIndex = 6
        Me.MTxtOrarioSvolto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTxtOrarioSvolto.ValidatingType = GetType(Date)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(443, 57)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 22)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "Ragioni Strutturali"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(443, 31)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(116, 22)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "Possesso Titolo"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbMansione
        '
        Me.CmbMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbMansione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansione.ForeColor = System.Drawing.Color.White
        Me.CmbMansione.FormattingEnabled = True
        Me.CmbMansione.Location = New System.Drawing.Point(141, 4)
        Me.CmbMansione.Name = "CmbMansione"
        Me.CmbMansione.Size = New System.Drawing.Size(292, 24)
        Me.CmbMansione.Sorted = True
        Me.CmbMansione.TabIndex = 0
        '
        'CmbTipoScuola
        '
        Me.CmbTipoScuola.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbTipoScuola.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbTipoScuola.BackColor = System.Drawing.Color.Blue
        Me.CmbTipoScuola.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTipoScuola.ForeColor = System.Drawing.Color.White
        Me.CmbTipoScuola.FormattingEnabled = True
        Me.CmbTipoScuola.Location = New System.Drawing.Point(141, 56)
        Me.CmbTipoScuola.Name = "CmbTipoScuola"
        Me.CmbTipoScuola.Size = New System.Drawing.Size(292, 24)
        Me.CmbTipoScuola.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 22)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Tipo Scuola"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PanelTesto
        '
        Me.PanelTesto.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PanelTesto.BackColor = System.Drawing.Color.LightSeaGreen
        Me.PanelTesto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTesto.Controls.Add(Me.EtiCodiceAnno)
        Me.PanelTesto.Controls.Add(Me.EtiAnnoScolastico)
        Me.PanelTesto.Controls.Add(Me.Label2)
        Me.PanelTesto.Controls.Add(Me.Label1)
        Me.PanelTesto.Controls.Add(Me.CmbTipoScuola)
        Me.PanelTesto.Controls.Add(Me.CmbMansione)
        Me.PanelTesto.Controls.Add(Me.Label17)
        Me.PanelTesto.Controls.Add(Me.Label3)
        Me.PanelTesto.Controls.Add(Me.MTxtOrarioSvolto)
        Me.PanelTesto.Controls.Add(Me.EtiGiorniCorrenti)
        Me.PanelTesto.Controls.Add(Me.Label22)
        Me.PanelTesto.Controls.Add(Me.EtiMesiCorrenti)
        Me.PanelTesto.Controls.Add(Me.CkPossessoTitoloPerInsegnare)
        Me.PanelTesto.Controls.Add(Me.Label23)
        Me.PanelTesto.Controls.Add(Me.EtiAnniCorrenti)
        Me.PanelTesto.Controls.Add(Me.Label24)
        Me.PanelTesto.Controls.Add(Me.Label25)
        Me.PanelTesto.Controls.Add(Me.CKRagioniStrutturali)
        Me.PanelTesto.Controls.Add(Me.Label26)
        Me.PanelTesto.Controls.Add(Me.Label27)
        Me.PanelTesto.Controls.Add(Me.Label28)
        Me.PanelTesto.Controls.Add(Me.MtxtDataFinale)
        Me.PanelTesto.Controls.Add(Me.MtxtDataIniziale)
        Me.PanelTesto.Controls.Add(Me.CmbTipoNomina)
        Me.PanelTesto.Controls.Add(Me.Label29)
        Me.PanelTesto.Controls.Add(Me.EtiOrarioMansione)
        Me.PanelTesto.Controls.Add(Me.Label30)
        Me.PanelTesto.Location = New System.Drawing.Point(12, 35)
        Me.PanelTesto.Name = "PanelTesto"
        Me.PanelTesto.Size = New System.Drawing.Size(819, 111)
        Me.PanelTesto.TabIndex = 144
        '
        'EtiCodiceAnno
        '
        Me.EtiCodiceAnno.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiCodiceAnno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiCodiceAnno.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiCodiceAnno.Location = New System.Drawing.Point(720, 32)
        Me.EtiCodiceAnno.Name = "EtiCodiceAnno"
        Me.EtiCodiceAnno.Size = New System.Drawing.Size(90, 22)
        Me.EtiCodiceAnno.TabIndex = 145
        Me.EtiCodiceAnno.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EtiCodiceAnno.Visible = False
        '
        'EtiAnnoScolastico
        '
        Me.EtiAnnoScolastico.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.EtiAnnoScolastico.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiAnnoScolastico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnnoScolastico.Location = New System.Drawing.Point(720, 6)
        Me.EtiAnnoScolastico.Name = "EtiAnnoScolastico"
        Me.EtiAnnoScolastico.Size = New System.Drawing.Size(90, 22)
        Me.EtiAnnoScolastico.TabIndex = 144
        Me.EtiAnnoScolastico.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(605, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 22)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Anno Scolastico"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GrdAnniPreruoloReligione
        '
        Me.GrdAnniPreruoloReligione.AllowUserToAddRows = False
        Me.GrdAnniPreruoloReligione.AllowUserToDeleteRows = False
        Me.GrdAnniPreruoloReligione.AllowUserToOrderColumns = True
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdAnniPreruoloReligione.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.GrdAnniPreruoloReligione.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdAnniPreruoloReligione.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdAnniPreruoloReligione.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.GrdAnniPreruoloReligione.ColumnHeadersHeight = 22
        Me.GrdAnniPreruoloReligione.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AnnoScolastico, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2})
        Me.GrdAnniPreruoloReligione.Location = New System.Drawing.Point(12, 484)
        Me.GrdAnniPreruoloReligione.MultiSelect = False
        Me.GrdAnniPreruoloReligione.Name = "GrdAnniPreruoloReligione"
        Me.GrdAnniPreruoloReligione.ReadOnly = True
        Me.GrdAnniPreruoloReligione.RowHeadersWidth = 20
        Me.GrdAnniPreruoloReligione.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrdAnniPreruoloReligione.RowsDefaultCellStyle = DataGridViewCellStyle15
        Me.GrdAnniPreruoloReligione.RowTemplate.Height = 20
        Me.GrdAnniPreruoloReligione.Size = New System.Drawing.Size(819, 103)
        Me.GrdAnniPreruoloReligione.TabIndex = 145
        '
        'AnnoScolastico
        '
        Me.AnnoScolastico.DataPropertyName = "C_AnnoScolastico"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AnnoScolastico.DefaultCellStyle = DataGridViewCellStyle11
        Me.AnnoScolastico.HeaderText = "Anno Scolastico"
        Me.AnnoScolastico.Name = "AnnoScolastico"
        Me.AnnoScolastico.ReadOnly = True
        Me.AnnoScolastico.Width = 150
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DataInizio"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Format = "d"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridViewTextBoxColumn2.HeaderText = "Data Inizio"
        Me.DataGridViewTextBoxColumn2.MaxInputLength = 15
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DataFine"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.Format = "d"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn3.HeaderText = "Data Finale"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 150
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "OrarioSvolto"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn4.HeaderText = "Ore Fatte"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Giorni"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn8.HeaderText = "Gior."
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "RagioniStrutturali"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "Rag Strut."
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.Width = 50
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "PossessoTitolo"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "Poss. Titolo"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.Width = 50
        '
        'FrmServiziPreuroloReligione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(834, 612)
        Me.Controls.Add(Me.GrdAnniPreruoloReligione)
        Me.Controls.Add(Me.PanelTesto)
        Me.Controls.Add(Me.BdnPreruoloReligione)
        Me.Controls.Add(Me.GrdServiziPreruoloReligione)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmServiziPreuroloReligione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Docenti Religione Preruolo"
        Me.Panel1.ResumeLayout(False)
        CType(Me.GrdServiziPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BdnPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnPreruoloReligione.ResumeLayout(False)
        Me.BdnPreruoloReligione.PerformLayout()
        Me.PanelTesto.ResumeLayout(False)
        Me.PanelTesto.PerformLayout()
        CType(Me.GrdAnniPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdStampa As System.Windows.Forms.Button
    Friend WithEvents CmdAggiorna As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Private WithEvents GrdServiziPreruoloReligione As System.Windows.Forms.DataGridView
    Friend WithEvents BdnPreruoloReligione As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents BdnAnniScolastici As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BdnDataInizio As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BdnDataFine As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BdnCkFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents BdnDataFineAnnoCorrente As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents CodiceMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataFine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OrarioSvolto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_Nomina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RagioniStrutturali As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PossessoTitolo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Anni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Mesi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Giorni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OreMansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdInserisci As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents EtiOrarioMansione As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents CmbTipoNomina As System.Windows.Forms.ComboBox
    Friend WithEvents MtxtDataIniziale As System.Windows.Forms.MaskedTextBox
    Friend WithEvents MtxtDataFinale As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CKRagioniStrutturali As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents EtiAnniCorrenti As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CkPossessoTitoloPerInsegnare As System.Windows.Forms.CheckBox
    Friend WithEvents EtiMesiCorrenti As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents EtiGiorniCorrenti As System.Windows.Forms.Label
    Friend WithEvents MTxtOrarioSvolto As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CmbMansione As System.Windows.Forms.ComboBox
    Friend WithEvents CmbTipoScuola As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelTesto As System.Windows.Forms.Panel
    Friend WithEvents EtiAnnoScolastico As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BdnDataInizioAnnoCorrente As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EtiCodiceAnno As System.Windows.Forms.Label
    Private WithEvents GrdAnniPreruoloReligione As System.Windows.Forms.DataGridView
    Friend WithEvents AnnoScolastico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
