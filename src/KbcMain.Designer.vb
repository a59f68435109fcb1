<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class KbcMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.btnLoadData = New System.Windows.Forms.Button()
        Me.ListBoxDownloads = New System.Windows.Forms.ListBox()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.cbRekeningNummers = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.KBCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekeningNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RubrieknaamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NaamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MuntDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AfschriftnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OmschrijvingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ValutaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BedragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaldoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KBCArchivedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DebetDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekeningTegenpartijDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NaamTegenpartijDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdresTegenpartijDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VrijeMededelingDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataSetMisFIIM1 = New mis.NET.Framework.misFIM_KBC_Transfers()
        Me.MisFIM_KBC_Transfers = New mis.NET.Framework.misFIM_KBC_Transfers()
        Me.Tbl_COPFIM_TRNKBC_KBCTableAdapter = New mis.NET.Framework.misFIM_KBC_TransfersTableAdapters.tbl_COPFIM_TRNKBC_KBCTableAdapter()
        Me.MisFIMKBCTransfersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.COPFIM_TRNKBC_KBCTableAdapter1 = New mis.NET.Framework.misFIM_KBC_TransfersTableAdapters.tbl_COPFIM_TRNKBC_KBCTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetMisFIIM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MisFIM_KBC_Transfers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MisFIMKBCTransfersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.ExportToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(6, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(1147, 30)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(75, 24)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(66, 24)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(64, 24)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 31)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnRefresh)
        Me.SplitContainer1.Panel1.Controls.Add(Me.StatusStrip1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.btnLoadData)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ListBoxDownloads)
        Me.SplitContainer1.Panel1.Controls.Add(Me.MenuStrip2)
        Me.SplitContainer1.Panel1.Margin = New System.Windows.Forms.Padding(0, 249, 0, 0)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.cbRekeningNummers)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 769)
        Me.SplitContainer1.Size = New System.Drawing.Size(1147, 857)
        Me.SplitContainer1.SplitterDistance = 379
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 2
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(194, 40)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(176, 29)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 831)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 18, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(379, 26)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(25, 20)
        Me.ToolStripStatusLabel1.Text = "11"
        '
        'btnLoadData
        '
        Me.btnLoadData.Location = New System.Drawing.Point(14, 40)
        Me.btnLoadData.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.btnLoadData.Name = "btnLoadData"
        Me.btnLoadData.Size = New System.Drawing.Size(176, 29)
        Me.btnLoadData.TabIndex = 1
        Me.btnLoadData.Text = "Load Data"
        Me.btnLoadData.UseVisualStyleBackColor = True
        '
        'ListBoxDownloads
        '
        Me.ListBoxDownloads.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxDownloads.FormattingEnabled = True
        Me.ListBoxDownloads.Location = New System.Drawing.Point(0, 76)
        Me.ListBoxDownloads.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ListBoxDownloads.Name = "ListBoxDownloads"
        Me.ListBoxDownloads.Size = New System.Drawing.Size(373, 744)
        Me.ListBoxDownloads.TabIndex = 0
        '
        'MenuStrip2
        '
        Me.MenuStrip2.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Padding = New System.Windows.Forms.Padding(6, 3, 0, 3)
        Me.MenuStrip2.Size = New System.Drawing.Size(379, 24)
        Me.MenuStrip2.TabIndex = 2
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'cbRekeningNummers
        '
        Me.cbRekeningNummers.FormattingEnabled = True
        Me.cbRekeningNummers.Location = New System.Drawing.Point(326, 31)
        Me.cbRekeningNummers.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.cbRekeningNummers.Name = "cbRekeningNummers"
        Me.cbRekeningNummers.Size = New System.Drawing.Size(269, 28)
        Me.cbRekeningNummers.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 40)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Vanaf datum"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(91, 32)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(227, 27)
        Me.DateTimePicker1.TabIndex = 2
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToOrderColumns = True
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeight = 29
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KBCIDDataGridViewTextBoxColumn, Me.RekeningNummerDataGridViewTextBoxColumn, Me.RubrieknaamDataGridViewTextBoxColumn, Me.NaamDataGridViewTextBoxColumn, Me.MuntDataGridViewTextBoxColumn, Me.AfschriftnummerDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.OmschrijvingDataGridViewTextBoxColumn, Me.ValutaDataGridViewTextBoxColumn, Me.BedragDataGridViewTextBoxColumn, Me.SaldoDataGridViewTextBoxColumn, Me.KBCArchivedDataGridViewCheckBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.DebetDataGridViewTextBoxColumn, Me.RekeningTegenpartijDataGridViewTextBoxColumn, Me.NaamTegenpartijDataGridViewTextBoxColumn, Me.BICCodeTegenpartijDataGridViewTextBoxColumn, Me.AdresTegenpartijDataGridViewTextBoxColumn, Me.GestructureerdeMededelingDataGridViewTextBoxColumn, Me.VrijeMededelingDataGridViewTextBoxColumn})
        Me.DataGridView1.DataMember = "tbl_COPFIM_TRNKBC_KBC"
        Me.DataGridView1.DataSource = Me.DataSetMisFIIM1
        Me.DataGridView1.Location = New System.Drawing.Point(5, 64)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToDisplayedHeaders
        Me.DataGridView1.Size = New System.Drawing.Size(761, 788)
        Me.DataGridView1.TabIndex = 1
        '
        'KBCIDDataGridViewTextBoxColumn
        '
        Me.KBCIDDataGridViewTextBoxColumn.DataPropertyName = "KBC_ID"
        Me.KBCIDDataGridViewTextBoxColumn.HeaderText = "KBC_ID"
        Me.KBCIDDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.KBCIDDataGridViewTextBoxColumn.Name = "KBCIDDataGridViewTextBoxColumn"
        Me.KBCIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.KBCIDDataGridViewTextBoxColumn.Width = 125
        '
        'RekeningNummerDataGridViewTextBoxColumn
        '
        Me.RekeningNummerDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.RekeningNummerDataGridViewTextBoxColumn.DataPropertyName = "RekeningNummer"
        Me.RekeningNummerDataGridViewTextBoxColumn.HeaderText = "RekeningNummer"
        Me.RekeningNummerDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.RekeningNummerDataGridViewTextBoxColumn.Name = "RekeningNummerDataGridViewTextBoxColumn"
        Me.RekeningNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.RekeningNummerDataGridViewTextBoxColumn.Width = 157
        '
        'RubrieknaamDataGridViewTextBoxColumn
        '
        Me.RubrieknaamDataGridViewTextBoxColumn.DataPropertyName = "Rubrieknaam"
        Me.RubrieknaamDataGridViewTextBoxColumn.HeaderText = "Rubrieknaam"
        Me.RubrieknaamDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.RubrieknaamDataGridViewTextBoxColumn.Name = "RubrieknaamDataGridViewTextBoxColumn"
        Me.RubrieknaamDataGridViewTextBoxColumn.ReadOnly = True
        Me.RubrieknaamDataGridViewTextBoxColumn.Width = 125
        '
        'NaamDataGridViewTextBoxColumn
        '
        Me.NaamDataGridViewTextBoxColumn.DataPropertyName = "Naam"
        Me.NaamDataGridViewTextBoxColumn.HeaderText = "Naam"
        Me.NaamDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.NaamDataGridViewTextBoxColumn.Name = "NaamDataGridViewTextBoxColumn"
        Me.NaamDataGridViewTextBoxColumn.ReadOnly = True
        Me.NaamDataGridViewTextBoxColumn.Width = 125
        '
        'MuntDataGridViewTextBoxColumn
        '
        Me.MuntDataGridViewTextBoxColumn.DataPropertyName = "Munt"
        Me.MuntDataGridViewTextBoxColumn.HeaderText = "Munt"
        Me.MuntDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.MuntDataGridViewTextBoxColumn.Name = "MuntDataGridViewTextBoxColumn"
        Me.MuntDataGridViewTextBoxColumn.ReadOnly = True
        Me.MuntDataGridViewTextBoxColumn.Width = 125
        '
        'AfschriftnummerDataGridViewTextBoxColumn
        '
        Me.AfschriftnummerDataGridViewTextBoxColumn.DataPropertyName = "Afschriftnummer"
        Me.AfschriftnummerDataGridViewTextBoxColumn.HeaderText = "Afschriftnummer"
        Me.AfschriftnummerDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.AfschriftnummerDataGridViewTextBoxColumn.Name = "AfschriftnummerDataGridViewTextBoxColumn"
        Me.AfschriftnummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.AfschriftnummerDataGridViewTextBoxColumn.Width = 125
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatumDataGridViewTextBoxColumn.Width = 125
        '
        'OmschrijvingDataGridViewTextBoxColumn
        '
        Me.OmschrijvingDataGridViewTextBoxColumn.DataPropertyName = "Omschrijving"
        Me.OmschrijvingDataGridViewTextBoxColumn.HeaderText = "Omschrijving"
        Me.OmschrijvingDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.OmschrijvingDataGridViewTextBoxColumn.Name = "OmschrijvingDataGridViewTextBoxColumn"
        Me.OmschrijvingDataGridViewTextBoxColumn.ReadOnly = True
        Me.OmschrijvingDataGridViewTextBoxColumn.Width = 125
        '
        'ValutaDataGridViewTextBoxColumn
        '
        Me.ValutaDataGridViewTextBoxColumn.DataPropertyName = "Valuta"
        Me.ValutaDataGridViewTextBoxColumn.HeaderText = "Valuta"
        Me.ValutaDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.ValutaDataGridViewTextBoxColumn.Name = "ValutaDataGridViewTextBoxColumn"
        Me.ValutaDataGridViewTextBoxColumn.ReadOnly = True
        Me.ValutaDataGridViewTextBoxColumn.Width = 125
        '
        'BedragDataGridViewTextBoxColumn
        '
        Me.BedragDataGridViewTextBoxColumn.DataPropertyName = "Bedrag"
        Me.BedragDataGridViewTextBoxColumn.HeaderText = "Bedrag"
        Me.BedragDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BedragDataGridViewTextBoxColumn.Name = "BedragDataGridViewTextBoxColumn"
        Me.BedragDataGridViewTextBoxColumn.ReadOnly = True
        Me.BedragDataGridViewTextBoxColumn.Width = 125
        '
        'SaldoDataGridViewTextBoxColumn
        '
        Me.SaldoDataGridViewTextBoxColumn.DataPropertyName = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn.HeaderText = "Saldo"
        Me.SaldoDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.SaldoDataGridViewTextBoxColumn.Name = "SaldoDataGridViewTextBoxColumn"
        Me.SaldoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SaldoDataGridViewTextBoxColumn.Width = 125
        '
        'KBCArchivedDataGridViewCheckBoxColumn
        '
        Me.KBCArchivedDataGridViewCheckBoxColumn.DataPropertyName = "KBC_Archived"
        Me.KBCArchivedDataGridViewCheckBoxColumn.HeaderText = "KBC_Archived"
        Me.KBCArchivedDataGridViewCheckBoxColumn.MinimumWidth = 6
        Me.KBCArchivedDataGridViewCheckBoxColumn.Name = "KBCArchivedDataGridViewCheckBoxColumn"
        Me.KBCArchivedDataGridViewCheckBoxColumn.ReadOnly = True
        Me.KBCArchivedDataGridViewCheckBoxColumn.Width = 125
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "Credit"
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.ReadOnly = True
        Me.CreditDataGridViewTextBoxColumn.Width = 125
        '
        'DebetDataGridViewTextBoxColumn
        '
        Me.DebetDataGridViewTextBoxColumn.DataPropertyName = "Debet"
        Me.DebetDataGridViewTextBoxColumn.HeaderText = "Debet"
        Me.DebetDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.DebetDataGridViewTextBoxColumn.Name = "DebetDataGridViewTextBoxColumn"
        Me.DebetDataGridViewTextBoxColumn.ReadOnly = True
        Me.DebetDataGridViewTextBoxColumn.Width = 125
        '
        'RekeningTegenpartijDataGridViewTextBoxColumn
        '
        Me.RekeningTegenpartijDataGridViewTextBoxColumn.DataPropertyName = "Rekening tegenpartij"
        Me.RekeningTegenpartijDataGridViewTextBoxColumn.HeaderText = "Rekening tegenpartij"
        Me.RekeningTegenpartijDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.RekeningTegenpartijDataGridViewTextBoxColumn.Name = "RekeningTegenpartijDataGridViewTextBoxColumn"
        Me.RekeningTegenpartijDataGridViewTextBoxColumn.ReadOnly = True
        Me.RekeningTegenpartijDataGridViewTextBoxColumn.Width = 125
        '
        'NaamTegenpartijDataGridViewTextBoxColumn
        '
        Me.NaamTegenpartijDataGridViewTextBoxColumn.DataPropertyName = "Naam tegenpartij"
        Me.NaamTegenpartijDataGridViewTextBoxColumn.HeaderText = "Naam tegenpartij"
        Me.NaamTegenpartijDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.NaamTegenpartijDataGridViewTextBoxColumn.Name = "NaamTegenpartijDataGridViewTextBoxColumn"
        Me.NaamTegenpartijDataGridViewTextBoxColumn.ReadOnly = True
        Me.NaamTegenpartijDataGridViewTextBoxColumn.Width = 125
        '
        'BICCodeTegenpartijDataGridViewTextBoxColumn
        '
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn.DataPropertyName = "BIC code tegenpartij"
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn.HeaderText = "BIC code tegenpartij"
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn.Name = "BICCodeTegenpartijDataGridViewTextBoxColumn"
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn.ReadOnly = True
        Me.BICCodeTegenpartijDataGridViewTextBoxColumn.Width = 125
        '
        'AdresTegenpartijDataGridViewTextBoxColumn
        '
        Me.AdresTegenpartijDataGridViewTextBoxColumn.DataPropertyName = "Adres tegenpartij"
        Me.AdresTegenpartijDataGridViewTextBoxColumn.HeaderText = "Adres tegenpartij"
        Me.AdresTegenpartijDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.AdresTegenpartijDataGridViewTextBoxColumn.Name = "AdresTegenpartijDataGridViewTextBoxColumn"
        Me.AdresTegenpartijDataGridViewTextBoxColumn.ReadOnly = True
        Me.AdresTegenpartijDataGridViewTextBoxColumn.Width = 125
        '
        'GestructureerdeMededelingDataGridViewTextBoxColumn
        '
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn.DataPropertyName = "gestructureerde mededeling"
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn.HeaderText = "gestructureerde mededeling"
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn.Name = "GestructureerdeMededelingDataGridViewTextBoxColumn"
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn.ReadOnly = True
        Me.GestructureerdeMededelingDataGridViewTextBoxColumn.Width = 125
        '
        'VrijeMededelingDataGridViewTextBoxColumn
        '
        Me.VrijeMededelingDataGridViewTextBoxColumn.DataPropertyName = "vrije mededeling"
        Me.VrijeMededelingDataGridViewTextBoxColumn.HeaderText = "vrije mededeling"
        Me.VrijeMededelingDataGridViewTextBoxColumn.MinimumWidth = 6
        Me.VrijeMededelingDataGridViewTextBoxColumn.Name = "VrijeMededelingDataGridViewTextBoxColumn"
        Me.VrijeMededelingDataGridViewTextBoxColumn.ReadOnly = True
        Me.VrijeMededelingDataGridViewTextBoxColumn.Width = 125
        '
        'DataSetMisFIIM1
        '
        Me.DataSetMisFIIM1.DataSetName = "DataSetMisFIIM"
        Me.DataSetMisFIIM1.Namespace = "http://tempuri.org/DataSetMisFIIM.xsd"
        Me.DataSetMisFIIM1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MisFIM_KBC_Transfers
        '
        Me.MisFIM_KBC_Transfers.DataSetName = "misFIM_KBC_Transfers"
        Me.MisFIM_KBC_Transfers.Namespace = "http://tempuri.org/misFIM_KBC_Transfers.xsd"
        Me.MisFIM_KBC_Transfers.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_COPFIM_TRNKBC_KBCTableAdapter
        '
        Me.Tbl_COPFIM_TRNKBC_KBCTableAdapter.ClearBeforeFill = True
        '
        'MisFIMKBCTransfersBindingSource
        '
        Me.MisFIMKBCTransfersBindingSource.DataMember = "tbl_COPFIM_TRNKBC_KBC"
        Me.MisFIMKBCTransfersBindingSource.DataSource = GetType(mis.NET.Framework.misFIM_KBC_Transfers)
        '
        'COPFIM_TRNKBC_KBCTableAdapter1
        '
        Me.COPFIM_TRNKBC_KBCTableAdapter1.ClearBeforeFill = True
        '
        'KbcMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1147, 857)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(5, 4, 5, 4)
        Me.Name = "KbcMain"
        Me.Text = "KBC Viewer"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetMisFIIM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MisFIM_KBC_Transfers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MisFIMKBCTransfersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MisFIMKBCTransfersBindingSource As Global.System.Windows.Forms.BindingSource
    Friend WithEvents MisFIM_KBC_Transfers As mis.NET.Framework.misFIM_KBC_Transfers
    Friend WithEvents Tbl_COPFIM_TRNKBC_KBCTableAdapter As mis.NET.Framework.misFIM_KBC_TransfersTableAdapters.tbl_COPFIM_TRNKBC_KBCTableAdapter
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ListBoxDownloads As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnLoadData As System.Windows.Forms.Button
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents cbRekeningNummers As System.Windows.Forms.ComboBox
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRefresh As Button
    Friend WithEvents COPFIM_TRNKBC_KBCTableAdapter1 As mis.NET.Framework.misFIM_KBC_TransfersTableAdapters.tbl_COPFIM_TRNKBC_KBCTableAdapter
    Friend WithEvents DataSetMisFIIM1 As mis.NET.Framework.misFIM_KBC_Transfers
    Friend WithEvents KBCIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RekeningNummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RubrieknaamDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NaamDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MuntDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AfschriftnummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OmschrijvingDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ValutaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BedragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SaldoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KBCArchivedDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DebetDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents RekeningTegenpartijDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NaamTegenpartijDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BICCodeTegenpartijDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AdresTegenpartijDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GestructureerdeMededelingDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VrijeMededelingDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
End Class
