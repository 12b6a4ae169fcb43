<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LifeListForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LifeListForm))
        Me.TblBirdDataGridView = New System.Windows.Forms.DataGridView
        Me.Both1TextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Both2TextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Both3TextBox = New System.Windows.Forms.TextBox
        Me.JP3TextBox = New System.Windows.Forms.TextBox
        Me.JP3Label = New System.Windows.Forms.Label
        Me.JP2Label = New System.Windows.Forms.Label
        Me.JP2TextBox = New System.Windows.Forms.TextBox
        Me.JP1Label = New System.Windows.Forms.Label
        Me.JP1TextBox = New System.Windows.Forms.TextBox
        Me.US3TextBox = New System.Windows.Forms.TextBox
        Me.US3Label = New System.Windows.Forms.Label
        Me.US2Label = New System.Windows.Forms.Label
        Me.US2TextBox = New System.Windows.Forms.TextBox
        Me.US1Label = New System.Windows.Forms.Label
        Me.US1TextBox = New System.Windows.Forms.TextBox
        Me.EndEditButton = New System.Windows.Forms.Button
        Me.CancelEditButton = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label4 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.FilterByCountryToolStripButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.ShowJPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowUSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowBothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilterByCheckedToolStripButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.ShowCheck1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowCheck2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowCheck3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnalyzeToolStripButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.ShowHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportLifelistToolStripButton = New System.Windows.Forms.ToolStripButton
        CType(Me.TblBirdDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblBirdDataGridView
        '
        Me.TblBirdDataGridView.AllowUserToAddRows = False
        Me.TblBirdDataGridView.AllowUserToDeleteRows = False
        Me.TblBirdDataGridView.AllowUserToResizeRows = False
        Me.TableLayoutPanel1.SetColumnSpan(Me.TblBirdDataGridView, 2)
        Me.TblBirdDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblBirdDataGridView.Location = New System.Drawing.Point(3, 33)
        Me.TblBirdDataGridView.MultiSelect = False
        Me.TblBirdDataGridView.Name = "TblBirdDataGridView"
        Me.TblBirdDataGridView.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.TblBirdDataGridView, 3)
        Me.TblBirdDataGridView.RowTemplate.Height = 21
        Me.TblBirdDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblBirdDataGridView.Size = New System.Drawing.Size(310, 325)
        Me.TblBirdDataGridView.TabIndex = 0
        '
        'Both1TextBox
        '
        Me.Both1TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Both1TextBox.Location = New System.Drawing.Point(93, 23)
        Me.Both1TextBox.Name = "Both1TextBox"
        Me.Both1TextBox.ReadOnly = True
        Me.Both1TextBox.Size = New System.Drawing.Size(100, 19)
        Me.Both1TextBox.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "チェック１："
        '
        'Both2TextBox
        '
        Me.Both2TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Both2TextBox.Location = New System.Drawing.Point(93, 48)
        Me.Both2TextBox.Name = "Both2TextBox"
        Me.Both2TextBox.ReadOnly = True
        Me.Both2TextBox.Size = New System.Drawing.Size(100, 19)
        Me.Both2TextBox.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "チェック２："
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "チェック３："
        '
        'Both3TextBox
        '
        Me.Both3TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Both3TextBox.Location = New System.Drawing.Point(93, 73)
        Me.Both3TextBox.Name = "Both3TextBox"
        Me.Both3TextBox.ReadOnly = True
        Me.Both3TextBox.Size = New System.Drawing.Size(100, 19)
        Me.Both3TextBox.TabIndex = 8
        '
        'JP3TextBox
        '
        Me.JP3TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JP3TextBox.Location = New System.Drawing.Point(93, 75)
        Me.JP3TextBox.Name = "JP3TextBox"
        Me.JP3TextBox.ReadOnly = True
        Me.JP3TextBox.Size = New System.Drawing.Size(100, 19)
        Me.JP3TextBox.TabIndex = 15
        '
        'JP3Label
        '
        Me.JP3Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JP3Label.AutoSize = True
        Me.JP3Label.Location = New System.Drawing.Point(16, 78)
        Me.JP3Label.Name = "JP3Label"
        Me.JP3Label.Size = New System.Drawing.Size(50, 12)
        Me.JP3Label.TabIndex = 14
        Me.JP3Label.Text = "チェック３："
        '
        'JP2Label
        '
        Me.JP2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JP2Label.AutoSize = True
        Me.JP2Label.Location = New System.Drawing.Point(16, 53)
        Me.JP2Label.Name = "JP2Label"
        Me.JP2Label.Size = New System.Drawing.Size(50, 12)
        Me.JP2Label.TabIndex = 13
        Me.JP2Label.Text = "チェック２："
        '
        'JP2TextBox
        '
        Me.JP2TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JP2TextBox.Location = New System.Drawing.Point(93, 50)
        Me.JP2TextBox.Name = "JP2TextBox"
        Me.JP2TextBox.ReadOnly = True
        Me.JP2TextBox.Size = New System.Drawing.Size(100, 19)
        Me.JP2TextBox.TabIndex = 12
        '
        'JP1Label
        '
        Me.JP1Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JP1Label.AutoSize = True
        Me.JP1Label.Location = New System.Drawing.Point(16, 28)
        Me.JP1Label.Name = "JP1Label"
        Me.JP1Label.Size = New System.Drawing.Size(50, 12)
        Me.JP1Label.TabIndex = 11
        Me.JP1Label.Text = "チェック１："
        '
        'JP1TextBox
        '
        Me.JP1TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JP1TextBox.Location = New System.Drawing.Point(93, 25)
        Me.JP1TextBox.Name = "JP1TextBox"
        Me.JP1TextBox.ReadOnly = True
        Me.JP1TextBox.Size = New System.Drawing.Size(100, 19)
        Me.JP1TextBox.TabIndex = 10
        '
        'US3TextBox
        '
        Me.US3TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.US3TextBox.Location = New System.Drawing.Point(93, 74)
        Me.US3TextBox.Name = "US3TextBox"
        Me.US3TextBox.ReadOnly = True
        Me.US3TextBox.Size = New System.Drawing.Size(100, 19)
        Me.US3TextBox.TabIndex = 22
        '
        'US3Label
        '
        Me.US3Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.US3Label.AutoSize = True
        Me.US3Label.Location = New System.Drawing.Point(16, 77)
        Me.US3Label.Name = "US3Label"
        Me.US3Label.Size = New System.Drawing.Size(50, 12)
        Me.US3Label.TabIndex = 21
        Me.US3Label.Text = "チェック３："
        '
        'US2Label
        '
        Me.US2Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.US2Label.AutoSize = True
        Me.US2Label.Location = New System.Drawing.Point(16, 52)
        Me.US2Label.Name = "US2Label"
        Me.US2Label.Size = New System.Drawing.Size(50, 12)
        Me.US2Label.TabIndex = 20
        Me.US2Label.Text = "チェック２："
        '
        'US2TextBox
        '
        Me.US2TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.US2TextBox.Location = New System.Drawing.Point(93, 49)
        Me.US2TextBox.Name = "US2TextBox"
        Me.US2TextBox.ReadOnly = True
        Me.US2TextBox.Size = New System.Drawing.Size(100, 19)
        Me.US2TextBox.TabIndex = 19
        '
        'US1Label
        '
        Me.US1Label.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.US1Label.AutoSize = True
        Me.US1Label.Location = New System.Drawing.Point(16, 27)
        Me.US1Label.Name = "US1Label"
        Me.US1Label.Size = New System.Drawing.Size(50, 12)
        Me.US1Label.TabIndex = 18
        Me.US1Label.Text = "チェック１："
        '
        'US1TextBox
        '
        Me.US1TextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.US1TextBox.Location = New System.Drawing.Point(93, 24)
        Me.US1TextBox.Name = "US1TextBox"
        Me.US1TextBox.ReadOnly = True
        Me.US1TextBox.Size = New System.Drawing.Size(100, 19)
        Me.US1TextBox.TabIndex = 17
        '
        'EndEditButton
        '
        Me.EndEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndEditButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.EndEditButton.Location = New System.Drawing.Point(419, 376)
        Me.EndEditButton.Name = "EndEditButton"
        Me.EndEditButton.Size = New System.Drawing.Size(75, 23)
        Me.EndEditButton.TabIndex = 1
        Me.EndEditButton.Text = "終了"
        '
        'CancelEditButton
        '
        Me.CancelEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelEditButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelEditButton.Location = New System.Drawing.Point(500, 376)
        Me.CancelEditButton.Name = "CancelEditButton"
        Me.CancelEditButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelEditButton.TabIndex = 2
        Me.CancelEditButton.Text = "キャンセル"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Location = New System.Drawing.Point(83, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 12)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "（確認履歴数：）"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 250.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TblBirdDataGridView, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 9)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(566, 361)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Both1TextBox)
        Me.GroupBox1.Controls.Add(Me.Both2TextBox)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Both3TextBox)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(319, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(244, 104)
        Me.GroupBox1.TabIndex = 56
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "【日本と米国の鳥合計】"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.JP1Label)
        Me.GroupBox2.Controls.Add(Me.JP1TextBox)
        Me.GroupBox2.Controls.Add(Me.JP2TextBox)
        Me.GroupBox2.Controls.Add(Me.JP2Label)
        Me.GroupBox2.Controls.Add(Me.JP3Label)
        Me.GroupBox2.Controls.Add(Me.JP3TextBox)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(319, 143)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(244, 104)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "【日本の鳥合計】"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.US1Label)
        Me.GroupBox3.Controls.Add(Me.US1TextBox)
        Me.GroupBox3.Controls.Add(Me.US2TextBox)
        Me.GroupBox3.Controls.Add(Me.US3TextBox)
        Me.GroupBox3.Controls.Add(Me.US2Label)
        Me.GroupBox3.Controls.Add(Me.US3Label)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Location = New System.Drawing.Point(319, 253)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(244, 105)
        Me.GroupBox3.TabIndex = 58
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "【米国の鳥合計】"
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label5.Location = New System.Drawing.Point(3, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 12)
        Me.Label5.TabIndex = 59
        Me.Label5.Text = "【ライフリスト】"
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.TableLayoutPanel1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.CancelEditButton)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.EndEditButton)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(590, 411)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(590, 436)
        Me.ToolStripContainer1.TabIndex = 57
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterByCountryToolStripButton, Me.FilterByCheckedToolStripButton, Me.AnalyzeToolStripButton, Me.ExportLifelistToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(396, 25)
        Me.ToolStrip1.TabIndex = 0
        '
        'FilterByCountryToolStripButton
        '
        Me.FilterByCountryToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowJPToolStripMenuItem, Me.ShowUSToolStripMenuItem, Me.ShowBothToolStripMenuItem})
        Me.FilterByCountryToolStripButton.Image = CType(resources.GetObject("FilterByCountryToolStripButton.Image"), System.Drawing.Image)
        Me.FilterByCountryToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FilterByCountryToolStripButton.Name = "FilterByCountryToolStripButton"
        Me.FilterByCountryToolStripButton.Size = New System.Drawing.Size(97, 22)
        Me.FilterByCountryToolStripButton.Text = "国による抽出"
        '
        'ShowJPToolStripMenuItem
        '
        Me.ShowJPToolStripMenuItem.Image = CType(resources.GetObject("ShowJPToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShowJPToolStripMenuItem.Name = "ShowJPToolStripMenuItem"
        Me.ShowJPToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowJPToolStripMenuItem.Text = "日本の鳥"
        '
        'ShowUSToolStripMenuItem
        '
        Me.ShowUSToolStripMenuItem.Image = CType(resources.GetObject("ShowUSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ShowUSToolStripMenuItem.Name = "ShowUSToolStripMenuItem"
        Me.ShowUSToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowUSToolStripMenuItem.Text = "米国の鳥"
        '
        'ShowBothToolStripMenuItem
        '
        Me.ShowBothToolStripMenuItem.Name = "ShowBothToolStripMenuItem"
        Me.ShowBothToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowBothToolStripMenuItem.Text = "すべて"
        '
        'FilterByCheckedToolStripButton
        '
        Me.FilterByCheckedToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowCheck1ToolStripMenuItem, Me.ShowCheck2ToolStripMenuItem, Me.ShowCheck3ToolStripMenuItem, Me.ShowAllToolStripMenuItem})
        Me.FilterByCheckedToolStripButton.Image = CType(resources.GetObject("FilterByCheckedToolStripButton.Image"), System.Drawing.Image)
        Me.FilterByCheckedToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FilterByCheckedToolStripButton.Name = "FilterByCheckedToolStripButton"
        Me.FilterByCheckedToolStripButton.Size = New System.Drawing.Size(150, 22)
        Me.FilterByCheckedToolStripButton.Text = "チェックの有無による抽出"
        '
        'ShowCheck1ToolStripMenuItem
        '
        Me.ShowCheck1ToolStripMenuItem.Name = "ShowCheck1ToolStripMenuItem"
        Me.ShowCheck1ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ShowCheck1ToolStripMenuItem.Text = "チェック１の鳥を表示"
        '
        'ShowCheck2ToolStripMenuItem
        '
        Me.ShowCheck2ToolStripMenuItem.Name = "ShowCheck2ToolStripMenuItem"
        Me.ShowCheck2ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ShowCheck2ToolStripMenuItem.Text = "チェック２の鳥を表示"
        '
        'ShowCheck3ToolStripMenuItem
        '
        Me.ShowCheck3ToolStripMenuItem.Name = "ShowCheck3ToolStripMenuItem"
        Me.ShowCheck3ToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ShowCheck3ToolStripMenuItem.Text = "チェック３の鳥を表示"
        '
        'ShowAllToolStripMenuItem
        '
        Me.ShowAllToolStripMenuItem.Name = "ShowAllToolStripMenuItem"
        Me.ShowAllToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ShowAllToolStripMenuItem.Text = "すべてを表示"
        '
        'AnalyzeToolStripButton
        '
        Me.AnalyzeToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowHistoryToolStripMenuItem})
        Me.AnalyzeToolStripButton.Image = CType(resources.GetObject("AnalyzeToolStripButton.Image"), System.Drawing.Image)
        Me.AnalyzeToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AnalyzeToolStripButton.Name = "AnalyzeToolStripButton"
        Me.AnalyzeToolStripButton.Size = New System.Drawing.Size(58, 22)
        Me.AnalyzeToolStripButton.Text = "分析"
        '
        'ShowHistoryToolStripMenuItem
        '
        Me.ShowHistoryToolStripMenuItem.Name = "ShowHistoryToolStripMenuItem"
        Me.ShowHistoryToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ShowHistoryToolStripMenuItem.Text = "確認履歴"
        '
        'ExportLifelistToolStripButton
        '
        Me.ExportLifelistToolStripButton.Image = CType(resources.GetObject("ExportLifelistToolStripButton.Image"), System.Drawing.Image)
        Me.ExportLifelistToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportLifelistToolStripButton.Name = "ExportLifelistToolStripButton"
        Me.ExportLifelistToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.ExportLifelistToolStripButton.Text = "エクスポート"
        '
        'LifeListForm
        '
        Me.AcceptButton = Me.EndEditButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelEditButton
        Me.ClientSize = New System.Drawing.Size(590, 436)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(598, 470)
        Me.Name = "LifeListForm"
        Me.Text = "ライフリスト"
        CType(Me.TblBirdDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TblBirdDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Both1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Both2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Both3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JP3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JP3Label As System.Windows.Forms.Label
    Friend WithEvents JP2Label As System.Windows.Forms.Label
    Friend WithEvents JP2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents JP1Label As System.Windows.Forms.Label
    Friend WithEvents JP1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents US3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents US3Label As System.Windows.Forms.Label
    Friend WithEvents US2Label As System.Windows.Forms.Label
    Friend WithEvents US2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents US1Label As System.Windows.Forms.Label
    Friend WithEvents US1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents EndEditButton As System.Windows.Forms.Button
    Friend WithEvents CancelEditButton As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents JPNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check1DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Check2DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Check3DataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents FilterByCountryToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ExportLifelistToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FilterByCheckedToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ShowJPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowUSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowBothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowCheck1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowCheck2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowCheck3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalyzeToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ShowHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
