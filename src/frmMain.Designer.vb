<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tpBuLi = New System.Windows.Forms.TabControl()
        Me.tpListen = New System.Windows.Forms.TabPage()
        Me.scRangliste = New System.Windows.Forms.SplitContainer()
        Me.gbRangliste = New System.Windows.Forms.GroupBox()
        Me.lblWinner = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.dgvRangTG = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsRangTipgeber = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBuLiDB = New BuLi.dsBuLiDB()
        Me.gbTabelle = New System.Windows.Forms.GroupBox()
        Me.wbBuLiTabelle = New System.Windows.Forms.WebBrowser()
        Me.tpTGTip = New System.Windows.Forms.TabPage()
        Me.scTGT = New System.Windows.Forms.SplitContainer()
        Me.scTipST = New System.Windows.Forms.SplitContainer()
        Me.gbTipTG = New System.Windows.Forms.GroupBox()
        Me.dgvTipFilterTG = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsTipTG = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbTipSpieltag = New System.Windows.Forms.GroupBox()
        Me.lvSpieltag = New System.Windows.Forms.ListView()
        Me.ilSpieltag = New System.Windows.Forms.ImageList(Me.components)
        Me.gbTipTip = New System.Windows.Forms.GroupBox()
        Me.dgvTipFilterTip = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.bsTipColTB = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsTipTGT = New System.Windows.Forms.BindingSource(Me.components)
        Me.tpErgebnisse = New System.Windows.Forms.TabPage()
        Me.scErgebnisse = New System.Windows.Forms.SplitContainer()
        Me.gbErgSpieltag = New System.Windows.Forms.GroupBox()
        Me.lvErgSpieltag = New System.Windows.Forms.ListView()
        Me.gbErgBegegnung = New System.Windows.Forms.GroupBox()
        Me.dgvErgBegegnung = New System.Windows.Forms.DataGridView()
        Me.Begegnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErgHeimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErgGastDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunkteHeimDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PunkteGastDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsErgBegegnung = New System.Windows.Forms.BindingSource(Me.components)
        Me.tpStammdaten = New System.Windows.Forms.TabPage()
        Me.scStammMain = New System.Windows.Forms.SplitContainer()
        Me.scStammTop = New System.Windows.Forms.SplitContainer()
        Me.gbTipgeber = New System.Windows.Forms.GroupBox()
        Me.dgvStammTipgeber = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsStammTipgeber = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbTeam = New System.Windows.Forms.GroupBox()
        Me.dgvStammTeam = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsStammTeam = New System.Windows.Forms.BindingSource(Me.components)
        Me.gbBegegnung = New System.Windows.Forms.GroupBox()
        Me.scStammBottom = New System.Windows.Forms.SplitContainer()
        Me.scStammBegegnung = New System.Windows.Forms.SplitContainer()
        Me.dgvStammSpieltag = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsStammSpieltag = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgvStammBegegnung = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.bsStammColTeamH = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.bsStammColTeamG = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsStammSTB = New System.Windows.Forms.BindingSource(Me.components)
        Me.pbBuLi = New System.Windows.Forms.PictureBox()
        Me.bsRangTeam = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsErgSpieltag = New System.Windows.Forms.BindingSource(Me.components)
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.btSpeichern = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRangPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnErgPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnRangExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnErgExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsStammColSTB = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsErgBegegnungTip = New System.Windows.Forms.BindingSource(Me.components)
        Me.tpBuLi.SuspendLayout()
        Me.tpListen.SuspendLayout()
        CType(Me.scRangliste, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scRangliste.Panel1.SuspendLayout()
        Me.scRangliste.Panel2.SuspendLayout()
        Me.scRangliste.SuspendLayout()
        Me.gbRangliste.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRangTG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRangTipgeber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBuLiDB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTabelle.SuspendLayout()
        Me.tpTGTip.SuspendLayout()
        CType(Me.scTGT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scTGT.Panel1.SuspendLayout()
        Me.scTGT.Panel2.SuspendLayout()
        Me.scTGT.SuspendLayout()
        CType(Me.scTipST, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scTipST.Panel1.SuspendLayout()
        Me.scTipST.Panel2.SuspendLayout()
        Me.scTipST.SuspendLayout()
        Me.gbTipTG.SuspendLayout()
        CType(Me.dgvTipFilterTG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTipTG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTipSpieltag.SuspendLayout()
        Me.gbTipTip.SuspendLayout()
        CType(Me.dgvTipFilterTip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTipColTB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTipTGT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpErgebnisse.SuspendLayout()
        CType(Me.scErgebnisse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scErgebnisse.Panel1.SuspendLayout()
        Me.scErgebnisse.Panel2.SuspendLayout()
        Me.scErgebnisse.SuspendLayout()
        Me.gbErgSpieltag.SuspendLayout()
        Me.gbErgBegegnung.SuspendLayout()
        CType(Me.dgvErgBegegnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsErgBegegnung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpStammdaten.SuspendLayout()
        CType(Me.scStammMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scStammMain.Panel1.SuspendLayout()
        Me.scStammMain.Panel2.SuspendLayout()
        Me.scStammMain.SuspendLayout()
        CType(Me.scStammTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scStammTop.Panel1.SuspendLayout()
        Me.scStammTop.Panel2.SuspendLayout()
        Me.scStammTop.SuspendLayout()
        Me.gbTipgeber.SuspendLayout()
        CType(Me.dgvStammTipgeber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStammTipgeber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbTeam.SuspendLayout()
        CType(Me.dgvStammTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStammTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbBegegnung.SuspendLayout()
        CType(Me.scStammBottom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scStammBottom.Panel1.SuspendLayout()
        Me.scStammBottom.Panel2.SuspendLayout()
        Me.scStammBottom.SuspendLayout()
        CType(Me.scStammBegegnung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scStammBegegnung.Panel1.SuspendLayout()
        Me.scStammBegegnung.Panel2.SuspendLayout()
        Me.scStammBegegnung.SuspendLayout()
        CType(Me.dgvStammSpieltag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStammSpieltag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvStammBegegnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStammColTeamH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStammColTeamG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStammSTB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBuLi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsRangTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsErgSpieltag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuMain.SuspendLayout()
        CType(Me.bsStammColSTB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsErgBegegnungTip, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tpBuLi
        '
        Me.tpBuLi.Controls.Add(Me.tpListen)
        Me.tpBuLi.Controls.Add(Me.tpTGTip)
        Me.tpBuLi.Controls.Add(Me.tpErgebnisse)
        Me.tpBuLi.Controls.Add(Me.tpStammdaten)
        Me.tpBuLi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpBuLi.Location = New System.Drawing.Point(0, 24)
        Me.tpBuLi.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.tpBuLi.Name = "tpBuLi"
        Me.tpBuLi.SelectedIndex = 0
        Me.tpBuLi.Size = New System.Drawing.Size(1072, 653)
        Me.tpBuLi.TabIndex = 0
        '
        'tpListen
        '
        Me.tpListen.Controls.Add(Me.scRangliste)
        Me.tpListen.Location = New System.Drawing.Point(4, 24)
        Me.tpListen.Margin = New System.Windows.Forms.Padding(4)
        Me.tpListen.Name = "tpListen"
        Me.tpListen.Size = New System.Drawing.Size(1064, 625)
        Me.tpListen.TabIndex = 2
        Me.tpListen.Text = "Ranglisten"
        Me.tpListen.UseVisualStyleBackColor = True
        '
        'scRangliste
        '
        Me.scRangliste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scRangliste.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.scRangliste.IsSplitterFixed = True
        Me.scRangliste.Location = New System.Drawing.Point(0, 0)
        Me.scRangliste.Margin = New System.Windows.Forms.Padding(4)
        Me.scRangliste.Name = "scRangliste"
        '
        'scRangliste.Panel1
        '
        Me.scRangliste.Panel1.Controls.Add(Me.gbRangliste)
        '
        'scRangliste.Panel2
        '
        Me.scRangliste.Panel2.Controls.Add(Me.gbTabelle)
        Me.scRangliste.Size = New System.Drawing.Size(1064, 625)
        Me.scRangliste.SplitterDistance = 417
        Me.scRangliste.TabIndex = 0
        '
        'gbRangliste
        '
        Me.gbRangliste.Controls.Add(Me.lblWinner)
        Me.gbRangliste.Controls.Add(Me.PictureBox1)
        Me.gbRangliste.Controls.Add(Me.dgvRangTG)
        Me.gbRangliste.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbRangliste.Location = New System.Drawing.Point(0, 0)
        Me.gbRangliste.Margin = New System.Windows.Forms.Padding(4)
        Me.gbRangliste.Name = "gbRangliste"
        Me.gbRangliste.Padding = New System.Windows.Forms.Padding(4)
        Me.gbRangliste.Size = New System.Drawing.Size(417, 625)
        Me.gbRangliste.TabIndex = 1
        Me.gbRangliste.TabStop = False
        Me.gbRangliste.Text = "Rangliste Tipper"
        '
        'lblWinner
        '
        Me.lblWinner.AutoSize = True
        Me.lblWinner.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWinner.Font = New System.Drawing.Font("Harlow Solid Italic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWinner.Location = New System.Drawing.Point(188, 493)
        Me.lblWinner.Name = "lblWinner"
        Me.lblWinner.Size = New System.Drawing.Size(30, 26)
        Me.lblWinner.TabIndex = 2
        Me.lblWinner.Text = "..."
        Me.lblWinner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 335)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(409, 286)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'dgvRangTG
        '
        Me.dgvRangTG.AllowUserToAddRows = False
        Me.dgvRangTG.AllowUserToDeleteRows = False
        Me.dgvRangTG.AllowUserToResizeColumns = False
        Me.dgvRangTG.AllowUserToResizeRows = False
        Me.dgvRangTG.AutoGenerateColumns = False
        Me.dgvRangTG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvRangTG.BackgroundColor = System.Drawing.Color.White
        Me.dgvRangTG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvRangTG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn19})
        Me.dgvRangTG.DataSource = Me.bsRangTipgeber
        Me.dgvRangTG.Dock = System.Windows.Forms.DockStyle.Top
        Me.dgvRangTG.Location = New System.Drawing.Point(4, 20)
        Me.dgvRangTG.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvRangTG.Name = "dgvRangTG"
        Me.dgvRangTG.ReadOnly = True
        Me.dgvRangTG.Size = New System.Drawing.Size(409, 315)
        Me.dgvRangTG.TabIndex = 0
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn11.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "PunkteSum"
        Me.DataGridViewTextBoxColumn19.HeaderText = "Punkte"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 69
        '
        'bsRangTipgeber
        '
        Me.bsRangTipgeber.DataMember = "Tippgeber"
        Me.bsRangTipgeber.DataSource = Me.DsBuLiDB
        '
        'DsBuLiDB
        '
        Me.DsBuLiDB.DataSetName = "dsBuLiDB"
        Me.DsBuLiDB.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'gbTabelle
        '
        Me.gbTabelle.Controls.Add(Me.wbBuLiTabelle)
        Me.gbTabelle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTabelle.Location = New System.Drawing.Point(0, 0)
        Me.gbTabelle.Margin = New System.Windows.Forms.Padding(4)
        Me.gbTabelle.Name = "gbTabelle"
        Me.gbTabelle.Padding = New System.Windows.Forms.Padding(4)
        Me.gbTabelle.Size = New System.Drawing.Size(643, 625)
        Me.gbTabelle.TabIndex = 2
        Me.gbTabelle.TabStop = False
        Me.gbTabelle.Text = "BundesLiga Tabelle"
        '
        'wbBuLiTabelle
        '
        Me.wbBuLiTabelle.AllowNavigation = False
        Me.wbBuLiTabelle.AllowWebBrowserDrop = False
        Me.wbBuLiTabelle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.wbBuLiTabelle.IsWebBrowserContextMenuEnabled = False
        Me.wbBuLiTabelle.Location = New System.Drawing.Point(4, 20)
        Me.wbBuLiTabelle.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbBuLiTabelle.Name = "wbBuLiTabelle"
        Me.wbBuLiTabelle.ScrollBarsEnabled = False
        Me.wbBuLiTabelle.Size = New System.Drawing.Size(635, 601)
        Me.wbBuLiTabelle.TabIndex = 0
        Me.wbBuLiTabelle.Url = New System.Uri("", System.UriKind.Relative)
        Me.wbBuLiTabelle.WebBrowserShortcutsEnabled = False
        '
        'tpTGTip
        '
        Me.tpTGTip.Controls.Add(Me.scTGT)
        Me.tpTGTip.Location = New System.Drawing.Point(4, 24)
        Me.tpTGTip.Name = "tpTGTip"
        Me.tpTGTip.Size = New System.Drawing.Size(1064, 625)
        Me.tpTGTip.TabIndex = 4
        Me.tpTGTip.Text = "Tips eintragen"
        Me.tpTGTip.UseVisualStyleBackColor = True
        '
        'scTGT
        '
        Me.scTGT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scTGT.IsSplitterFixed = True
        Me.scTGT.Location = New System.Drawing.Point(0, 0)
        Me.scTGT.Name = "scTGT"
        '
        'scTGT.Panel1
        '
        Me.scTGT.Panel1.AutoScroll = True
        Me.scTGT.Panel1.Controls.Add(Me.scTipST)
        '
        'scTGT.Panel2
        '
        Me.scTGT.Panel2.Controls.Add(Me.gbTipTip)
        Me.scTGT.Size = New System.Drawing.Size(1064, 625)
        Me.scTGT.SplitterDistance = 353
        Me.scTGT.TabIndex = 0
        '
        'scTipST
        '
        Me.scTipST.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scTipST.IsSplitterFixed = True
        Me.scTipST.Location = New System.Drawing.Point(0, 0)
        Me.scTipST.Name = "scTipST"
        Me.scTipST.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scTipST.Panel1
        '
        Me.scTipST.Panel1.Controls.Add(Me.gbTipTG)
        '
        'scTipST.Panel2
        '
        Me.scTipST.Panel2.Controls.Add(Me.gbTipSpieltag)
        Me.scTipST.Size = New System.Drawing.Size(353, 625)
        Me.scTipST.SplitterDistance = 312
        Me.scTipST.TabIndex = 1
        '
        'gbTipTG
        '
        Me.gbTipTG.Controls.Add(Me.dgvTipFilterTG)
        Me.gbTipTG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTipTG.Location = New System.Drawing.Point(0, 0)
        Me.gbTipTG.Name = "gbTipTG"
        Me.gbTipTG.Size = New System.Drawing.Size(353, 312)
        Me.gbTipTG.TabIndex = 2
        Me.gbTipTG.TabStop = False
        Me.gbTipTG.Text = "Tipgeber"
        '
        'dgvTipFilterTG
        '
        Me.dgvTipFilterTG.AllowUserToAddRows = False
        Me.dgvTipFilterTG.AllowUserToDeleteRows = False
        Me.dgvTipFilterTG.AllowUserToResizeColumns = False
        Me.dgvTipFilterTG.AllowUserToResizeRows = False
        Me.dgvTipFilterTG.AutoGenerateColumns = False
        Me.dgvTipFilterTG.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvTipFilterTG.BackgroundColor = System.Drawing.Color.White
        Me.dgvTipFilterTG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTipFilterTG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn16})
        Me.dgvTipFilterTG.DataSource = Me.bsTipTG
        Me.dgvTipFilterTG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTipFilterTG.Location = New System.Drawing.Point(3, 19)
        Me.dgvTipFilterTG.Name = "dgvTipFilterTG"
        Me.dgvTipFilterTG.ReadOnly = True
        Me.dgvTipFilterTG.RowTemplate.Height = 28
        Me.dgvTipFilterTG.Size = New System.Drawing.Size(347, 290)
        Me.dgvTipFilterTG.TabIndex = 0
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "PunkteSum"
        Me.DataGridViewTextBoxColumn16.HeaderText = "Punkte"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 69
        '
        'bsTipTG
        '
        Me.bsTipTG.DataMember = "Tippgeber"
        Me.bsTipTG.DataSource = Me.DsBuLiDB
        '
        'gbTipSpieltag
        '
        Me.gbTipSpieltag.Controls.Add(Me.lvSpieltag)
        Me.gbTipSpieltag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTipSpieltag.Location = New System.Drawing.Point(0, 0)
        Me.gbTipSpieltag.Name = "gbTipSpieltag"
        Me.gbTipSpieltag.Size = New System.Drawing.Size(353, 309)
        Me.gbTipSpieltag.TabIndex = 1
        Me.gbTipSpieltag.TabStop = False
        Me.gbTipSpieltag.Text = "Spieltag"
        '
        'lvSpieltag
        '
        Me.lvSpieltag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvSpieltag.LargeImageList = Me.ilSpieltag
        Me.lvSpieltag.Location = New System.Drawing.Point(3, 19)
        Me.lvSpieltag.Name = "lvSpieltag"
        Me.lvSpieltag.Size = New System.Drawing.Size(347, 287)
        Me.lvSpieltag.SmallImageList = Me.ilSpieltag
        Me.lvSpieltag.TabIndex = 0
        Me.lvSpieltag.UseCompatibleStateImageBehavior = False
        Me.lvSpieltag.View = System.Windows.Forms.View.List
        '
        'ilSpieltag
        '
        Me.ilSpieltag.ImageStream = CType(resources.GetObject("ilSpieltag.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilSpieltag.TransparentColor = System.Drawing.Color.Transparent
        Me.ilSpieltag.Images.SetKeyName(0, "Science-Minus2-Math-icon.png")
        Me.ilSpieltag.Images.SetKeyName(1, "number_1.png")
        Me.ilSpieltag.Images.SetKeyName(2, "number_2.png")
        Me.ilSpieltag.Images.SetKeyName(3, "number_3.png")
        Me.ilSpieltag.Images.SetKeyName(4, "number_4.png")
        Me.ilSpieltag.Images.SetKeyName(5, "number_5.png")
        Me.ilSpieltag.Images.SetKeyName(6, "number_6.png")
        Me.ilSpieltag.Images.SetKeyName(7, "number_7.png")
        Me.ilSpieltag.Images.SetKeyName(8, "number_8.png")
        Me.ilSpieltag.Images.SetKeyName(9, "number_9.png")
        Me.ilSpieltag.Images.SetKeyName(10, "number_10.png")
        Me.ilSpieltag.Images.SetKeyName(11, "number_11.png")
        Me.ilSpieltag.Images.SetKeyName(12, "number_12.png")
        Me.ilSpieltag.Images.SetKeyName(13, "number_13.png")
        Me.ilSpieltag.Images.SetKeyName(14, "number_14.png")
        Me.ilSpieltag.Images.SetKeyName(15, "number_15.png")
        Me.ilSpieltag.Images.SetKeyName(16, "number_16.png")
        Me.ilSpieltag.Images.SetKeyName(17, "number_17.png")
        Me.ilSpieltag.Images.SetKeyName(18, "number_18.png")
        Me.ilSpieltag.Images.SetKeyName(19, "number_19.png")
        Me.ilSpieltag.Images.SetKeyName(20, "number_20.png")
        Me.ilSpieltag.Images.SetKeyName(21, "number_21.png")
        Me.ilSpieltag.Images.SetKeyName(22, "number_22.png")
        Me.ilSpieltag.Images.SetKeyName(23, "number_23.png")
        Me.ilSpieltag.Images.SetKeyName(24, "number_24.png")
        Me.ilSpieltag.Images.SetKeyName(25, "number_25.png")
        Me.ilSpieltag.Images.SetKeyName(26, "number_26.png")
        Me.ilSpieltag.Images.SetKeyName(27, "number_27.png")
        Me.ilSpieltag.Images.SetKeyName(28, "number_28.png")
        Me.ilSpieltag.Images.SetKeyName(29, "number_29.png")
        Me.ilSpieltag.Images.SetKeyName(30, "number_30.png")
        Me.ilSpieltag.Images.SetKeyName(31, "number_31.png")
        Me.ilSpieltag.Images.SetKeyName(32, "number_32.png")
        Me.ilSpieltag.Images.SetKeyName(33, "number_33.png")
        Me.ilSpieltag.Images.SetKeyName(34, "number_34.png")
        '
        'gbTipTip
        '
        Me.gbTipTip.Controls.Add(Me.dgvTipFilterTip)
        Me.gbTipTip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTipTip.Location = New System.Drawing.Point(0, 0)
        Me.gbTipTip.Name = "gbTipTip"
        Me.gbTipTip.Size = New System.Drawing.Size(707, 625)
        Me.gbTipTip.TabIndex = 2
        Me.gbTipTip.TabStop = False
        Me.gbTipTip.Text = "Tips"
        '
        'dgvTipFilterTip
        '
        Me.dgvTipFilterTip.AllowUserToAddRows = False
        Me.dgvTipFilterTip.AllowUserToDeleteRows = False
        Me.dgvTipFilterTip.AllowUserToResizeColumns = False
        Me.dgvTipFilterTip.AllowUserToResizeRows = False
        Me.dgvTipFilterTip.AutoGenerateColumns = False
        Me.dgvTipFilterTip.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvTipFilterTip.BackgroundColor = System.Drawing.Color.White
        Me.dgvTipFilterTip.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTipFilterTip.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.dgvTipFilterTip.DataSource = Me.bsTipTGT
        Me.dgvTipFilterTip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTipFilterTip.Location = New System.Drawing.Point(3, 19)
        Me.dgvTipFilterTip.Name = "dgvTipFilterTip"
        Me.dgvTipFilterTip.RowTemplate.Height = 28
        Me.dgvTipFilterTip.Size = New System.Drawing.Size(701, 603)
        Me.dgvTipFilterTip.TabIndex = 1
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "BegegnungID"
        Me.DataGridViewTextBoxColumn20.DataSource = Me.bsTipColTB
        Me.DataGridViewTextBoxColumn20.DisplayMember = "Begegnung"
        Me.DataGridViewTextBoxColumn20.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.DataGridViewTextBoxColumn20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn20.HeaderText = "Begegnung"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn20.ValueMember = "ID"
        '
        'bsTipColTB
        '
        Me.bsTipColTB.DataMember = "Begegnung"
        Me.bsTipColTB.DataSource = Me.DsBuLiDB
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "TorHeim"
        Me.DataGridViewTextBoxColumn23.HeaderText = "Tip Heim"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 81
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "TorGast"
        Me.DataGridViewTextBoxColumn24.HeaderText = "Tip Gast"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 75
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Punkte"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Punkte"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 69
        '
        'bsTipTGT
        '
        Me.bsTipTGT.DataSource = Me.bsTipTG
        '
        'tpErgebnisse
        '
        Me.tpErgebnisse.Controls.Add(Me.scErgebnisse)
        Me.tpErgebnisse.Location = New System.Drawing.Point(4, 24)
        Me.tpErgebnisse.Margin = New System.Windows.Forms.Padding(4)
        Me.tpErgebnisse.Name = "tpErgebnisse"
        Me.tpErgebnisse.Size = New System.Drawing.Size(1064, 625)
        Me.tpErgebnisse.TabIndex = 3
        Me.tpErgebnisse.Text = "Ergebnisse eintragen"
        Me.tpErgebnisse.UseVisualStyleBackColor = True
        '
        'scErgebnisse
        '
        Me.scErgebnisse.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scErgebnisse.IsSplitterFixed = True
        Me.scErgebnisse.Location = New System.Drawing.Point(0, 0)
        Me.scErgebnisse.Margin = New System.Windows.Forms.Padding(4)
        Me.scErgebnisse.Name = "scErgebnisse"
        '
        'scErgebnisse.Panel1
        '
        Me.scErgebnisse.Panel1.Controls.Add(Me.gbErgSpieltag)
        '
        'scErgebnisse.Panel2
        '
        Me.scErgebnisse.Panel2.Controls.Add(Me.gbErgBegegnung)
        Me.scErgebnisse.Size = New System.Drawing.Size(1064, 625)
        Me.scErgebnisse.SplitterDistance = 218
        Me.scErgebnisse.TabIndex = 4
        '
        'gbErgSpieltag
        '
        Me.gbErgSpieltag.Controls.Add(Me.lvErgSpieltag)
        Me.gbErgSpieltag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbErgSpieltag.Location = New System.Drawing.Point(0, 0)
        Me.gbErgSpieltag.Name = "gbErgSpieltag"
        Me.gbErgSpieltag.Size = New System.Drawing.Size(218, 625)
        Me.gbErgSpieltag.TabIndex = 2
        Me.gbErgSpieltag.TabStop = False
        Me.gbErgSpieltag.Text = "Spieltag"
        '
        'lvErgSpieltag
        '
        Me.lvErgSpieltag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvErgSpieltag.LargeImageList = Me.ilSpieltag
        Me.lvErgSpieltag.Location = New System.Drawing.Point(3, 19)
        Me.lvErgSpieltag.Name = "lvErgSpieltag"
        Me.lvErgSpieltag.Size = New System.Drawing.Size(212, 603)
        Me.lvErgSpieltag.SmallImageList = Me.ilSpieltag
        Me.lvErgSpieltag.TabIndex = 1
        Me.lvErgSpieltag.UseCompatibleStateImageBehavior = False
        Me.lvErgSpieltag.View = System.Windows.Forms.View.SmallIcon
        '
        'gbErgBegegnung
        '
        Me.gbErgBegegnung.Controls.Add(Me.dgvErgBegegnung)
        Me.gbErgBegegnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbErgBegegnung.Location = New System.Drawing.Point(0, 0)
        Me.gbErgBegegnung.Name = "gbErgBegegnung"
        Me.gbErgBegegnung.Size = New System.Drawing.Size(842, 625)
        Me.gbErgBegegnung.TabIndex = 4
        Me.gbErgBegegnung.TabStop = False
        Me.gbErgBegegnung.Text = "Begegnung"
        '
        'dgvErgBegegnung
        '
        Me.dgvErgBegegnung.AllowUserToAddRows = False
        Me.dgvErgBegegnung.AllowUserToDeleteRows = False
        Me.dgvErgBegegnung.AllowUserToResizeColumns = False
        Me.dgvErgBegegnung.AllowUserToResizeRows = False
        Me.dgvErgBegegnung.AutoGenerateColumns = False
        Me.dgvErgBegegnung.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgvErgBegegnung.BackgroundColor = System.Drawing.Color.White
        Me.dgvErgBegegnung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvErgBegegnung.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Begegnung, Me.ErgHeimDataGridViewTextBoxColumn, Me.ErgGastDataGridViewTextBoxColumn, Me.PunkteHeimDataGridViewTextBoxColumn, Me.PunkteGastDataGridViewTextBoxColumn})
        Me.dgvErgBegegnung.DataSource = Me.bsErgBegegnung
        Me.dgvErgBegegnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvErgBegegnung.Location = New System.Drawing.Point(3, 19)
        Me.dgvErgBegegnung.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvErgBegegnung.Name = "dgvErgBegegnung"
        Me.dgvErgBegegnung.Size = New System.Drawing.Size(836, 603)
        Me.dgvErgBegegnung.TabIndex = 3
        '
        'Begegnung
        '
        Me.Begegnung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Begegnung.DataPropertyName = "Begegnung"
        Me.Begegnung.HeaderText = "Begegnung"
        Me.Begegnung.Name = "Begegnung"
        Me.Begegnung.ReadOnly = True
        '
        'ErgHeimDataGridViewTextBoxColumn
        '
        Me.ErgHeimDataGridViewTextBoxColumn.DataPropertyName = "ErgHeim"
        Me.ErgHeimDataGridViewTextBoxColumn.HeaderText = "Heim"
        Me.ErgHeimDataGridViewTextBoxColumn.Name = "ErgHeimDataGridViewTextBoxColumn"
        Me.ErgHeimDataGridViewTextBoxColumn.Width = 61
        '
        'ErgGastDataGridViewTextBoxColumn
        '
        Me.ErgGastDataGridViewTextBoxColumn.DataPropertyName = "ErgGast"
        Me.ErgGastDataGridViewTextBoxColumn.HeaderText = "Gast"
        Me.ErgGastDataGridViewTextBoxColumn.Name = "ErgGastDataGridViewTextBoxColumn"
        Me.ErgGastDataGridViewTextBoxColumn.Width = 55
        '
        'PunkteHeimDataGridViewTextBoxColumn
        '
        Me.PunkteHeimDataGridViewTextBoxColumn.DataPropertyName = "PunkteHeim"
        Me.PunkteHeimDataGridViewTextBoxColumn.HeaderText = "Punkte-Heim"
        Me.PunkteHeimDataGridViewTextBoxColumn.Name = "PunkteHeimDataGridViewTextBoxColumn"
        Me.PunkteHeimDataGridViewTextBoxColumn.ReadOnly = True
        Me.PunkteHeimDataGridViewTextBoxColumn.Width = 103
        '
        'PunkteGastDataGridViewTextBoxColumn
        '
        Me.PunkteGastDataGridViewTextBoxColumn.DataPropertyName = "PunkteGast"
        Me.PunkteGastDataGridViewTextBoxColumn.HeaderText = "Punkte-Gast"
        Me.PunkteGastDataGridViewTextBoxColumn.Name = "PunkteGastDataGridViewTextBoxColumn"
        Me.PunkteGastDataGridViewTextBoxColumn.ReadOnly = True
        Me.PunkteGastDataGridViewTextBoxColumn.Width = 97
        '
        'bsErgBegegnung
        '
        Me.bsErgBegegnung.DataMember = "Begegnung"
        Me.bsErgBegegnung.DataSource = Me.DsBuLiDB
        '
        'tpStammdaten
        '
        Me.tpStammdaten.Controls.Add(Me.scStammMain)
        Me.tpStammdaten.Location = New System.Drawing.Point(4, 24)
        Me.tpStammdaten.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.tpStammdaten.Name = "tpStammdaten"
        Me.tpStammdaten.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.tpStammdaten.Size = New System.Drawing.Size(1064, 625)
        Me.tpStammdaten.TabIndex = 0
        Me.tpStammdaten.Text = "Stammdaten"
        Me.tpStammdaten.UseVisualStyleBackColor = True
        '
        'scStammMain
        '
        Me.scStammMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scStammMain.IsSplitterFixed = True
        Me.scStammMain.Location = New System.Drawing.Point(1, 2)
        Me.scStammMain.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.scStammMain.Name = "scStammMain"
        Me.scStammMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scStammMain.Panel1
        '
        Me.scStammMain.Panel1.Controls.Add(Me.scStammTop)
        '
        'scStammMain.Panel2
        '
        Me.scStammMain.Panel2.Controls.Add(Me.gbBegegnung)
        Me.scStammMain.Size = New System.Drawing.Size(1062, 621)
        Me.scStammMain.SplitterDistance = 246
        Me.scStammMain.TabIndex = 1
        '
        'scStammTop
        '
        Me.scStammTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scStammTop.IsSplitterFixed = True
        Me.scStammTop.Location = New System.Drawing.Point(0, 0)
        Me.scStammTop.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.scStammTop.Name = "scStammTop"
        '
        'scStammTop.Panel1
        '
        Me.scStammTop.Panel1.Controls.Add(Me.gbTipgeber)
        '
        'scStammTop.Panel2
        '
        Me.scStammTop.Panel2.Controls.Add(Me.gbTeam)
        Me.scStammTop.Size = New System.Drawing.Size(1062, 246)
        Me.scStammTop.SplitterDistance = 486
        Me.scStammTop.TabIndex = 0
        '
        'gbTipgeber
        '
        Me.gbTipgeber.Controls.Add(Me.dgvStammTipgeber)
        Me.gbTipgeber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTipgeber.Location = New System.Drawing.Point(0, 0)
        Me.gbTipgeber.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.gbTipgeber.Name = "gbTipgeber"
        Me.gbTipgeber.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.gbTipgeber.Size = New System.Drawing.Size(486, 246)
        Me.gbTipgeber.TabIndex = 0
        Me.gbTipgeber.TabStop = False
        Me.gbTipgeber.Text = "Tippgeber"
        '
        'dgvStammTipgeber
        '
        Me.dgvStammTipgeber.AllowUserToResizeColumns = False
        Me.dgvStammTipgeber.AllowUserToResizeRows = False
        Me.dgvStammTipgeber.AutoGenerateColumns = False
        Me.dgvStammTipgeber.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStammTipgeber.BackgroundColor = System.Drawing.Color.White
        Me.dgvStammTipgeber.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStammTipgeber.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.dgvStammTipgeber.DataSource = Me.bsStammTipgeber
        Me.dgvStammTipgeber.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvStammTipgeber.Location = New System.Drawing.Point(1, 18)
        Me.dgvStammTipgeber.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvStammTipgeber.Name = "dgvStammTipgeber"
        Me.dgvStammTipgeber.Size = New System.Drawing.Size(484, 226)
        Me.dgvStammTipgeber.TabIndex = 0
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Vorname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vorname"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Nachname"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Nachname"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'bsStammTipgeber
        '
        Me.bsStammTipgeber.DataMember = "Tippgeber"
        Me.bsStammTipgeber.DataSource = Me.DsBuLiDB
        '
        'gbTeam
        '
        Me.gbTeam.Controls.Add(Me.dgvStammTeam)
        Me.gbTeam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbTeam.Location = New System.Drawing.Point(0, 0)
        Me.gbTeam.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.gbTeam.Name = "gbTeam"
        Me.gbTeam.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.gbTeam.Size = New System.Drawing.Size(572, 246)
        Me.gbTeam.TabIndex = 2
        Me.gbTeam.TabStop = False
        Me.gbTeam.Text = "Teams"
        '
        'dgvStammTeam
        '
        Me.dgvStammTeam.AllowUserToResizeColumns = False
        Me.dgvStammTeam.AllowUserToResizeRows = False
        Me.dgvStammTeam.AutoGenerateColumns = False
        Me.dgvStammTeam.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStammTeam.BackgroundColor = System.Drawing.Color.White
        Me.dgvStammTeam.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStammTeam.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4})
        Me.dgvStammTeam.DataSource = Me.bsStammTeam
        Me.dgvStammTeam.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvStammTeam.Location = New System.Drawing.Point(1, 18)
        Me.dgvStammTeam.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvStammTeam.Name = "dgvStammTeam"
        Me.dgvStammTeam.Size = New System.Drawing.Size(570, 226)
        Me.dgvStammTeam.TabIndex = 0
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Name"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'bsStammTeam
        '
        Me.bsStammTeam.DataMember = "Team"
        Me.bsStammTeam.DataSource = Me.DsBuLiDB
        '
        'gbBegegnung
        '
        Me.gbBegegnung.Controls.Add(Me.scStammBottom)
        Me.gbBegegnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbBegegnung.Location = New System.Drawing.Point(0, 0)
        Me.gbBegegnung.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.gbBegegnung.Name = "gbBegegnung"
        Me.gbBegegnung.Padding = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.gbBegegnung.Size = New System.Drawing.Size(1062, 371)
        Me.gbBegegnung.TabIndex = 1
        Me.gbBegegnung.TabStop = False
        Me.gbBegegnung.Text = "Begegnungen"
        '
        'scStammBottom
        '
        Me.scStammBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scStammBottom.IsSplitterFixed = True
        Me.scStammBottom.Location = New System.Drawing.Point(1, 18)
        Me.scStammBottom.Margin = New System.Windows.Forms.Padding(4)
        Me.scStammBottom.Name = "scStammBottom"
        '
        'scStammBottom.Panel1
        '
        Me.scStammBottom.Panel1.Controls.Add(Me.scStammBegegnung)
        '
        'scStammBottom.Panel2
        '
        Me.scStammBottom.Panel2.Controls.Add(Me.pbBuLi)
        Me.scStammBottom.Size = New System.Drawing.Size(1060, 351)
        Me.scStammBottom.SplitterDistance = 696
        Me.scStammBottom.TabIndex = 1
        '
        'scStammBegegnung
        '
        Me.scStammBegegnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scStammBegegnung.IsSplitterFixed = True
        Me.scStammBegegnung.Location = New System.Drawing.Point(0, 0)
        Me.scStammBegegnung.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.scStammBegegnung.Name = "scStammBegegnung"
        '
        'scStammBegegnung.Panel1
        '
        Me.scStammBegegnung.Panel1.AutoScroll = True
        Me.scStammBegegnung.Panel1.Controls.Add(Me.dgvStammSpieltag)
        '
        'scStammBegegnung.Panel2
        '
        Me.scStammBegegnung.Panel2.AutoScroll = True
        Me.scStammBegegnung.Panel2.Controls.Add(Me.dgvStammBegegnung)
        Me.scStammBegegnung.Size = New System.Drawing.Size(696, 351)
        Me.scStammBegegnung.SplitterDistance = 174
        Me.scStammBegegnung.TabIndex = 0
        '
        'dgvStammSpieltag
        '
        Me.dgvStammSpieltag.AllowUserToResizeColumns = False
        Me.dgvStammSpieltag.AllowUserToResizeRows = False
        Me.dgvStammSpieltag.AutoGenerateColumns = False
        Me.dgvStammSpieltag.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStammSpieltag.BackgroundColor = System.Drawing.Color.White
        Me.dgvStammSpieltag.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStammSpieltag.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5})
        Me.dgvStammSpieltag.DataSource = Me.bsStammSpieltag
        Me.dgvStammSpieltag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvStammSpieltag.Location = New System.Drawing.Point(0, 0)
        Me.dgvStammSpieltag.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvStammSpieltag.Name = "dgvStammSpieltag"
        Me.dgvStammSpieltag.Size = New System.Drawing.Size(174, 351)
        Me.dgvStammSpieltag.TabIndex = 0
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "SpielTag"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Spieltag"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'bsStammSpieltag
        '
        Me.bsStammSpieltag.DataMember = "Spieltag"
        Me.bsStammSpieltag.DataSource = Me.DsBuLiDB
        '
        'dgvStammBegegnung
        '
        Me.dgvStammBegegnung.AllowUserToResizeColumns = False
        Me.dgvStammBegegnung.AllowUserToResizeRows = False
        Me.dgvStammBegegnung.AutoGenerateColumns = False
        Me.dgvStammBegegnung.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvStammBegegnung.BackgroundColor = System.Drawing.Color.White
        Me.dgvStammBegegnung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStammBegegnung.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.dgvStammBegegnung.DataSource = Me.bsStammSTB
        Me.dgvStammBegegnung.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvStammBegegnung.Location = New System.Drawing.Point(0, 0)
        Me.dgvStammBegegnung.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvStammBegegnung.Name = "dgvStammBegegnung"
        Me.dgvStammBegegnung.Size = New System.Drawing.Size(518, 351)
        Me.dgvStammBegegnung.TabIndex = 0
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TeamHeimID"
        Me.DataGridViewTextBoxColumn8.DataSource = Me.bsStammColTeamH
        Me.DataGridViewTextBoxColumn8.DisplayMember = "Name"
        Me.DataGridViewTextBoxColumn8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn8.HeaderText = "Team Heim"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn8.ValueMember = "ID"
        '
        'bsStammColTeamH
        '
        Me.bsStammColTeamH.DataMember = "Team"
        Me.bsStammColTeamH.DataSource = Me.DsBuLiDB
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TeamGastID"
        Me.DataGridViewTextBoxColumn9.DataSource = Me.bsStammColTeamG
        Me.DataGridViewTextBoxColumn9.DisplayMember = "Name"
        Me.DataGridViewTextBoxColumn9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DataGridViewTextBoxColumn9.HeaderText = "Team Gast"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn9.ValueMember = "ID"
        '
        'bsStammColTeamG
        '
        Me.bsStammColTeamG.DataMember = "Team"
        Me.bsStammColTeamG.DataSource = Me.DsBuLiDB
        '
        'bsStammSTB
        '
        Me.bsStammSTB.DataSource = Me.bsStammSpieltag
        '
        'pbBuLi
        '
        Me.pbBuLi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbBuLi.Image = CType(resources.GetObject("pbBuLi.Image"), System.Drawing.Image)
        Me.pbBuLi.Location = New System.Drawing.Point(0, 0)
        Me.pbBuLi.Margin = New System.Windows.Forms.Padding(4)
        Me.pbBuLi.Name = "pbBuLi"
        Me.pbBuLi.Size = New System.Drawing.Size(360, 351)
        Me.pbBuLi.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbBuLi.TabIndex = 0
        Me.pbBuLi.TabStop = False
        '
        'bsRangTeam
        '
        Me.bsRangTeam.DataMember = "Team"
        Me.bsRangTeam.DataSource = Me.DsBuLiDB
        '
        'bsErgSpieltag
        '
        Me.bsErgSpieltag.DataMember = "Spieltag"
        Me.bsErgSpieltag.DataSource = Me.DsBuLiDB
        '
        'mnuMain
        '
        Me.mnuMain.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuPrint, Me.mnuExport, Me.mnuUpdate, Me.btnAbout})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Padding = New System.Windows.Forms.Padding(4, 2, 0, 2)
        Me.mnuMain.Size = New System.Drawing.Size(1072, 24)
        Me.mnuMain.TabIndex = 1
        Me.mnuMain.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btSpeichern})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(46, 20)
        Me.mnuFile.Text = "Datei"
        '
        'btSpeichern
        '
        Me.btSpeichern.Name = "btSpeichern"
        Me.btSpeichern.Size = New System.Drawing.Size(126, 22)
        Me.btSpeichern.Text = "Speichern"
        '
        'mnuPrint
        '
        Me.mnuPrint.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRangPrint, Me.btnErgPrint})
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.Size = New System.Drawing.Size(63, 20)
        Me.mnuPrint.Text = "Drucken"
        '
        'btnRangPrint
        '
        Me.btnRangPrint.Name = "btnRangPrint"
        Me.btnRangPrint.Size = New System.Drawing.Size(170, 22)
        Me.btnRangPrint.Text = "Drucke Rangliste"
        '
        'btnErgPrint
        '
        Me.btnErgPrint.Name = "btnErgPrint"
        Me.btnErgPrint.Size = New System.Drawing.Size(170, 22)
        Me.btnErgPrint.Text = "Drucke Ergebnisse"
        '
        'mnuExport
        '
        Me.mnuExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRangExport, Me.btnErgExport})
        Me.mnuExport.Name = "mnuExport"
        Me.mnuExport.Size = New System.Drawing.Size(52, 20)
        Me.mnuExport.Text = "Export"
        '
        'btnRangExport
        '
        Me.btnRangExport.Name = "btnRangExport"
        Me.btnRangExport.Size = New System.Drawing.Size(166, 22)
        Me.btnRangExport.Text = "Export Rangliste"
        '
        'btnErgExport
        '
        Me.btnErgExport.Name = "btnErgExport"
        Me.btnErgExport.Size = New System.Drawing.Size(166, 22)
        Me.btnErgExport.Text = "Export Ergebnisse"
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Name = "mnuUpdate"
        Me.mnuUpdate.Size = New System.Drawing.Size(57, 20)
        Me.mnuUpdate.Text = "Update"
        '
        'btnAbout
        '
        Me.btnAbout.Enabled = False
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(160, 20)
        Me.btnAbout.Text = "© 2016 Max Mustermann"
        '
        'bsStammColSTB
        '
        Me.bsStammColSTB.DataMember = "Spieltag"
        Me.bsStammColSTB.DataSource = Me.DsBuLiDB
        '
        'bsErgBegegnungTip
        '
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1072, 677)
        Me.Controls.Add(Me.tpBuLi)
        Me.Controls.Add(Me.mnuMain)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuMain
        Me.Margin = New System.Windows.Forms.Padding(1, 2, 1, 2)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BuLi - das private Tippspiel"
        Me.tpBuLi.ResumeLayout(False)
        Me.tpListen.ResumeLayout(False)
        Me.scRangliste.Panel1.ResumeLayout(False)
        Me.scRangliste.Panel2.ResumeLayout(False)
        CType(Me.scRangliste, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scRangliste.ResumeLayout(False)
        Me.gbRangliste.ResumeLayout(False)
        Me.gbRangliste.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRangTG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRangTipgeber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBuLiDB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTabelle.ResumeLayout(False)
        Me.tpTGTip.ResumeLayout(False)
        Me.scTGT.Panel1.ResumeLayout(False)
        Me.scTGT.Panel2.ResumeLayout(False)
        CType(Me.scTGT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scTGT.ResumeLayout(False)
        Me.scTipST.Panel1.ResumeLayout(False)
        Me.scTipST.Panel2.ResumeLayout(False)
        CType(Me.scTipST, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scTipST.ResumeLayout(False)
        Me.gbTipTG.ResumeLayout(False)
        CType(Me.dgvTipFilterTG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTipTG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTipSpieltag.ResumeLayout(False)
        Me.gbTipTip.ResumeLayout(False)
        CType(Me.dgvTipFilterTip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTipColTB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTipTGT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpErgebnisse.ResumeLayout(False)
        Me.scErgebnisse.Panel1.ResumeLayout(False)
        Me.scErgebnisse.Panel2.ResumeLayout(False)
        CType(Me.scErgebnisse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scErgebnisse.ResumeLayout(False)
        Me.gbErgSpieltag.ResumeLayout(False)
        Me.gbErgBegegnung.ResumeLayout(False)
        CType(Me.dgvErgBegegnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsErgBegegnung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpStammdaten.ResumeLayout(False)
        Me.scStammMain.Panel1.ResumeLayout(False)
        Me.scStammMain.Panel2.ResumeLayout(False)
        CType(Me.scStammMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scStammMain.ResumeLayout(False)
        Me.scStammTop.Panel1.ResumeLayout(False)
        Me.scStammTop.Panel2.ResumeLayout(False)
        CType(Me.scStammTop, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scStammTop.ResumeLayout(False)
        Me.gbTipgeber.ResumeLayout(False)
        CType(Me.dgvStammTipgeber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStammTipgeber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbTeam.ResumeLayout(False)
        CType(Me.dgvStammTeam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStammTeam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbBegegnung.ResumeLayout(False)
        Me.scStammBottom.Panel1.ResumeLayout(False)
        Me.scStammBottom.Panel2.ResumeLayout(False)
        CType(Me.scStammBottom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scStammBottom.ResumeLayout(False)
        Me.scStammBegegnung.Panel1.ResumeLayout(False)
        Me.scStammBegegnung.Panel2.ResumeLayout(False)
        CType(Me.scStammBegegnung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scStammBegegnung.ResumeLayout(False)
        CType(Me.dgvStammSpieltag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStammSpieltag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvStammBegegnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStammColTeamH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStammColTeamG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStammSTB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBuLi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsRangTeam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsErgSpieltag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        CType(Me.bsStammColSTB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsErgBegegnungTip, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bsRangTipgeber.Sort = "PunkteSum DESC"
        Me.bsTipTG.Sort = "Vorname"
        Me.bsRangTeam.Sort = "RangPunkte DESC"
        Me.bsTipTGT.DataMember = "FK_Tippgeber_Tip"
        Me.bsStammSTB.DataMember = "FK_Spieltag_Begegnung"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tpBuLi As TabControl
    Friend WithEvents tpStammdaten As TabPage
    Friend WithEvents scStammMain As SplitContainer
    Friend WithEvents scStammTop As SplitContainer
    Friend WithEvents gbTipgeber As GroupBox
    Friend WithEvents gbTeam As GroupBox
    Friend WithEvents scStammBegegnung As SplitContainer
    Friend WithEvents gbBegegnung As GroupBox
    Friend WithEvents mnuMain As MenuStrip
    Friend WithEvents mnuFile As ToolStripMenuItem
    Friend WithEvents btSpeichern As ToolStripMenuItem
    Friend WithEvents scStammBottom As SplitContainer
    Friend WithEvents pbBuLi As PictureBox
    Friend WithEvents tpListen As TabPage
    Friend WithEvents DsBuLiDB As dsBuLiDB
    Friend WithEvents bsStammTipgeber As BindingSource
    Friend WithEvents dgvStammTipgeber As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents dgvStammTeam As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents bsStammTeam As BindingSource
    Friend WithEvents dgvStammSpieltag As DataGridView
    Friend WithEvents bsStammSpieltag As BindingSource
    Friend WithEvents dgvStammBegegnung As DataGridView
    Friend WithEvents bsStammColSTB As BindingSource
    Friend WithEvents bsStammColTeamH As BindingSource
    Friend WithEvents bsStammColTeamG As BindingSource
    Friend WithEvents bsStammSTB As BindingSource
    Friend WithEvents scRangliste As SplitContainer
    Friend WithEvents gbRangliste As GroupBox
    Friend WithEvents gbTabelle As GroupBox
    Friend WithEvents bsErgSpieltag As BindingSource
    Friend WithEvents bsErgBegegnung As BindingSource
    Friend WithEvents tpErgebnisse As TabPage
    Friend WithEvents scErgebnisse As SplitContainer
    Friend WithEvents dgvErgBegegnung As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents dgvRangTG As DataGridView
    Friend WithEvents bsRangTipgeber As BindingSource
    Friend WithEvents bsRangTeam As BindingSource
    Friend WithEvents bsErgBegegnungTip As BindingSource
    Friend WithEvents wbBuLiTabelle As WebBrowser
    Friend WithEvents tpTGTip As TabPage
    Friend WithEvents scTGT As SplitContainer
    Friend WithEvents dgvTipFilterTG As DataGridView
    Friend WithEvents bsTipTG As BindingSource
    Friend WithEvents dgvTipFilterTip As DataGridView
    Friend WithEvents bsTipColTB As BindingSource
    Friend WithEvents bsTipTGT As BindingSource
    Friend WithEvents DataGridViewTextBoxColumn11 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As DataGridViewComboBoxColumn
    Friend WithEvents ilSpieltag As ImageList
    Friend WithEvents scTipST As SplitContainer
    Friend WithEvents lvSpieltag As ListView
    Friend WithEvents lvErgSpieltag As ListView
    Friend WithEvents Begegnung As DataGridViewTextBoxColumn
    Friend WithEvents ErgHeimDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ErgGastDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PunkteHeimDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PunkteGastDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents gbTipTG As GroupBox
    Friend WithEvents gbTipSpieltag As GroupBox
    Friend WithEvents gbTipTip As GroupBox
    Friend WithEvents gbErgSpieltag As GroupBox
    Friend WithEvents gbErgBegegnung As GroupBox
    Friend WithEvents lblWinner As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnAbout As ToolStripMenuItem
    Friend WithEvents mnuPrint As ToolStripMenuItem
    Friend WithEvents btnRangPrint As ToolStripMenuItem
    Friend WithEvents btnErgPrint As ToolStripMenuItem
    Friend WithEvents mnuExport As ToolStripMenuItem
    Friend WithEvents btnRangExport As ToolStripMenuItem
    Friend WithEvents btnErgExport As ToolStripMenuItem
    Friend WithEvents mnuUpdate As ToolStripMenuItem
End Class
