<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDatiUtiliPreruoloReligione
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDatiUtiliPreruoloReligione))
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PanelTesto = New System.Windows.Forms.Panel()
        Me.EtiC_Motivazione = New System.Windows.Forms.Label()
        Me.MTxtOrarioSvolto = New System.Windows.Forms.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CKRagioniStrutturali = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbAnnoScolastico = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmbMansione = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MTxtGiorni = New System.Windows.Forms.MaskedTextBox()
        Me.CkPossessoTitoloPerInsegnare = New System.Windows.Forms.CheckBox()
        Me.CKValidoCarriera = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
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
        Me.BdnDataInizio = New System.Windows.Forms.ToolStripTextBox()
        Me.BdnDataFine = New System.Windows.Forms.ToolStripTextBox()
        Me.BdnCkFiltro = New System.Windows.Forms.ToolStripButton()
        Me.BdnDataFineAnnoCorrente = New System.Windows.Forms.ToolStripTextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmdAzzera = New System.Windows.Forms.Button()
        Me.CmdAnnulla = New System.Windows.Forms.Button()
        Me.CmdElimina = New System.Windows.Forms.Button()
        Me.CmdNuovo = New System.Windows.Forms.Button()
        Me.CmdSalva = New System.Windows.Forms.Button()
        Me.CmdStampaDatiUtili = New System.Windows.Forms.Button()
        Me.CmdAggiornaDati = New System.Windows.Forms.Button()
        Me.CmdChiudi = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Ck_DataFornita = New System.Windows.Forms.CheckBox()
        Me.EtiAnniPreruolo = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EtiDataRichiestaRicostruzioneCarriera = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.EtiDataInizioPossessoTitoloRilevata = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.EtiDataInizioPossessoTitoloFornita = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GrdDatiUtiliPreruolo = New System.Windows.Forms.DataGridView()
        Me.C_Mansione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnnoScolastico = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Giorni = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PossessoTitolo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ValidoCarriera = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.c_ValidoCarriera = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.MesiUtili = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Motivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataInizio = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataFine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CodiceMotivazione = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PanelTesto.SuspendLayout()
        CType(Me.BdnPreruoloReligione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BdnPreruoloReligione.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GrdDatiUtiliPreruolo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelTesto
        '
        Me.PanelTesto.BackColor = System.Drawing.Color.LightSeaGreen
        Me.PanelTesto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTesto.Controls.Add(Me.EtiC_Motivazione)
        Me.PanelTesto.Controls.Add(Me.MTxtOrarioSvolto)
        Me.PanelTesto.Controls.Add(Me.Label9)
        Me.PanelTesto.Controls.Add(Me.CKRagioniStrutturali)
        Me.PanelTesto.Controls.Add(Me.Label1)
        Me.PanelTesto.Controls.Add(Me.CmbAnnoScolastico)
        Me.PanelTesto.Controls.Add(Me.Label2)
        Me.PanelTesto.Controls.Add(Me.CmbMansione)
        Me.PanelTesto.Controls.Add(Me.Label17)
        Me.PanelTesto.Controls.Add(Me.Label3)
        Me.PanelTesto.Controls.Add(Me.MTxtGiorni)
        Me.PanelTesto.Controls.Add(Me.CkPossessoTitoloPerInsegnare)
        Me.PanelTesto.Controls.Add(Me.CKValidoCarriera)
        Me.PanelTesto.Controls.Add(Me.Label29)
        Me.PanelTesto.Controls.Add(Me.Label30)
        Me.PanelTesto.Location = New System.Drawing.Point(7, 37)
        Me.PanelTesto.Name = "PanelTesto"
        Me.PanelTesto.Size = New System.Drawing.Size(602, 164)
        Me.PanelTesto.TabIndex = 152
        '
        'EtiC_Motivazione
        '
        Me.EtiC_Motivazione.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiC_Motivazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EtiC_Motivazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiC_Motivazione.Location = New System.Drawing.Point(361, 81)
        Me.EtiC_Motivazione.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiC_Motivazione.Name = "EtiC_Motivazione"
        Me.EtiC_Motivazione.Size = New System.Drawing.Size(235, 71)
        Me.EtiC_Motivazione.TabIndex = 151
        Me.EtiC_Motivazione.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MTxtOrarioSvolto
        '
        Me.MTxtOrarioSvolto.BackColor = System.Drawing.Color.Blue
        Me.MTxtOrarioSvolto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtOrarioSvolto.ForeColor = System.Drawing.Color.White
        Me.MTxtOrarioSvolto.Location = New System.Drawing.Point(385, 55)
        Me.MTxtOrarioSvolto.Margin = New System.Windows.Forms.Padding(0)
        Me.MTxtOrarioSvolto.Mask = "00"
        Me.MTxtOrarioSvolto.Name = "MTxtOrarioSvolto"
        Me.MTxtOrarioSvolto.Size = New System.Drawing.Size(44, 22)
        Me.MTxtOrarioSvolto.TabIndex = 3
        Me.MTxtOrarioSvolto.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTxtOrarioSvolto.ValidatingType = GetType(Date)
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(261, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 22)
        Me.Label9.TabIndex = 149
        Me.Label9.Text = "Orario svolto"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CKRagioniStrutturali
        '
        Me.CKRagioniStrutturali.BackColor = System.Drawing.Color.Blue
        Me.CKRagioniStrutturali.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CKRagioniStrutturali.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKRagioniStrutturali.Location = New System.Drawing.Point(197, 130)
        Me.CKRagioniStrutturali.Name = "CKRagioniStrutturali"
        Me.CKRagioniStrutturali.Size = New System.Drawing.Size(32, 22)
        Me.CKRagioniStrutturali.TabIndex = 6
        Me.CKRagioniStrutturali.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 130)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(190, 22)
        Me.Label1.TabIndex = 146
        Me.Label1.Text = "Ragioni Strutturali"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbAnnoScolastico
        '
        Me.CmbAnnoScolastico.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbAnnoScolastico.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbAnnoScolastico.BackColor = System.Drawing.Color.Blue
        Me.CmbAnnoScolastico.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbAnnoScolastico.ForeColor = System.Drawing.Color.White
        Me.CmbAnnoScolastico.FormattingEnabled = True
        Me.CmbAnnoScolastico.Location = New System.Drawing.Point(197, 5)
        Me.CmbAnnoScolastico.Name = "CmbAnnoScolastico"
        Me.CmbAnnoScolastico.Size = New System.Drawing.Size(150, 24)
        Me.CmbAnnoScolastico.Sorted = True
        Me.CmbAnnoScolastico.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(190, 22)
        Me.Label2.TabIndex = 144
        Me.Label2.Text = "Mansione"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CmbMansione
        '
        Me.CmbMansione.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.CmbMansione.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbMansione.BackColor = System.Drawing.Color.Blue
        Me.CmbMansione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbMansione.ForeColor = System.Drawing.Color.White
        Me.CmbMansione.FormattingEnabled = True
        Me.CmbMansione.Location = New System.Drawing.Point(197, 30)
        Me.CmbMansione.Name = "CmbMansione"
        Me.CmbMansione.Size = New System.Drawing.Size(292, 24)
        Me.CmbMansione.Sorted = True
        Me.CmbMansione.TabIndex = 1
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 105)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(190, 22)
        Me.Label17.TabIndex = 140
        Me.Label17.Text = "Possesso Titolo"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 80)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(190, 22)
        Me.Label3.TabIndex = 139
        Me.Label3.Text = "Valido Carriera"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MTxtGiorni
        '
        Me.MTxtGiorni.BackColor = System.Drawing.Color.Blue
        Me.MTxtGiorni.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MTxtGiorni.ForeColor = System.Drawing.Color.White
        Me.MTxtGiorni.Location = New System.Drawing.Point(197, 55)
        Me.MTxtGiorni.Margin = New System.Windows.Forms.Padding(0)
        Me.MTxtGiorni.Mask = "000"
        Me.MTxtGiorni.Name = "MTxtGiorni"
        Me.MTxtGiorni.Size = New System.Drawing.Size(44, 22)
        Me.MTxtGiorni.TabIndex = 2
        Me.MTxtGiorni.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.MTxtGiorni.ValidatingType = GetType(Date)
        '
        'CkPossessoTitoloPerInsegnare
        '
        Me.CkPossessoTitoloPerInsegnare.BackColor = System.Drawing.Color.Blue
        Me.CkPossessoTitoloPerInsegnare.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CkPossessoTitoloPerInsegnare.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CkPossessoTitoloPerInsegnare.Location = New System.Drawing.Point(197, 105)
        Me.CkPossessoTitoloPerInsegnare.Name = "CkPossessoTitoloPerInsegnare"
        Me.CkPossessoTitoloPerInsegnare.Size = New System.Drawing.Size(32, 22)
        Me.CkPossessoTitoloPerInsegnare.TabIndex = 5
        Me.CkPossessoTitoloPerInsegnare.UseVisualStyleBackColor = False
        '
        'CKValidoCarriera
        '
        Me.CKValidoCarriera.BackColor = System.Drawing.Color.Blue
        Me.CKValidoCarriera.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CKValidoCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CKValidoCarriera.Location = New System.Drawing.Point(197, 80)
        Me.CKValidoCarriera.Name = "CKValidoCarriera"
        Me.CKValidoCarriera.Size = New System.Drawing.Size(32, 22)
        Me.CKValidoCarriera.TabIndex = 4
        Me.CKValidoCarriera.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(3, 55)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(190, 22)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "Giorni Lavorati"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(3, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(190, 22)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "AnnoScolastico"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BdnPreruoloReligione
        '
        Me.BdnPreruoloReligione.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BdnPreruoloReligione.AutoSize = False
        Me.BdnPreruoloReligione.CountItem = Me.BindingNavigatorCountItem
        Me.BdnPreruoloReligione.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BdnPreruoloReligione.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BdnPreruoloReligione.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnPreruoloReligione.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator1, Me.BdnAnniScolastici, Me.BdnDataInizio, Me.BdnDataFine, Me.BdnCkFiltro, Me.BdnDataFineAnnoCorrente})
        Me.BdnPreruoloReligione.Location = New System.Drawing.Point(0, 587)
        Me.BdnPreruoloReligione.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BdnPreruoloReligione.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BdnPreruoloReligione.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BdnPreruoloReligione.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BdnPreruoloReligione.Name = "BdnPreruoloReligione"
        Me.BdnPreruoloReligione.PositionItem = Me.BindingNavigatorPositionItem
        Me.BdnPreruoloReligione.Size = New System.Drawing.Size(884, 22)
        Me.BdnPreruoloReligione.TabIndex = 151
        Me.BdnPreruoloReligione.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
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
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorDeleteItem.Text = "Elimina"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveFirstItem.Text = "Sposta in prima posizione"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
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
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 19)
        Me.BindingNavigatorMoveNextItem.Text = "Sposta avanti"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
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
        'BdnDataInizio
        '
        Me.BdnDataInizio.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BdnDataInizio.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataInizio.Name = "BdnDataInizio"
        Me.BdnDataInizio.Size = New System.Drawing.Size(100, 22)
        Me.BdnDataInizio.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BdnDataFine
        '
        Me.BdnDataFine.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BdnDataFine.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataFine.Name = "BdnDataFine"
        Me.BdnDataFine.Size = New System.Drawing.Size(100, 22)
        Me.BdnDataFine.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BdnCkFiltro
        '
        Me.BdnCkFiltro.AutoSize = False
        Me.BdnCkFiltro.BackColor = System.Drawing.SystemColors.Control
        Me.BdnCkFiltro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BdnCkFiltro.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnCkFiltro.Image = CType(resources.GetObject("BdnCkFiltro.Image"), System.Drawing.Image)
        Me.BdnCkFiltro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BdnCkFiltro.Name = "BdnCkFiltro"
        Me.BdnCkFiltro.Size = New System.Drawing.Size(50, 22)
        Me.BdnCkFiltro.Text = "Filtro"
        '
        'BdnDataFineAnnoCorrente
        '
        Me.BdnDataFineAnnoCorrente.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BdnDataFineAnnoCorrente.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BdnDataFineAnnoCorrente.Name = "BdnDataFineAnnoCorrente"
        Me.BdnDataFineAnnoCorrente.Size = New System.Drawing.Size(100, 22)
        Me.BdnDataFineAnnoCorrente.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.CmdAzzera)
        Me.Panel1.Controls.Add(Me.CmdAnnulla)
        Me.Panel1.Controls.Add(Me.CmdElimina)
        Me.Panel1.Controls.Add(Me.CmdNuovo)
        Me.Panel1.Controls.Add(Me.CmdSalva)
        Me.Panel1.Controls.Add(Me.CmdStampaDatiUtili)
        Me.Panel1.Controls.Add(Me.CmdAggiornaDati)
        Me.Panel1.Controls.Add(Me.CmdChiudi)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 30)
        Me.Panel1.TabIndex = 150
        '
        'CmdAzzera
        '
        Me.CmdAzzera.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAzzera.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAzzera.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAzzera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAzzera.ForeColor = System.Drawing.Color.Black
        Me.CmdAzzera.Location = New System.Drawing.Point(632, 0)
        Me.CmdAzzera.Name = "CmdAzzera"
        Me.CmdAzzera.Size = New System.Drawing.Size(82, 26)
        Me.CmdAzzera.TabIndex = 7
        Me.CmdAzzera.Text = "Azzera"
        Me.CmdAzzera.UseVisualStyleBackColor = False
        '
        'CmdAnnulla
        '
        Me.CmdAnnulla.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAnnulla.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAnnulla.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAnnulla.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAnnulla.ForeColor = System.Drawing.Color.Black
        Me.CmdAnnulla.Location = New System.Drawing.Point(550, 0)
        Me.CmdAnnulla.Name = "CmdAnnulla"
        Me.CmdAnnulla.Size = New System.Drawing.Size(82, 26)
        Me.CmdAnnulla.TabIndex = 5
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
        Me.CmdElimina.Location = New System.Drawing.Point(440, 0)
        Me.CmdElimina.Name = "CmdElimina"
        Me.CmdElimina.Size = New System.Drawing.Size(110, 26)
        Me.CmdElimina.TabIndex = 4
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
        Me.CmdNuovo.Location = New System.Drawing.Point(330, 0)
        Me.CmdNuovo.Name = "CmdNuovo"
        Me.CmdNuovo.Size = New System.Drawing.Size(110, 26)
        Me.CmdNuovo.TabIndex = 3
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
        Me.CmdSalva.Location = New System.Drawing.Point(220, 0)
        Me.CmdSalva.Name = "CmdSalva"
        Me.CmdSalva.Size = New System.Drawing.Size(110, 26)
        Me.CmdSalva.TabIndex = 2
        Me.CmdSalva.Text = "&Salva"
        Me.CmdSalva.UseVisualStyleBackColor = False
        '
        'CmdStampaDatiUtili
        '
        Me.CmdStampaDatiUtili.BackColor = System.Drawing.SystemColors.Control
        Me.CmdStampaDatiUtili.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdStampaDatiUtili.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdStampaDatiUtili.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdStampaDatiUtili.ForeColor = System.Drawing.Color.Black
        Me.CmdStampaDatiUtili.Location = New System.Drawing.Point(110, 0)
        Me.CmdStampaDatiUtili.Name = "CmdStampaDatiUtili"
        Me.CmdStampaDatiUtili.Size = New System.Drawing.Size(110, 26)
        Me.CmdStampaDatiUtili.TabIndex = 1
        Me.CmdStampaDatiUtili.Text = "Stam&pa"
        Me.CmdStampaDatiUtili.UseVisualStyleBackColor = False
        '
        'CmdAggiornaDati
        '
        Me.CmdAggiornaDati.BackColor = System.Drawing.SystemColors.Control
        Me.CmdAggiornaDati.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdAggiornaDati.Dock = System.Windows.Forms.DockStyle.Left
        Me.CmdAggiornaDati.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdAggiornaDati.ForeColor = System.Drawing.Color.Black
        Me.CmdAggiornaDati.Location = New System.Drawing.Point(0, 0)
        Me.CmdAggiornaDati.Name = "CmdAggiornaDati"
        Me.CmdAggiornaDati.Size = New System.Drawing.Size(110, 26)
        Me.CmdAggiornaDati.TabIndex = 0
        Me.CmdAggiornaDati.Text = "&Aggiorna P.T."
        Me.ToolTip1.SetToolTip(Me.CmdAggiornaDati, "Aggiorna Dato Possesso Titolo")
        Me.CmdAggiornaDati.UseVisualStyleBackColor = False
        '
        'CmdChiudi
        '
        Me.CmdChiudi.BackColor = System.Drawing.SystemColors.Control
        Me.CmdChiudi.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CmdChiudi.Dock = System.Windows.Forms.DockStyle.Right
        Me.CmdChiudi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdChiudi.ForeColor = System.Drawing.Color.Black
        Me.CmdChiudi.Location = New System.Drawing.Point(769, 0)
        Me.CmdChiudi.Name = "CmdChiudi"
        Me.CmdChiudi.Size = New System.Drawing.Size(111, 26)
        Me.CmdChiudi.TabIndex = 6
        Me.CmdChiudi.Text = "Chiudi"
        Me.CmdChiudi.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightSeaGreen
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Ck_DataFornita)
        Me.Panel2.Controls.Add(Me.EtiAnniPreruolo)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.EtiDataRichiestaRicostruzioneCarriera)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.EtiDataInizioPossessoTitoloRilevata)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.EtiDataInizioPossessoTitoloFornita)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Location = New System.Drawing.Point(615, 37)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(265, 164)
        Me.Panel2.TabIndex = 153
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 98)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 22)
        Me.Label8.TabIndex = 154
        Me.Label8.Text = "Data Ricostuz. Carriera"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Ck_DataFornita
        '
        Me.Ck_DataFornita.BackColor = System.Drawing.Color.Blue
        Me.Ck_DataFornita.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Ck_DataFornita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ck_DataFornita.Location = New System.Drawing.Point(103, 31)
        Me.Ck_DataFornita.Name = "Ck_DataFornita"
        Me.Ck_DataFornita.Size = New System.Drawing.Size(49, 22)
        Me.Ck_DataFornita.TabIndex = 153
        Me.Ck_DataFornita.UseVisualStyleBackColor = False
        '
        'EtiAnniPreruolo
        '
        Me.EtiAnniPreruolo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiAnniPreruolo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiAnniPreruolo.Location = New System.Drawing.Point(155, 122)
        Me.EtiAnniPreruolo.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiAnniPreruolo.Name = "EtiAnniPreruolo"
        Me.EtiAnniPreruolo.Size = New System.Drawing.Size(100, 22)
        Me.EtiAnniPreruolo.TabIndex = 152
        Me.EtiAnniPreruolo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 22)
        Me.Label7.TabIndex = 151
        Me.Label7.Text = "Anni Preruolo Validi"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDataRichiestaRicostruzioneCarriera
        '
        Me.EtiDataRichiestaRicostruzioneCarriera.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataRichiestaRicostruzioneCarriera.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataRichiestaRicostruzioneCarriera.Location = New System.Drawing.Point(155, 97)
        Me.EtiDataRichiestaRicostruzioneCarriera.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiDataRichiestaRicostruzioneCarriera.Name = "EtiDataRichiestaRicostruzioneCarriera"
        Me.EtiDataRichiestaRicostruzioneCarriera.Size = New System.Drawing.Size(100, 22)
        Me.EtiDataRichiestaRicostruzioneCarriera.TabIndex = 150
        Me.EtiDataRichiestaRicostruzioneCarriera.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(149, 22)
        Me.Label6.TabIndex = 149
        Me.Label6.Text = "Rilevata"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDataInizioPossessoTitoloRilevata
        '
        Me.EtiDataInizioPossessoTitoloRilevata.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataInizioPossessoTitoloRilevata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataInizioPossessoTitoloRilevata.Location = New System.Drawing.Point(155, 55)
        Me.EtiDataInizioPossessoTitoloRilevata.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiDataInizioPossessoTitoloRilevata.Name = "EtiDataInizioPossessoTitoloRilevata"
        Me.EtiDataInizioPossessoTitoloRilevata.Size = New System.Drawing.Size(100, 22)
        Me.EtiDataInizioPossessoTitoloRilevata.TabIndex = 148
        Me.EtiDataInizioPossessoTitoloRilevata.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 31)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 22)
        Me.Label5.TabIndex = 147
        Me.Label5.Text = "Fornita"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtiDataInizioPossessoTitoloFornita
        '
        Me.EtiDataInizioPossessoTitoloFornita.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.EtiDataInizioPossessoTitoloFornita.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiDataInizioPossessoTitoloFornita.Location = New System.Drawing.Point(155, 31)
        Me.EtiDataInizioPossessoTitoloFornita.Margin = New System.Windows.Forms.Padding(0)
        Me.EtiDataInizioPossessoTitoloFornita.Name = "EtiDataInizioPossessoTitoloFornita"
        Me.EtiDataInizioPossessoTitoloFornita.Size = New System.Drawing.Size(100, 22)
        Me.EtiDataInizioPossessoTitoloFornita.TabIndex = 146
        Me.EtiDataInizioPossessoTitoloFornita.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(251, 22)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "Data Possesso Titolo"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GrdDatiUtiliPreruolo
        '
        Me.GrdDatiUtiliPreruolo.AllowUserToAddRows = False
        Me.GrdDatiUtiliPreruolo.AllowUserToOrderColumns = True
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GrdDatiUtiliPreruolo.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.GrdDatiUtiliPreruolo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GrdDatiUtiliPreruolo.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.GrdDatiUtiliPreruolo.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.GrdDatiUtiliPreruolo.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDatiUtiliPreruolo.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.GrdDatiUtiliPreruolo.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GrdDatiUtiliPreruolo.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.C_Mansione, Me.AnnoScolastico, Me.Giorni, Me.Column2, Me.PossessoTitolo, Me.ValidoCarriera, Me.c_ValidoCarriera, Me.Column1, Me.MesiUtili, Me.Motivazione, Me.DataInizio, Me.DataFine, Me.CodiceMotivazione})
        Me.GrdDatiUtiliPreruolo.Location = New System.Drawing.Point(7, 206)
        Me.GrdDatiUtiliPreruolo.MultiSelect = False
        Me.GrdDatiUtiliPreruolo.Name = "GrdDatiUtiliPreruolo"
        Me.GrdDatiUtiliPreruolo.RowHeadersWidth = 20
        Me.GrdDatiUtiliPreruolo.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GrdDatiUtiliPreruolo.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.GrdDatiUtiliPreruolo.RowTemplate.Height = 20
        Me.GrdDatiUtiliPreruolo.Size = New System.Drawing.Size(873, 369)
        Me.GrdDatiUtiliPreruolo.TabIndex = 149
        '
        'C_Mansione
        '
        Me.C_Mansione.DataPropertyName = "C_Mansione"
        Me.C_Mansione.HeaderText = "Mansione"
        Me.C_Mansione.Name = "C_Mansione"
        Me.C_Mansione.ReadOnly = True
        Me.C_Mansione.Width = 170
        '
        'AnnoScolastico
        '
        Me.AnnoScolastico.DataPropertyName = "C_AnnoScolastico"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.AnnoScolastico.DefaultCellStyle = DataGridViewCellStyle2
        Me.AnnoScolastico.HeaderText = "Anno Scolastico"
        Me.AnnoScolastico.Name = "AnnoScolastico"
        Me.AnnoScolastico.ReadOnly = True
        Me.AnnoScolastico.Width = 80
        '
        'Giorni
        '
        Me.Giorni.DataPropertyName = "Giorni"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.Giorni.DefaultCellStyle = DataGridViewCellStyle3
        Me.Giorni.HeaderText = "Giorni"
        Me.Giorni.Name = "Giorni"
        Me.Giorni.ReadOnly = True
        Me.Giorni.Width = 46
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "OrarioSvolto"
        Me.Column2.HeaderText = "Ore Fatte"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 39
        '
        'PossessoTitolo
        '
        Me.PossessoTitolo.DataPropertyName = "PossessoTitolo"
        Me.PossessoTitolo.HeaderText = "Poss. Titolo"
        Me.PossessoTitolo.Name = "PossessoTitolo"
        Me.PossessoTitolo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PossessoTitolo.Width = 50
        '
        'ValidoCarriera
        '
        Me.ValidoCarriera.DataPropertyName = "ValidoCarriera"
        Me.ValidoCarriera.HeaderText = "Valido Carrier."
        Me.ValidoCarriera.Name = "ValidoCarriera"
        Me.ValidoCarriera.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ValidoCarriera.Width = 50
        '
        'c_ValidoCarriera
        '
        Me.c_ValidoCarriera.DataPropertyName = "C_ValidoCarriera"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.NullValue = False
        DataGridViewCellStyle4.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.c_ValidoCarriera.DefaultCellStyle = DataGridViewCellStyle4
        Me.c_ValidoCarriera.HeaderText = "Anno Valido"
        Me.c_ValidoCarriera.Name = "c_ValidoCarriera"
        Me.c_ValidoCarriera.ReadOnly = True
        Me.c_ValidoCarriera.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.c_ValidoCarriera.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.c_ValidoCarriera.Width = 50
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "RagioniStrutturali"
        Me.Column1.HeaderText = "Ragioni Struttur."
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column1.Width = 55
        '
        'MesiUtili
        '
        Me.MesiUtili.DataPropertyName = "MesiUtili"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.MesiUtili.DefaultCellStyle = DataGridViewCellStyle5
        Me.MesiUtili.HeaderText = "Mesi Validi"
        Me.MesiUtili.Name = "MesiUtili"
        Me.MesiUtili.Width = 50
        '
        'Motivazione
        '
        Me.Motivazione.DataPropertyName = "C_Motivazione"
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Motivazione.DefaultCellStyle = DataGridViewCellStyle6
        Me.Motivazione.HeaderText = "Motivazione"
        Me.Motivazione.Name = "Motivazione"
        Me.Motivazione.Width = 240
        '
        'DataInizio
        '
        Me.DataInizio.DataPropertyName = "C_DataInizio"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Format = "d"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.DataInizio.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataInizio.HeaderText = "Inizio Anno"
        Me.DataInizio.Name = "DataInizio"
        Me.DataInizio.Visible = False
        Me.DataInizio.Width = 80
        '
        'DataFine
        '
        Me.DataFine.DataPropertyName = "C_DataFine"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataFine.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataFine.HeaderText = "Fine Anno"
        Me.DataFine.Name = "DataFine"
        Me.DataFine.Visible = False
        Me.DataFine.Width = 80
        '
        'CodiceMotivazione
        '
        Me.CodiceMotivazione.DataPropertyName = "CodiceMotivazione"
        Me.CodiceMotivazione.HeaderText = "Column3"
        Me.CodiceMotivazione.Name = "CodiceMotivazione"
        Me.CodiceMotivazione.Visible = False
        '
        'FrmDatiUtiliPreruoloReligione
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 609)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanelTesto)
        Me.Controls.Add(Me.BdnPreruoloReligione)
        Me.Controls.Add(Me.GrdDatiUtiliPreruolo)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "FrmDatiUtiliPreruoloReligione"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dati Utili Preruolo Religione"
        Me.PanelTesto.ResumeLayout(False)
        Me.PanelTesto.PerformLayout()
        CType(Me.BdnPreruoloReligione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BdnPreruoloReligione.ResumeLayout(False)
        Me.BdnPreruoloReligione.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.GrdDatiUtiliPreruolo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelTesto As System.Windows.Forms.Panel
    Friend WithEvents CKRagioniStrutturali As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbAnnoScolastico As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmbMansione As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MTxtGiorni As System.Windows.Forms.MaskedTextBox
    Friend WithEvents CkPossessoTitoloPerInsegnare As System.Windows.Forms.CheckBox
    Friend WithEvents CKValidoCarriera As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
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
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BdnAnniScolastici As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents BdnDataInizio As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BdnDataFine As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BdnCkFiltro As System.Windows.Forms.ToolStripButton
    Friend WithEvents BdnDataFineAnnoCorrente As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CmdAnnulla As System.Windows.Forms.Button
    Friend WithEvents CmdElimina As System.Windows.Forms.Button
    Friend WithEvents CmdNuovo As System.Windows.Forms.Button
    Friend WithEvents CmdSalva As System.Windows.Forms.Button
    Friend WithEvents CmdStampaDatiUtili As System.Windows.Forms.Button
    Friend WithEvents CmdAggiornaDati As System.Windows.Forms.Button
    Friend WithEvents CmdChiudi As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EtiDataInizioPossessoTitoloFornita As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EtiDataInizioPossessoTitoloRilevata As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents EtiDataRichiestaRicostruzioneCarriera As System.Windows.Forms.Label
    Friend WithEvents EtiAnniPreruolo As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Ck_DataFornita As System.Windows.Forms.CheckBox
    Friend WithEvents MTxtOrarioSvolto As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CmdAzzera As System.Windows.Forms.Button
    Private WithEvents GrdDatiUtiliPreruolo As System.Windows.Forms.DataGridView
    Friend WithEvents EtiC_Motivazione As System.Windows.Forms.Label
    Friend WithEvents C_Mansione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnnoScolastico As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Giorni As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PossessoTitolo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ValidoCarriera As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_ValidoCarriera As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents MesiUtili As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Motivazione As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataInizio As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataFine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CodiceMotivazione As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
