<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmmain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmmain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Butregistratie = New System.Windows.Forms.Button()
        Me.Butopslaanals = New System.Windows.Forms.Button()
        Me.Butinfo = New System.Windows.Forms.Button()
        Me.Butoverzichtperrij = New System.Windows.Forms.Button()
        Me.butoverzichtperfust = New System.Windows.Forms.Button()
        Me.Butoverzichtpermedewerkeraantalfust = New System.Windows.Forms.Button()
        Me.butkgperuur = New System.Windows.Forms.Button()
        Me.Buttijdreport = New System.Windows.Forms.Button()
        Me.Butoverzichtpermedewerker = New System.Windows.Forms.Button()
        Me.Buthelp = New System.Windows.Forms.Button()
        Me.Butoverzichten = New System.Windows.Forms.Button()
        Me.Butinstellingen = New System.Windows.Forms.Button()
        Me.Butkoppeltabellen = New System.Windows.Forms.Button()
        Me.TellerTextBox = New System.Windows.Forms.TextBox()
        Me.Butwissen = New System.Windows.Forms.Button()
        Me.Butscanneruitlezen = New System.Windows.Forms.Button()
        Me.Butberekentijd = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.PlukscanDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabfustBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabfustBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPercafdplukscanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.ToolStripsavedata = New System.Windows.Forms.ToolStripButton()
        Me.TellerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumtijdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PercafdIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TabPercafdBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlukscanDataSet = New plukscanDataSet()
        Me.WerkIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TabwerkBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FustIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.TabfustBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlukkerNRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RijNRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AantalfustDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RecordmodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StoptijdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PlukscanBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlukscanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlukscanDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPercafdBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabwerkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlukscanTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.plukscanTableAdapter()
        Me.TableAdapterManager = New plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager()
        Me.TabPerc_afdTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.tabPerc_afdTableAdapter()
        Me.TabwerkTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.tabwerkTableAdapter()
        Me.TabfustTableAdapter = New plukscan2011.plukscanDataSetTableAdapters.tabfustTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PlukscanDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabfustBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabfustBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPercafdplukscanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.TabPercafdBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlukscanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabwerkBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabfustBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlukscanBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlukscanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlukscanDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabPercafdBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabwerkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Highlight
        Me.GroupBox1.Controls.Add(Me.Butregistratie)
        Me.GroupBox1.Controls.Add(Me.Butopslaanals)
        Me.GroupBox1.Controls.Add(Me.Butinfo)
        Me.GroupBox1.Controls.Add(Me.Butoverzichtperrij)
        Me.GroupBox1.Controls.Add(Me.butoverzichtperfust)
        Me.GroupBox1.Controls.Add(Me.Butoverzichtpermedewerkeraantalfust)
        Me.GroupBox1.Controls.Add(Me.butkgperuur)
        Me.GroupBox1.Controls.Add(Me.Buttijdreport)
        Me.GroupBox1.Controls.Add(Me.Butoverzichtpermedewerker)
        Me.GroupBox1.Controls.Add(Me.Buthelp)
        Me.GroupBox1.Controls.Add(Me.Butoverzichten)
        Me.GroupBox1.Controls.Add(Me.Butinstellingen)
        Me.GroupBox1.Controls.Add(Me.Butkoppeltabellen)
        Me.GroupBox1.Controls.Add(Me.TellerTextBox)
        Me.GroupBox1.Controls.Add(Me.Butwissen)
        Me.GroupBox1.Controls.Add(Me.Butscanneruitlezen)
        Me.GroupBox1.Controls.Add(Me.Butberekentijd)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox1.Location = New System.Drawing.Point(0, 546)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1134, 102)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Butregistratie
        '
        Me.Butregistratie.Location = New System.Drawing.Point(1042, 15)
        Me.Butregistratie.Name = "Butregistratie"
        Me.Butregistratie.Size = New System.Drawing.Size(85, 27)
        Me.Butregistratie.TabIndex = 22
        Me.Butregistratie.Text = "&Registratie"
        Me.Butregistratie.UseVisualStyleBackColor = True
        '
        'Butopslaanals
        '
        Me.Butopslaanals.Image = CType(resources.GetObject("Butopslaanals.Image"), System.Drawing.Image)
        Me.Butopslaanals.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Butopslaanals.Location = New System.Drawing.Point(723, 13)
        Me.Butopslaanals.Name = "Butopslaanals"
        Me.Butopslaanals.Size = New System.Drawing.Size(71, 80)
        Me.Butopslaanals.TabIndex = 21
        Me.Butopslaanals.Text = "&Opslaan als"
        Me.Butopslaanals.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butopslaanals.UseVisualStyleBackColor = True
        '
        'Butinfo
        '
        Me.Butinfo.Image = CType(resources.GetObject("Butinfo.Image"), System.Drawing.Image)
        Me.Butinfo.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Butinfo.Location = New System.Drawing.Point(1042, 47)
        Me.Butinfo.Name = "Butinfo"
        Me.Butinfo.Size = New System.Drawing.Size(84, 46)
        Me.Butinfo.TabIndex = 5
        Me.Butinfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butinfo.UseVisualStyleBackColor = True
        '
        'Butoverzichtperrij
        '
        Me.Butoverzichtperrij.Image = CType(resources.GetObject("Butoverzichtperrij.Image"), System.Drawing.Image)
        Me.Butoverzichtperrij.Location = New System.Drawing.Point(473, 15)
        Me.Butoverzichtperrij.Name = "Butoverzichtperrij"
        Me.Butoverzichtperrij.Size = New System.Drawing.Size(80, 77)
        Me.Butoverzichtperrij.TabIndex = 20
        Me.Butoverzichtperrij.Text = "Overzicht     per rij"
        Me.Butoverzichtperrij.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butoverzichtperrij.UseVisualStyleBackColor = True
        '
        'butoverzichtperfust
        '
        Me.butoverzichtperfust.Image = CType(resources.GetObject("butoverzichtperfust.Image"), System.Drawing.Image)
        Me.butoverzichtperfust.Location = New System.Drawing.Point(379, 15)
        Me.butoverzichtperfust.Name = "butoverzichtperfust"
        Me.butoverzichtperfust.Size = New System.Drawing.Size(88, 77)
        Me.butoverzichtperfust.TabIndex = 19
        Me.butoverzichtperfust.Text = "Overzicht KG per fust"
        Me.butoverzichtperfust.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butoverzichtperfust.UseVisualStyleBackColor = True
        '
        'Butoverzichtpermedewerkeraantalfust
        '
        Me.Butoverzichtpermedewerkeraantalfust.Image = CType(resources.GetObject("Butoverzichtpermedewerkeraantalfust.Image"), System.Drawing.Image)
        Me.Butoverzichtpermedewerkeraantalfust.Location = New System.Drawing.Point(283, 13)
        Me.Butoverzichtpermedewerkeraantalfust.Name = "Butoverzichtpermedewerkeraantalfust"
        Me.Butoverzichtpermedewerkeraantalfust.Size = New System.Drawing.Size(90, 80)
        Me.Butoverzichtpermedewerkeraantalfust.TabIndex = 18
        Me.Butoverzichtpermedewerkeraantalfust.Text = "Overzicht Aantal fust"
        Me.Butoverzichtpermedewerkeraantalfust.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butoverzichtpermedewerkeraantalfust.UseVisualStyleBackColor = True
        '
        'butkgperuur
        '
        Me.butkgperuur.Image = My.Resources.Resources.graph
        Me.butkgperuur.Location = New System.Drawing.Point(559, 15)
        Me.butkgperuur.Name = "butkgperuur"
        Me.butkgperuur.Size = New System.Drawing.Size(72, 77)
        Me.butkgperuur.TabIndex = 17
        Me.butkgperuur.Text = "KG /uur"
        Me.butkgperuur.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.butkgperuur.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.butkgperuur.UseVisualStyleBackColor = True
        '
        'Buttijdreport
        '
        Me.Buttijdreport.Image = CType(resources.GetObject("Buttijdreport.Image"), System.Drawing.Image)
        Me.Buttijdreport.Location = New System.Drawing.Point(1058, 47)
        Me.Buttijdreport.Name = "Buttijdreport"
        Me.Buttijdreport.Size = New System.Drawing.Size(32, 46)
        Me.Buttijdreport.TabIndex = 13
        Me.Buttijdreport.Text = "&Tijd overzicht"
        Me.Buttijdreport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Buttijdreport.UseVisualStyleBackColor = True
        Me.Buttijdreport.Visible = False
        '
        'Butoverzichtpermedewerker
        '
        Me.Butoverzichtpermedewerker.Image = CType(resources.GetObject("Butoverzichtpermedewerker.Image"), System.Drawing.Image)
        Me.Butoverzichtpermedewerker.Location = New System.Drawing.Point(191, 13)
        Me.Butoverzichtpermedewerker.Name = "Butoverzichtpermedewerker"
        Me.Butoverzichtpermedewerker.Size = New System.Drawing.Size(86, 80)
        Me.Butoverzichtpermedewerker.TabIndex = 12
        Me.Butoverzichtpermedewerker.Text = "Overzicht per &medewerker"
        Me.Butoverzichtpermedewerker.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butoverzichtpermedewerker.UseVisualStyleBackColor = True
        '
        'Buthelp
        '
        Me.Buthelp.Image = CType(resources.GetObject("Buthelp.Image"), System.Drawing.Image)
        Me.Buthelp.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Buthelp.Location = New System.Drawing.Point(877, 15)
        Me.Buthelp.Name = "Buthelp"
        Me.Buthelp.Size = New System.Drawing.Size(77, 80)
        Me.Buthelp.TabIndex = 9
        Me.Buthelp.Text = "&Help"
        Me.Buthelp.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Buthelp.UseVisualStyleBackColor = True
        '
        'Butoverzichten
        '
        Me.Butoverzichten.Image = CType(resources.GetObject("Butoverzichten.Image"), System.Drawing.Image)
        Me.Butoverzichten.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Butoverzichten.Location = New System.Drawing.Point(89, 13)
        Me.Butoverzichten.Name = "Butoverzichten"
        Me.Butoverzichten.Size = New System.Drawing.Size(96, 80)
        Me.Butoverzichten.TabIndex = 8
        Me.Butoverzichten.Text = "&Overzicht KG"
        Me.Butoverzichten.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butoverzichten.UseVisualStyleBackColor = True
        '
        'Butinstellingen
        '
        Me.Butinstellingen.Image = CType(resources.GetObject("Butinstellingen.Image"), System.Drawing.Image)
        Me.Butinstellingen.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Butinstellingen.Location = New System.Drawing.Point(960, 15)
        Me.Butinstellingen.Name = "Butinstellingen"
        Me.Butinstellingen.Size = New System.Drawing.Size(76, 80)
        Me.Butinstellingen.TabIndex = 7
        Me.Butinstellingen.Text = "Instellin&gen"
        Me.Butinstellingen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butinstellingen.UseVisualStyleBackColor = True
        '
        'Butkoppeltabellen
        '
        Me.Butkoppeltabellen.Image = CType(resources.GetObject("Butkoppeltabellen.Image"), System.Drawing.Image)
        Me.Butkoppeltabellen.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Butkoppeltabellen.Location = New System.Drawing.Point(800, 13)
        Me.Butkoppeltabellen.Name = "Butkoppeltabellen"
        Me.Butkoppeltabellen.Size = New System.Drawing.Size(71, 80)
        Me.Butkoppeltabellen.TabIndex = 6
        Me.Butkoppeltabellen.Text = "&Koppel tabellen"
        Me.Butkoppeltabellen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butkoppeltabellen.UseVisualStyleBackColor = True
        '
        'TellerTextBox
        '
        Me.TellerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlukscanBindingSource, "teller", True))
        Me.TellerTextBox.Location = New System.Drawing.Point(1077, 21)
        Me.TellerTextBox.Name = "TellerTextBox"
        Me.TellerTextBox.Size = New System.Drawing.Size(34, 20)
        Me.TellerTextBox.TabIndex = 4
        '
        'Butwissen
        '
        Me.Butwissen.Image = CType(resources.GetObject("Butwissen.Image"), System.Drawing.Image)
        Me.Butwissen.Location = New System.Drawing.Point(637, 15)
        Me.Butwissen.Name = "Butwissen"
        Me.Butwissen.Size = New System.Drawing.Size(80, 80)
        Me.Butwissen.TabIndex = 1
        Me.Butwissen.Text = "&Alles Wissen"
        Me.Butwissen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butwissen.UseVisualStyleBackColor = True
        '
        'Butscanneruitlezen
        '
        Me.Butscanneruitlezen.Image = CType(resources.GetObject("Butscanneruitlezen.Image"), System.Drawing.Image)
        Me.Butscanneruitlezen.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Butscanneruitlezen.Location = New System.Drawing.Point(12, 13)
        Me.Butscanneruitlezen.Name = "Butscanneruitlezen"
        Me.Butscanneruitlezen.Size = New System.Drawing.Size(71, 80)
        Me.Butscanneruitlezen.TabIndex = 0
        Me.Butscanneruitlezen.Text = "&Scanner uitlezen"
        Me.Butscanneruitlezen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Butscanneruitlezen.UseVisualStyleBackColor = True
        '
        'Butberekentijd
        '
        Me.Butberekentijd.Location = New System.Drawing.Point(1059, 47)
        Me.Butberekentijd.Name = "Butberekentijd"
        Me.Butberekentijd.Size = New System.Drawing.Size(68, 40)
        Me.Butberekentijd.TabIndex = 16
        Me.Butberekentijd.Text = "&Bereken tijd"
        Me.Butberekentijd.UseVisualStyleBackColor = True
        Me.Butberekentijd.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(403, 1)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(382, 18)
        Me.ProgressBar1.TabIndex = 4
        Me.ProgressBar1.Visible = False
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\Users\Cydedor\Desktop\plukscan source vb6\plukscan.chm"
        '
        'PlukscanDataGridView
        '
        Me.PlukscanDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PlukscanDataGridView.AllowUserToAddRows = False
        Me.PlukscanDataGridView.AutoGenerateColumns = False
        Me.PlukscanDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PlukscanDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TellerDataGridViewTextBoxColumn, Me.DatumtijdDataGridViewTextBoxColumn, Me.PercafdIDDataGridViewTextBoxColumn, Me.WerkIDDataGridViewTextBoxColumn, Me.FustIDDataGridViewTextBoxColumn, Me.PlukkerNRDataGridViewTextBoxColumn, Me.RijNRDataGridViewTextBoxColumn, Me.AantalfustDataGridViewTextBoxColumn, Me.RecordmodeDataGridViewTextBoxColumn, Me.StoptijdDataGridViewTextBoxColumn})
        Me.PlukscanDataGridView.DataSource = Me.PlukscanBindingSource1
        Me.PlukscanDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.PlukscanDataGridView.Name = "PlukscanDataGridView"
        Me.PlukscanDataGridView.Size = New System.Drawing.Size(1127, 521)
        Me.PlukscanDataGridView.TabIndex = 12
        '
        'TabfustBindingSource
        '
        Me.TabfustBindingSource.DataMember = "tabfust"
        Me.TabfustBindingSource.DataSource = Me.PlukscanDataSetBindingSource
        '
        'TabfustBindingSource1
        '
        Me.TabfustBindingSource1.DataMember = "tabfust"
        Me.TabfustBindingSource1.DataSource = Me.PlukscanDataSetBindingSource
        '
        'TabPercafdplukscanBindingSource
        '
        Me.TabPercafdplukscanBindingSource.DataMember = "tabPerc_afdplukscan"
        Me.TabPercafdplukscanBindingSource.DataSource = Me.TabPercafdBindingSource
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.PlukscanBindingSource1
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.ToolStripsavedata})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1134, 25)
        Me.BindingNavigator1.TabIndex = 14
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Aantal Regels"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Verwijder Regel"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Eerste Regel"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Vorige Regel"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Huidige Regel"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Volgende Regel"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Laatste Regel"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripsavedata
        '
        Me.ToolStripsavedata.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripsavedata.Image = CType(resources.GetObject("ToolStripsavedata.Image"), System.Drawing.Image)
        Me.ToolStripsavedata.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripsavedata.Name = "ToolStripsavedata"
        Me.ToolStripsavedata.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripsavedata.Text = "ToolStripsavedata"
        Me.ToolStripsavedata.ToolTipText = "Opslaan wijzigingen"
        '
        'TellerDataGridViewTextBoxColumn
        '
        Me.TellerDataGridViewTextBoxColumn.DataPropertyName = "teller"
        Me.TellerDataGridViewTextBoxColumn.HeaderText = "teller"
        Me.TellerDataGridViewTextBoxColumn.Name = "TellerDataGridViewTextBoxColumn"
        Me.TellerDataGridViewTextBoxColumn.Visible = False
        '
        'DatumtijdDataGridViewTextBoxColumn
        '
        Me.DatumtijdDataGridViewTextBoxColumn.DataPropertyName = "datumtijd"
        Me.DatumtijdDataGridViewTextBoxColumn.HeaderText = "datum tijd"
        Me.DatumtijdDataGridViewTextBoxColumn.Name = "DatumtijdDataGridViewTextBoxColumn"
        Me.DatumtijdDataGridViewTextBoxColumn.Width = 130
        '
        'PercafdIDDataGridViewTextBoxColumn
        '
        Me.PercafdIDDataGridViewTextBoxColumn.DataPropertyName = "Percafd_ID"
        Me.PercafdIDDataGridViewTextBoxColumn.DataSource = Me.TabPercafdBindingSource1
        Me.PercafdIDDataGridViewTextBoxColumn.DisplayMember = "omschrijving"
        Me.PercafdIDDataGridViewTextBoxColumn.HeaderText = "Perceel/Afdeling"
        Me.PercafdIDDataGridViewTextBoxColumn.Name = "PercafdIDDataGridViewTextBoxColumn"
        Me.PercafdIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PercafdIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PercafdIDDataGridViewTextBoxColumn.ValueMember = "Percafd_ID"
        Me.PercafdIDDataGridViewTextBoxColumn.Width = 200
        '
        'TabPercafdBindingSource1
        '
        Me.TabPercafdBindingSource1.DataMember = "tabPerc_afd"
        Me.TabPercafdBindingSource1.DataSource = Me.PlukscanDataSet
        '
        'PlukscanDataSet
        '
        Me.PlukscanDataSet.DataSetName = "plukscanDataSet"
        Me.PlukscanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WerkIDDataGridViewTextBoxColumn
        '
        Me.WerkIDDataGridViewTextBoxColumn.DataPropertyName = "werk_ID"
        Me.WerkIDDataGridViewTextBoxColumn.DataSource = Me.TabwerkBindingSource1
        Me.WerkIDDataGridViewTextBoxColumn.DisplayMember = "werk omschrijving"
        Me.WerkIDDataGridViewTextBoxColumn.HeaderText = "Werk omschrijving"
        Me.WerkIDDataGridViewTextBoxColumn.Name = "WerkIDDataGridViewTextBoxColumn"
        Me.WerkIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.WerkIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.WerkIDDataGridViewTextBoxColumn.ValueMember = "werk_ID"
        Me.WerkIDDataGridViewTextBoxColumn.Width = 200
        '
        'TabwerkBindingSource1
        '
        Me.TabwerkBindingSource1.DataMember = "tabwerk"
        Me.TabwerkBindingSource1.DataSource = Me.PlukscanDataSet
        '
        'FustIDDataGridViewTextBoxColumn
        '
        Me.FustIDDataGridViewTextBoxColumn.DataPropertyName = "fust_ID"
        Me.FustIDDataGridViewTextBoxColumn.DataSource = Me.TabfustBindingSource2
        Me.FustIDDataGridViewTextBoxColumn.DisplayMember = "omschrijving"
        Me.FustIDDataGridViewTextBoxColumn.HeaderText = "Fust Omschrijving"
        Me.FustIDDataGridViewTextBoxColumn.Name = "FustIDDataGridViewTextBoxColumn"
        Me.FustIDDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.FustIDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.FustIDDataGridViewTextBoxColumn.ValueMember = "fust_ID"
        Me.FustIDDataGridViewTextBoxColumn.Width = 150
        '
        'TabfustBindingSource2
        '
        Me.TabfustBindingSource2.DataMember = "tabfust"
        Me.TabfustBindingSource2.DataSource = Me.PlukscanDataSet
        '
        'PlukkerNRDataGridViewTextBoxColumn
        '
        Me.PlukkerNRDataGridViewTextBoxColumn.DataPropertyName = "plukker_NR"
        Me.PlukkerNRDataGridViewTextBoxColumn.HeaderText = "Medewerker_NR"
        Me.PlukkerNRDataGridViewTextBoxColumn.Name = "PlukkerNRDataGridViewTextBoxColumn"
        '
        'RijNRDataGridViewTextBoxColumn
        '
        Me.RijNRDataGridViewTextBoxColumn.DataPropertyName = "rij_NR"
        Me.RijNRDataGridViewTextBoxColumn.HeaderText = "rij_NR"
        Me.RijNRDataGridViewTextBoxColumn.Name = "RijNRDataGridViewTextBoxColumn"
        '
        'AantalfustDataGridViewTextBoxColumn
        '
        Me.AantalfustDataGridViewTextBoxColumn.DataPropertyName = "aantalfust"
        Me.AantalfustDataGridViewTextBoxColumn.HeaderText = "aantal fust"
        Me.AantalfustDataGridViewTextBoxColumn.Name = "AantalfustDataGridViewTextBoxColumn"
        '
        'RecordmodeDataGridViewTextBoxColumn
        '
        Me.RecordmodeDataGridViewTextBoxColumn.DataPropertyName = "recordmode"
        Me.RecordmodeDataGridViewTextBoxColumn.HeaderText = "recordmode"
        Me.RecordmodeDataGridViewTextBoxColumn.Name = "RecordmodeDataGridViewTextBoxColumn"
        Me.RecordmodeDataGridViewTextBoxColumn.Visible = False
        '
        'StoptijdDataGridViewTextBoxColumn
        '
        Me.StoptijdDataGridViewTextBoxColumn.DataPropertyName = "stoptijd"
        Me.StoptijdDataGridViewTextBoxColumn.HeaderText = "berekende starttijd"
        Me.StoptijdDataGridViewTextBoxColumn.Name = "StoptijdDataGridViewTextBoxColumn"
        Me.StoptijdDataGridViewTextBoxColumn.Visible = False
        '
        'PlukscanBindingSource1
        '
        Me.PlukscanBindingSource1.DataMember = "plukscan"
        Me.PlukscanBindingSource1.DataSource = Me.PlukscanDataSet
        '
        'PlukscanBindingSource
        '
        Me.PlukscanBindingSource.DataMember = "plukscan"
        Me.PlukscanBindingSource.DataSource = Me.PlukscanDataSet
        '
        'PlukscanDataSetBindingSource
        '
        Me.PlukscanDataSetBindingSource.DataSource = Me.PlukscanDataSet
        Me.PlukscanDataSetBindingSource.Position = 0
        '
        'TabPercafdBindingSource
        '
        Me.TabPercafdBindingSource.DataMember = "tabPerc_afd"
        Me.TabPercafdBindingSource.DataSource = Me.PlukscanDataSet
        '
        'TabwerkBindingSource
        '
        Me.TabwerkBindingSource.DataMember = "tabwerk"
        Me.TabwerkBindingSource.DataSource = Me.PlukscanDataSet
        '
        'PlukscanTableAdapter
        '
        Me.PlukscanTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.instellingenTableAdapter = Nothing
        Me.TableAdapterManager.plukscanTableAdapter = Me.PlukscanTableAdapter
        Me.TableAdapterManager.tabfustTableAdapter = Nothing
        Me.TableAdapterManager.tabPerc_afdTableAdapter = Nothing
        Me.TableAdapterManager.tabwerkTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TabPerc_afdTableAdapter
        '
        Me.TabPerc_afdTableAdapter.ClearBeforeFill = True
        '
        'TabwerkTableAdapter
        '
        Me.TabwerkTableAdapter.ClearBeforeFill = True
        '
        'TabfustTableAdapter
        '
        Me.TabfustTableAdapter.ClearBeforeFill = True
        '
        'frmmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1134, 648)
        Me.Controls.Add(Me.PlukscanDataGridView)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmmain"
        Me.Text = "Plukscan 2025"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PlukscanDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabfustBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabfustBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPercafdplukscanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.TabPercafdBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlukscanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabwerkBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabfustBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlukscanBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlukscanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlukscanDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPercafdBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabwerkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Butscanneruitlezen As System.Windows.Forms.Button
    Friend WithEvents Butwissen As System.Windows.Forms.Button
    Friend WithEvents PlukscanDataSet As plukscan2011.plukscanDataSet
    Friend WithEvents PlukscanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PlukscanTableAdapter As plukscan2011.plukscanDataSetTableAdapters.plukscanTableAdapter
    Friend WithEvents TableAdapterManager As plukscan2011.plukscanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TellerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Butinfo As System.Windows.Forms.Button
    Friend WithEvents Butkoppeltabellen As System.Windows.Forms.Button
    Friend WithEvents Butinstellingen As System.Windows.Forms.Button
    Friend WithEvents Butoverzichten As System.Windows.Forms.Button
    Friend WithEvents Buthelp As System.Windows.Forms.Button
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Butoverzichtpermedewerker As System.Windows.Forms.Button
    Friend WithEvents Buttijdreport As System.Windows.Forms.Button
    Friend WithEvents Butberekentijd As System.Windows.Forms.Button
    Friend WithEvents butkgperuur As System.Windows.Forms.Button
    Friend WithEvents Butoverzichtpermedewerkeraantalfust As System.Windows.Forms.Button
    Friend WithEvents butoverzichtperfust As System.Windows.Forms.Button
    Friend WithEvents Butoverzichtperrij As System.Windows.Forms.Button
    Friend WithEvents Butopslaanals As System.Windows.Forms.Button
    Friend WithEvents PlukscanDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TabPercafdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabPerc_afdTableAdapter As plukscan2011.plukscanDataSetTableAdapters.tabPerc_afdTableAdapter
    Friend WithEvents TabwerkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabwerkTableAdapter As plukscan2011.plukscanDataSetTableAdapters.tabwerkTableAdapter
    Friend WithEvents PlukscanDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabfustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TabfustTableAdapter As plukscan2011.plukscanDataSetTableAdapters.tabfustTableAdapter
    Friend WithEvents PlukscanBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabfustBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabPercafdBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabwerkBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TabfustBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents TabPercafdplukscanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Butregistratie As System.Windows.Forms.Button
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ToolStripsavedata As System.Windows.Forms.ToolStripButton
    Friend WithEvents TellerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumtijdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PercafdIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents WerkIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FustIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PlukkerNRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RijNRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AantalfustDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RecordmodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StoptijdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
