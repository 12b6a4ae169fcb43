<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditSightingTableForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditSightingTableForm))
        Me.BJDataSet = New BJ.BJDataSet
        Me.TblSightingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TblSightingTableAdapter = New BJ.BJDataSetTableAdapters.tblSightingTableAdapter
        Me.TblSightingDataGridView = New System.Windows.Forms.DataGridView
        Me.SightingID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JournalID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BirdID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HowMany = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DateTimeSighted = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Note = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EndEditButton = New System.Windows.Forms.Button
        Me.CancelEditButton = New System.Windows.Forms.Button
        CType(Me.BJDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSightingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSightingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BJDataSet
        '
        Me.BJDataSet.DataSetName = "BJDataSet"
        Me.BJDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TblSightingBindingSource
        '
        Me.TblSightingBindingSource.DataMember = "tblSighting"
        Me.TblSightingBindingSource.DataSource = Me.BJDataSet
        '
        'TblSightingTableAdapter
        '
        Me.TblSightingTableAdapter.ClearBeforeFill = True
        '
        'TblSightingDataGridView
        '
        Me.TblSightingDataGridView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TblSightingDataGridView.AllowUserToAddRows = False
        Me.TblSightingDataGridView.AutoGenerateColumns = False
        Me.TblSightingDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SightingID, Me.JournalID, Me.BirdID, Me.HowMany, Me.DateTimeSighted, Me.Note})
        Me.TblSightingDataGridView.DataSource = Me.TblSightingBindingSource
        Me.TblSightingDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.TblSightingDataGridView.Name = "TblSightingDataGridView"
        Me.TblSightingDataGridView.RowTemplate.Height = 21
        Me.TblSightingDataGridView.Size = New System.Drawing.Size(629, 383)
        Me.TblSightingDataGridView.TabIndex = 1
        '
        'SightingID
        '
        Me.SightingID.DataPropertyName = "SightingID"
        Me.SightingID.HeaderText = "SightingID"
        Me.SightingID.Name = "SightingID"
        '
        'JournalID
        '
        Me.JournalID.DataPropertyName = "JournalID"
        Me.JournalID.HeaderText = "JournalID"
        Me.JournalID.Name = "JournalID"
        '
        'BirdID
        '
        Me.BirdID.DataPropertyName = "BirdID"
        Me.BirdID.HeaderText = "BirdID"
        Me.BirdID.Name = "BirdID"
        '
        'HowMany
        '
        Me.HowMany.DataPropertyName = "HowMany"
        Me.HowMany.HeaderText = "HowMany"
        Me.HowMany.Name = "HowMany"
        '
        'DateTimeSighted
        '
        Me.DateTimeSighted.DataPropertyName = "DateTimeSighted"
        Me.DateTimeSighted.HeaderText = "DateTimeSighted"
        Me.DateTimeSighted.Name = "DateTimeSighted"
        '
        'Note
        '
        Me.Note.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Note.DataPropertyName = "Note"
        Me.Note.HeaderText = "Note"
        Me.Note.Name = "Note"
        '
        'EndEditButton
        '
        Me.EndEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndEditButton.Location = New System.Drawing.Point(485, 411)
        Me.EndEditButton.Name = "EndEditButton"
        Me.EndEditButton.Size = New System.Drawing.Size(75, 23)
        Me.EndEditButton.TabIndex = 2
        Me.EndEditButton.Text = "終了"
        '
        'CancelEditButton
        '
        Me.CancelEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelEditButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelEditButton.Location = New System.Drawing.Point(566, 411)
        Me.CancelEditButton.Name = "CancelEditButton"
        Me.CancelEditButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelEditButton.TabIndex = 3
        Me.CancelEditButton.Text = "キャンセル"
        '
        'EditSightingTableForm
        '
        Me.AcceptButton = Me.EndEditButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelEditButton
        Me.ClientSize = New System.Drawing.Size(653, 446)
        Me.Controls.Add(Me.CancelEditButton)
        Me.Controls.Add(Me.EndEditButton)
        Me.Controls.Add(Me.TblSightingDataGridView)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "EditSightingTableForm"
        Me.Text = "確認種記録データの直接編集"
        CType(Me.BJDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSightingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSightingDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BJDataSet As BJ.BJDataSet
    Friend WithEvents TblSightingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblSightingTableAdapter As BJ.BJDataSetTableAdapters.tblSightingTableAdapter
    Friend WithEvents TblSightingDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EndEditButton As System.Windows.Forms.Button
    Friend WithEvents CancelEditButton As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SightingID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JournalID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BirdID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HowMany As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateTimeSighted As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Note As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
