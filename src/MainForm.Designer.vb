<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.BJDataSet = New BJ.BJDataSet
        Me.TblJournalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSiteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblBirdTableAdapter = New BJ.BJDataSetTableAdapters.tblBirdTableAdapter
        Me.TblJournalTableAdapter = New BJ.BJDataSetTableAdapters.tblJournalTableAdapter
        Me.TblSightingTableAdapter = New BJ.BJDataSetTableAdapters.tblSightingTableAdapter
        Me.TblSiteTableAdapter = New BJ.BJDataSetTableAdapters.tblSiteTableAdapter
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewJournalToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.BirdListToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.LifeListToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SightingToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SightingTableToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ImportToolStripDropDownButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.ImportAppendToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImportMergeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ExitToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.TblJournalDataGridView = New System.Windows.Forms.DataGridView
        Me.DateColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WeatherColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ParticipantsColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoteColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JournalPanel = New System.Windows.Forms.Panel
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateTextBox = New System.Windows.Forms.TextBox
        Me.SiteLabel = New System.Windows.Forms.Label
        Me.SiteComboBox = New System.Windows.Forms.ComboBox
        Me.WeatherLabel = New System.Windows.Forms.Label
        Me.WeatherTextBox = New System.Windows.Forms.TextBox
        Me.ParticipantsLabel = New System.Windows.Forms.Label
        Me.ParticipantsTextBox = New System.Windows.Forms.TextBox
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        CType(Me.BJDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblJournalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSiteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblJournalDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainToolStrip.SuspendLayout()
        Me.JournalPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'BJDataSet
        '
        Me.BJDataSet.DataSetName = "BJDataSet"
        Me.BJDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblJournalBindingSource
        '
        Me.TblJournalBindingSource.DataMember = "tblJournal"
        Me.TblJournalBindingSource.DataSource = Me.BJDataSet
        '
        'TblSiteBindingSource
        '
        Me.TblSiteBindingSource.DataMember = "tblSite"
        Me.TblSiteBindingSource.DataSource = Me.BJDataSet
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewJournalToolStripButton, Me.BirdListToolStripButton, Me.LifeListToolStripButton, Me.SightingToolStripButton, Me.SightingTableToolStripButton, Me.ImportToolStripDropDownButton, Me.OptionToolStripButton, Me.ExitToolStripButton})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "MainToolStrip"
        Me.MainToolStrip.Size = New System.Drawing.Size(704, 25)
        Me.MainToolStrip.TabIndex = 0
        '
        'NewJournalToolStripButton
        '
        Me.NewJournalToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.NewJournalToolStripButton.Name = "NewJournalToolStripButton"
        Me.NewJournalToolStripButton.Text = "新しい日誌"
        '
        'BirdListToolStripButton
        '
        Me.BirdListToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.BirdListToolStripButton.Name = "BirdListToolStripButton"
        Me.BirdListToolStripButton.Text = "鳥リスト"
        '
        'LifeListToolStripButton
        '
        Me.LifeListToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LifeListToolStripButton.Name = "LifeListToolStripButton"
        Me.LifeListToolStripButton.Text = "ライフリスト"
        '
        'SightingToolStripButton
        '
        Me.SightingToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SightingToolStripButton.Name = "SightingToolStripButton"
        Me.SightingToolStripButton.Text = "確認種の記録"
        '
        'SightingTableToolStripButton
        '
        Me.SightingTableToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SightingTableToolStripButton.Name = "SightingTableToolStripButton"
        Me.SightingTableToolStripButton.Text = "確認種データの編集"
        '
        'ImportToolStripDropDownButton
        '
        Me.ImportToolStripDropDownButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ImportToolStripDropDownButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportAppendToolStripMenuItem, Me.ImportReplaceToolStripMenuItem, Me.ImportMergeToolStripMenuItem})
        Me.ImportToolStripDropDownButton.Name = "ImportToolStripDropDownButton"
        Me.ImportToolStripDropDownButton.Text = "探鳥地のインポート"
        '
        'ImportAppendToolStripMenuItem
        '
        Me.ImportAppendToolStripMenuItem.Name = "ImportAppendToolStripMenuItem"
        Me.ImportAppendToolStripMenuItem.Text = "追加"
        '
        'ImportReplaceToolStripMenuItem
        '
        Me.ImportReplaceToolStripMenuItem.Name = "ImportReplaceToolStripMenuItem"
        Me.ImportReplaceToolStripMenuItem.Text = "置き換え"
        '
        'ImportMergeToolStripMenuItem
        '
        Me.ImportMergeToolStripMenuItem.Name = "ImportMergeToolStripMenuItem"
        Me.ImportMergeToolStripMenuItem.Text = "統合"
        '
        'OptionToolStripButton
        '
        Me.OptionToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.OptionToolStripButton.Name = "OptionToolStripButton"
        Me.OptionToolStripButton.Text = "オプション"
        '
        'ExitToolStripButton
        '
        Me.ExitToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ExitToolStripButton.Name = "ExitToolStripButton"
        Me.ExitToolStripButton.Text = "終了"
        '
        'TblJournalDataGridView
        '
        Me.TblJournalDataGridView.AllowUserToAddRows = False
        Me.TblJournalDataGridView.AllowUserToDeleteRows = False
        Me.TblJournalDataGridView.AutoGenerateColumns = False
        Me.TblJournalDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateColumn, Me.WeatherColumn, Me.ParticipantsColumn, Me.NoteColumn})
        Me.TblJournalDataGridView.DataSource = Me.TblJournalBindingSource
        Me.TblJournalDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblJournalDataGridView.Location = New System.Drawing.Point(0, 25)
        Me.TblJournalDataGridView.Name = "TblJournalDataGridView"
        Me.TblJournalDataGridView.ReadOnly = True
        Me.TblJournalDataGridView.RowTemplate.Height = 21
        Me.TblJournalDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblJournalDataGridView.Size = New System.Drawing.Size(704, 301)
        Me.TblJournalDataGridView.TabIndex = 1
        '
        'DateColumn
        '
        Me.DateColumn.DataPropertyName = "Date"
        Me.DateColumn.HeaderText = "日付"
        Me.DateColumn.Name = "DateColumn"
        '
        'WeatherColumn
        '
        Me.WeatherColumn.DataPropertyName = "Weather"
        Me.WeatherColumn.HeaderText = "天気"
        Me.WeatherColumn.Name = "WeatherColumn"
        '
        'ParticipantsColumn
        '
        Me.ParticipantsColumn.DataPropertyName = "Participants"
        Me.ParticipantsColumn.HeaderText = "参加者"
        Me.ParticipantsColumn.Name = "ParticipantsColumn"
        '
        'NoteColumn
        '
        Me.NoteColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NoteColumn.DataPropertyName = "Note"
        Me.NoteColumn.HeaderText = "ノート"
        Me.NoteColumn.Name = "NoteColumn"
        '
        'JournalPanel
        '
        Me.JournalPanel.Controls.Add(Me.DateLabel)
        Me.JournalPanel.Controls.Add(Me.DateTextBox)
        Me.JournalPanel.Controls.Add(Me.SiteLabel)
        Me.JournalPanel.Controls.Add(Me.SiteComboBox)
        Me.JournalPanel.Controls.Add(Me.WeatherLabel)
        Me.JournalPanel.Controls.Add(Me.WeatherTextBox)
        Me.JournalPanel.Controls.Add(Me.ParticipantsLabel)
        Me.JournalPanel.Controls.Add(Me.ParticipantsTextBox)
        Me.JournalPanel.Controls.Add(Me.NoteLabel)
        Me.JournalPanel.Controls.Add(Me.NoteTextBox)
        Me.JournalPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JournalPanel.Location = New System.Drawing.Point(0, 326)
        Me.JournalPanel.Name = "JournalPanel"
        Me.JournalPanel.Size = New System.Drawing.Size(704, 120)
        Me.JournalPanel.TabIndex = 2
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(12, 15)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Text = "日付"
        '
        'DateTextBox
        '
        Me.DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblJournalBindingSource, "Date", True))
        Me.DateTextBox.Location = New System.Drawing.Point(70, 12)
        Me.DateTextBox.Name = "DateTextBox"
        Me.DateTextBox.Size = New System.Drawing.Size(120, 19)
        Me.DateTextBox.TabIndex = 0
        '
        'SiteLabel
        '
        Me.SiteLabel.AutoSize = True
        Me.SiteLabel.Location = New System.Drawing.Point(210, 15)
        Me.SiteLabel.Name = "SiteLabel"
        Me.SiteLabel.Text = "探鳥地"
        '
        'SiteComboBox
        '
        Me.SiteComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.TblJournalBindingSource, "SiteID", True))
        Me.SiteComboBox.DataSource = Me.TblSiteBindingSource
        Me.SiteComboBox.DisplayMember = "SiteName"
        Me.SiteComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SiteComboBox.Location = New System.Drawing.Point(260, 12)
        Me.SiteComboBox.Name = "SiteComboBox"
        Me.SiteComboBox.Size = New System.Drawing.Size(200, 20)
        Me.SiteComboBox.TabIndex = 1
        Me.SiteComboBox.ValueMember = "SiteID"
        '
        'WeatherLabel
        '
        Me.WeatherLabel.AutoSize = True
        Me.WeatherLabel.Location = New System.Drawing.Point(480, 15)
        Me.WeatherLabel.Name = "WeatherLabel"
        Me.WeatherLabel.Text = "天気"
        '
        'WeatherTextBox
        '
        Me.WeatherTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblJournalBindingSource, "Weather", True))
        Me.WeatherTextBox.Location = New System.Drawing.Point(530, 12)
        Me.WeatherTextBox.MaxLength = 50
        Me.WeatherTextBox.Name = "WeatherTextBox"
        Me.WeatherTextBox.Size = New System.Drawing.Size(160, 19)
        Me.WeatherTextBox.TabIndex = 2
        '
        'ParticipantsLabel
        '
        Me.ParticipantsLabel.AutoSize = True
        Me.ParticipantsLabel.Location = New System.Drawing.Point(12, 45)
        Me.ParticipantsLabel.Name = "ParticipantsLabel"
        Me.ParticipantsLabel.Text = "参加者"
        '
        'ParticipantsTextBox
        '
        Me.ParticipantsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblJournalBindingSource, "Participants", True))
        Me.ParticipantsTextBox.Location = New System.Drawing.Point(70, 42)
        Me.ParticipantsTextBox.MaxLength = 50
        Me.ParticipantsTextBox.Name = "ParticipantsTextBox"
        Me.ParticipantsTextBox.Size = New System.Drawing.Size(620, 19)
        Me.ParticipantsTextBox.TabIndex = 3
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.Location = New System.Drawing.Point(12, 75)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Text = "ノート"
        '
        'NoteTextBox
        '
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblJournalBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(70, 72)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Size = New System.Drawing.Size(620, 40)
        Me.NoteTextBox.TabIndex = 4
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(704, 446)
        Me.Controls.Add(Me.TblJournalDataGridView)
        Me.Controls.Add(Me.JournalPanel)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Name = "MainForm"
        Me.Text = "Birding Journal"
        CType(Me.BJDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblJournalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSiteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblJournalDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.JournalPanel.ResumeLayout(False)
        Me.JournalPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BJDataSet As BJ.BJDataSet
    Friend WithEvents TblJournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSiteBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblBirdTableAdapter As BJ.BJDataSetTableAdapters.tblBirdTableAdapter
    Friend WithEvents TblJournalTableAdapter As BJ.BJDataSetTableAdapters.tblJournalTableAdapter
    Friend WithEvents TblSightingTableAdapter As BJ.BJDataSetTableAdapters.tblSightingTableAdapter
    Friend WithEvents TblSiteTableAdapter As BJ.BJDataSetTableAdapters.tblSiteTableAdapter
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents NewJournalToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents BirdListToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents LifeListToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SightingToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SightingTableToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImportToolStripDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ImportAppendToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportMergeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ExitToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents TblJournalDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DateColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WeatherColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ParticipantsColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoteColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JournalPanel As System.Windows.Forms.Panel
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SiteLabel As System.Windows.Forms.Label
    Friend WithEvents SiteComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents WeatherLabel As System.Windows.Forms.Label
    Friend WithEvents WeatherTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ParticipantsLabel As System.Windows.Forms.Label
    Friend WithEvents ParticipantsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
