<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditBirdForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditBirdForm))
        Dim JPIDLabel As System.Windows.Forms.Label
        Dim JPNameLabel As System.Windows.Forms.Label
        Dim JPKaLabel As System.Windows.Forms.Label
        Dim JPMokuLabel As System.Windows.Forms.Label
        Dim Check1Label As System.Windows.Forms.Label
        Dim FirstCheckDate1Label As System.Windows.Forms.Label
        Dim NoteLabel As System.Windows.Forms.Label
        Dim LengthLabel As System.Windows.Forms.Label
        Dim FieldMarksLabel As System.Windows.Forms.Label
        Dim HabitatLabel As System.Windows.Forms.Label
        Dim WidthLabel As System.Windows.Forms.Label
        Dim CommonIDLabel As System.Windows.Forms.Label
        Dim ScientificNameLabel As System.Windows.Forms.Label
        Dim FamilyLabel As System.Windows.Forms.Label
        Dim OrderLabel As System.Windows.Forms.Label
        Dim USNameLabel As System.Windows.Forms.Label
        Dim USIDLabel As System.Windows.Forms.Label
        Dim YomiLabel As System.Windows.Forms.Label
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TblBirdDataGridView = New System.Windows.Forms.DataGridView
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.BasicTabPage = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.JNameInfoGroupBox = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.JPNameTextBox = New System.Windows.Forms.TextBox
        Me.JPKaTextBox = New System.Windows.Forms.TextBox
        Me.JPMokuTextBox = New System.Windows.Forms.TextBox
        Me.JPIDTextBox = New System.Windows.Forms.TextBox
        Me.USNameGroupBox = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.ScientificNameTextBox = New System.Windows.Forms.TextBox
        Me.FamilyTextBox = New System.Windows.Forms.TextBox
        Me.CommonIDTextBox = New System.Windows.Forms.TextBox
        Me.OrderTextBox = New System.Windows.Forms.TextBox
        Me.USNameTextBox = New System.Windows.Forms.TextBox
        Me.USIDTextBox = New System.Windows.Forms.TextBox
        Me.YomiTextBox = New System.Windows.Forms.TextBox
        Me.CheckInfoGroupBox = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.FirstCheckDate3TextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.FirstCheckDate1TextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.FirstCheckDate2TextBox = New System.Windows.Forms.TextBox
        Me.Check1CheckBox = New System.Windows.Forms.CheckBox
        Me.Check3CheckBox = New System.Windows.Forms.CheckBox
        Me.Check2CheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.FieldMarksTextBox = New System.Windows.Forms.TextBox
        Me.LengthTextBox1 = New System.Windows.Forms.TextBox
        Me.HabitatTextBox = New System.Windows.Forms.TextBox
        Me.WidthTextBox = New System.Windows.Forms.TextBox
        Me.DetailTabPage = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ClearButton3 = New System.Windows.Forms.Button
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.EditButton3 = New System.Windows.Forms.Button
        Me.EditButton1 = New System.Windows.Forms.Button
        Me.EditButton2 = New System.Windows.Forms.Button
        Me.ClearButton2 = New System.Windows.Forms.Button
        Me.ClearButton1 = New System.Windows.Forms.Button
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.EndEditButton = New System.Windows.Forms.Button
        Me.CancelEditButton = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.FilterByCountryToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.JPBirdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.USBirdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BothBirdsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SortToolStripButton = New System.Windows.Forms.ToolStripDropDownButton
        Me.SortByNameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SortByOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.AnalyzeToolStripButton1 = New System.Windows.Forms.ToolStripDropDownButton
        Me.SightHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ExportToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        JPIDLabel = New System.Windows.Forms.Label
        JPNameLabel = New System.Windows.Forms.Label
        JPKaLabel = New System.Windows.Forms.Label
        JPMokuLabel = New System.Windows.Forms.Label
        Check1Label = New System.Windows.Forms.Label
        FirstCheckDate1Label = New System.Windows.Forms.Label
        NoteLabel = New System.Windows.Forms.Label
        LengthLabel = New System.Windows.Forms.Label
        FieldMarksLabel = New System.Windows.Forms.Label
        HabitatLabel = New System.Windows.Forms.Label
        WidthLabel = New System.Windows.Forms.Label
        CommonIDLabel = New System.Windows.Forms.Label
        ScientificNameLabel = New System.Windows.Forms.Label
        FamilyLabel = New System.Windows.Forms.Label
        OrderLabel = New System.Windows.Forms.Label
        USNameLabel = New System.Windows.Forms.Label
        USIDLabel = New System.Windows.Forms.Label
        YomiLabel = New System.Windows.Forms.Label
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.TblBirdDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.BasicTabPage.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.JNameInfoGroupBox.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.USNameGroupBox.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.CheckInfoGroupBox.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.DetailTabPage.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'JPIDLabel
        '
        JPIDLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JPIDLabel.AutoSize = True
        JPIDLabel.Location = New System.Drawing.Point(3, 7)
        JPIDLabel.Name = "JPIDLabel"
        JPIDLabel.Size = New System.Drawing.Size(42, 12)
        JPIDLabel.TabIndex = 2
        JPIDLabel.Text = "日本ID:"
        '
        'JPNameLabel
        '
        JPNameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JPNameLabel.AutoSize = True
        JPNameLabel.Location = New System.Drawing.Point(14, 88)
        JPNameLabel.Name = "JPNameLabel"
        JPNameLabel.Size = New System.Drawing.Size(31, 12)
        JPNameLabel.TabIndex = 8
        JPNameLabel.Text = "和名:"
        '
        'JPKaLabel
        '
        JPKaLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JPKaLabel.AutoSize = True
        JPKaLabel.Location = New System.Drawing.Point(28, 61)
        JPKaLabel.Name = "JPKaLabel"
        JPKaLabel.Size = New System.Drawing.Size(17, 12)
        JPKaLabel.TabIndex = 6
        JPKaLabel.Text = "科"
        '
        'JPMokuLabel
        '
        JPMokuLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JPMokuLabel.AutoSize = True
        JPMokuLabel.Location = New System.Drawing.Point(26, 34)
        JPMokuLabel.Name = "JPMokuLabel"
        JPMokuLabel.Size = New System.Drawing.Size(19, 12)
        JPMokuLabel.TabIndex = 0
        JPMokuLabel.Text = "目:"
        '
        'Check1Label
        '
        Check1Label.Anchor = System.Windows.Forms.AnchorStyles.None
        Check1Label.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Check1Label, 2)
        Check1Label.Location = New System.Drawing.Point(12, 7)
        Check1Label.Name = "Check1Label"
        Check1Label.Size = New System.Drawing.Size(36, 12)
        Check1Label.TabIndex = 22
        Check1Label.Text = "チェック"
        '
        'FirstCheckDate1Label
        '
        FirstCheckDate1Label.Anchor = System.Windows.Forms.AnchorStyles.Left
        FirstCheckDate1Label.AutoSize = True
        FirstCheckDate1Label.Location = New System.Drawing.Point(63, 7)
        FirstCheckDate1Label.Name = "FirstCheckDate1Label"
        FirstCheckDate1Label.Size = New System.Drawing.Size(97, 12)
        FirstCheckDate1Label.TabIndex = 24
        FirstCheckDate1Label.Text = "初めてチェックした日"
        '
        'NoteLabel
        '
        NoteLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        NoteLabel.AutoSize = True
        NoteLabel.Location = New System.Drawing.Point(239, 166)
        NoteLabel.Name = "NoteLabel"
        NoteLabel.Size = New System.Drawing.Size(33, 12)
        NoteLabel.TabIndex = 55
        NoteLabel.Text = "ノート:"
        '
        'LengthLabel
        '
        LengthLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        LengthLabel.AutoSize = True
        LengthLabel.Location = New System.Drawing.Point(15, 6)
        LengthLabel.Name = "LengthLabel"
        LengthLabel.Size = New System.Drawing.Size(31, 12)
        LengthLabel.TabIndex = 36
        LengthLabel.Text = "体長:"
        '
        'FieldMarksLabel
        '
        FieldMarksLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        FieldMarksLabel.AutoSize = True
        FieldMarksLabel.Location = New System.Drawing.Point(15, 75)
        FieldMarksLabel.Name = "FieldMarksLabel"
        FieldMarksLabel.Size = New System.Drawing.Size(31, 12)
        FieldMarksLabel.TabIndex = 42
        FieldMarksLabel.Text = "特徴:"
        '
        'HabitatLabel
        '
        HabitatLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        HabitatLabel.AutoSize = True
        HabitatLabel.Location = New System.Drawing.Point(3, 56)
        HabitatLabel.Name = "HabitatLabel"
        HabitatLabel.Size = New System.Drawing.Size(43, 12)
        HabitatLabel.TabIndex = 40
        HabitatLabel.Text = "生息地:"
        '
        'WidthLabel
        '
        WidthLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        WidthLabel.AutoSize = True
        WidthLabel.Location = New System.Drawing.Point(27, 31)
        WidthLabel.Name = "WidthLabel"
        WidthLabel.Size = New System.Drawing.Size(19, 12)
        WidthLabel.TabIndex = 38
        WidthLabel.Text = "幅:"
        '
        'CommonIDLabel
        '
        CommonIDLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        CommonIDLabel.AutoSize = True
        CommonIDLabel.Location = New System.Drawing.Point(3, 5)
        CommonIDLabel.Name = "CommonIDLabel"
        CommonIDLabel.Size = New System.Drawing.Size(42, 12)
        CommonIDLabel.TabIndex = 0
        CommonIDLabel.Text = "共通ID:"
        '
        'ScientificNameLabel
        '
        ScientificNameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        ScientificNameLabel.AutoSize = True
        ScientificNameLabel.Location = New System.Drawing.Point(14, 145)
        ScientificNameLabel.Name = "ScientificNameLabel"
        ScientificNameLabel.Size = New System.Drawing.Size(31, 12)
        ScientificNameLabel.TabIndex = 20
        ScientificNameLabel.Text = "学名:"
        '
        'FamilyLabel
        '
        FamilyLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FamilyLabel.AutoSize = True
        FamilyLabel.Location = New System.Drawing.Point(4, 120)
        FamilyLabel.Name = "FamilyLabel"
        FamilyLabel.Size = New System.Drawing.Size(41, 12)
        FamilyLabel.TabIndex = 18
        FamilyLabel.Text = "Family:"
        '
        'OrderLabel
        '
        OrderLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        OrderLabel.AutoSize = True
        OrderLabel.Location = New System.Drawing.Point(10, 97)
        OrderLabel.Name = "OrderLabel"
        OrderLabel.Size = New System.Drawing.Size(35, 12)
        OrderLabel.TabIndex = 16
        OrderLabel.Text = "Order:"
        '
        'USNameLabel
        '
        USNameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        USNameLabel.AutoSize = True
        USNameLabel.Location = New System.Drawing.Point(14, 74)
        USNameLabel.Name = "USNameLabel"
        USNameLabel.Size = New System.Drawing.Size(31, 12)
        USNameLabel.TabIndex = 14
        USNameLabel.Text = "米名:"
        '
        'USIDLabel
        '
        USIDLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        USIDLabel.AutoSize = True
        USIDLabel.Location = New System.Drawing.Point(3, 51)
        USIDLabel.Name = "USIDLabel"
        USIDLabel.Size = New System.Drawing.Size(42, 12)
        USIDLabel.TabIndex = 12
        USIDLabel.Text = "米国ID:"
        '
        'YomiLabel
        '
        YomiLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        YomiLabel.AutoSize = True
        YomiLabel.Location = New System.Drawing.Point(18, 28)
        YomiLabel.Name = "YomiLabel"
        YomiLabel.Size = New System.Drawing.Size(27, 12)
        YomiLabel.TabIndex = 10
        YomiLabel.Text = "よみ:"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.AutoScroll = True
        Me.SplitContainer1.Panel1.Controls.Add(Me.TblBirdDataGridView)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.AutoScroll = True
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.EndEditButton)
        Me.SplitContainer1.Panel2.Controls.Add(Me.CancelEditButton)
        Me.SplitContainer1.Size = New System.Drawing.Size(809, 426)
        Me.SplitContainer1.SplitterDistance = 246
        Me.SplitContainer1.TabIndex = 0
        Me.SplitContainer1.Text = "SplitContainer1"
        '
        'TblBirdDataGridView
        '
        Me.TblBirdDataGridView.AllowUserToAddRows = False
        Me.TblBirdDataGridView.AllowUserToDeleteRows = False
        Me.TblBirdDataGridView.AllowUserToResizeRows = False
        Me.TblBirdDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TblBirdDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.TblBirdDataGridView.MultiSelect = False
        Me.TblBirdDataGridView.Name = "TblBirdDataGridView"
        Me.TblBirdDataGridView.ReadOnly = True
        Me.TblBirdDataGridView.RowHeadersVisible = False
        Me.TblBirdDataGridView.RowTemplate.Height = 21
        Me.TblBirdDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblBirdDataGridView.Size = New System.Drawing.Size(246, 426)
        Me.TblBirdDataGridView.TabIndex = 0
        Me.TblBirdDataGridView.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(17, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 12)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "【確認履歴数：】"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.BasicTabPage)
        Me.TabControl1.Controls.Add(Me.DetailTabPage)
        Me.TabControl1.Location = New System.Drawing.Point(19, 23)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(528, 364)
        Me.TabControl1.TabIndex = 0
        '
        'BasicTabPage
        '
        Me.BasicTabPage.Controls.Add(Me.TableLayoutPanel1)
        Me.BasicTabPage.Location = New System.Drawing.Point(4, 21)
        Me.BasicTabPage.Name = "BasicTabPage"
        Me.BasicTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.BasicTabPage.Size = New System.Drawing.Size(520, 339)
        Me.BasicTabPage.TabIndex = 0
        Me.BasicTabPage.Text = "基本情報"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.JNameInfoGroupBox, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.USNameGroupBox, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckInfoGroupBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox4, 1, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 176.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(514, 333)
        Me.TableLayoutPanel1.TabIndex = 52
        '
        'JNameInfoGroupBox
        '
        Me.JNameInfoGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JNameInfoGroupBox.Controls.Add(Me.TableLayoutPanel2)
        Me.JNameInfoGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.JNameInfoGroupBox.Name = "JNameInfoGroupBox"
        Me.JNameInfoGroupBox.Size = New System.Drawing.Size(251, 126)
        Me.JNameInfoGroupBox.TabIndex = 0
        Me.JNameInfoGroupBox.TabStop = False
        Me.JNameInfoGroupBox.Text = "和名情報"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.JPNameTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(JPIDLabel, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.JPKaTextBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(JPMokuLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.JPMokuTextBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.JPIDTextBox, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(JPNameLabel, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(JPKaLabel, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 15)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(245, 108)
        Me.TableLayoutPanel2.TabIndex = 9
        '
        'JPNameTextBox
        '
        Me.JPNameTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JPNameTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.JPNameTextBox.Location = New System.Drawing.Point(51, 85)
        Me.JPNameTextBox.Name = "JPNameTextBox"
        Me.JPNameTextBox.Size = New System.Drawing.Size(191, 19)
        Me.JPNameTextBox.TabIndex = 2
        '
        'JPKaTextBox
        '
        Me.JPKaTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JPKaTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.JPKaTextBox.Location = New System.Drawing.Point(51, 58)
        Me.JPKaTextBox.Name = "JPKaTextBox"
        Me.JPKaTextBox.Size = New System.Drawing.Size(191, 19)
        Me.JPKaTextBox.TabIndex = 1
        '
        'JPMokuTextBox
        '
        Me.JPMokuTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JPMokuTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.JPMokuTextBox.Location = New System.Drawing.Point(51, 31)
        Me.JPMokuTextBox.Name = "JPMokuTextBox"
        Me.JPMokuTextBox.Size = New System.Drawing.Size(191, 19)
        Me.JPMokuTextBox.TabIndex = 0
        '
        'JPIDTextBox
        '
        Me.JPIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JPIDTextBox.Location = New System.Drawing.Point(51, 4)
        Me.JPIDTextBox.Name = "JPIDTextBox"
        Me.JPIDTextBox.ReadOnly = True
        Me.JPIDTextBox.Size = New System.Drawing.Size(191, 19)
        Me.JPIDTextBox.TabIndex = 0
        Me.JPIDTextBox.TabStop = False
        '
        'USNameGroupBox
        '
        Me.USNameGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.USNameGroupBox.Controls.Add(Me.TableLayoutPanel3)
        Me.USNameGroupBox.Location = New System.Drawing.Point(3, 147)
        Me.USNameGroupBox.Name = "USNameGroupBox"
        Me.USNameGroupBox.Size = New System.Drawing.Size(251, 183)
        Me.USNameGroupBox.TabIndex = 1
        Me.USNameGroupBox.TabStop = False
        Me.USNameGroupBox.Text = "英名情報"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(CommonIDLabel, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.ScientificNameTextBox, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(YomiLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.FamilyTextBox, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.CommonIDTextBox, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.OrderTextBox, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(USIDLabel, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.USNameTextBox, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(ScientificNameLabel, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.USIDTextBox, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(USNameLabel, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.YomiTextBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(OrderLabel, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(FamilyLabel, 0, 5)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 15)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.28571!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(245, 165)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'ScientificNameTextBox
        '
        Me.ScientificNameTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScientificNameTextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.ScientificNameTextBox.Location = New System.Drawing.Point(51, 142)
        Me.ScientificNameTextBox.Name = "ScientificNameTextBox"
        Me.ScientificNameTextBox.Size = New System.Drawing.Size(191, 19)
        Me.ScientificNameTextBox.TabIndex = 4
        '
        'FamilyTextBox
        '
        Me.FamilyTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FamilyTextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.FamilyTextBox.Location = New System.Drawing.Point(51, 118)
        Me.FamilyTextBox.Name = "FamilyTextBox"
        Me.FamilyTextBox.Size = New System.Drawing.Size(191, 19)
        Me.FamilyTextBox.TabIndex = 3
        '
        'CommonIDTextBox
        '
        Me.CommonIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CommonIDTextBox.Location = New System.Drawing.Point(51, 3)
        Me.CommonIDTextBox.Name = "CommonIDTextBox"
        Me.CommonIDTextBox.ReadOnly = True
        Me.CommonIDTextBox.Size = New System.Drawing.Size(191, 19)
        Me.CommonIDTextBox.TabIndex = 0
        Me.CommonIDTextBox.TabStop = False
        '
        'OrderTextBox
        '
        Me.OrderTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OrderTextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.OrderTextBox.Location = New System.Drawing.Point(51, 95)
        Me.OrderTextBox.Name = "OrderTextBox"
        Me.OrderTextBox.Size = New System.Drawing.Size(191, 19)
        Me.OrderTextBox.TabIndex = 2
        '
        'USNameTextBox
        '
        Me.USNameTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.USNameTextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.USNameTextBox.Location = New System.Drawing.Point(51, 72)
        Me.USNameTextBox.Name = "USNameTextBox"
        Me.USNameTextBox.Size = New System.Drawing.Size(191, 19)
        Me.USNameTextBox.TabIndex = 1
        '
        'USIDTextBox
        '
        Me.USIDTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.USIDTextBox.Location = New System.Drawing.Point(51, 49)
        Me.USIDTextBox.Name = "USIDTextBox"
        Me.USIDTextBox.ReadOnly = True
        Me.USIDTextBox.Size = New System.Drawing.Size(191, 19)
        Me.USIDTextBox.TabIndex = 2
        Me.USIDTextBox.TabStop = False
        '
        'YomiTextBox
        '
        Me.YomiTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YomiTextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.YomiTextBox.Location = New System.Drawing.Point(51, 26)
        Me.YomiTextBox.Name = "YomiTextBox"
        Me.YomiTextBox.Size = New System.Drawing.Size(191, 19)
        Me.YomiTextBox.TabIndex = 0
        '
        'CheckInfoGroupBox
        '
        Me.CheckInfoGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CheckInfoGroupBox.Controls.Add(Me.TableLayoutPanel4)
        Me.CheckInfoGroupBox.Location = New System.Drawing.Point(260, 3)
        Me.CheckInfoGroupBox.Name = "CheckInfoGroupBox"
        Me.CheckInfoGroupBox.Size = New System.Drawing.Size(251, 126)
        Me.CheckInfoGroupBox.TabIndex = 2
        Me.CheckInfoGroupBox.TabStop = False
        Me.CheckInfoGroupBox.Text = "目撃情報"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(FirstCheckDate1Label, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Check1Label, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.FirstCheckDate3TextBox, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.FirstCheckDate1TextBox, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.FirstCheckDate2TextBox, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Check1CheckBox, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Check3CheckBox, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Check2CheckBox, 1, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 15)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(245, 108)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "３："
        '
        'FirstCheckDate3TextBox
        '
        Me.FirstCheckDate3TextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.FirstCheckDate3TextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.FirstCheckDate3TextBox.Location = New System.Drawing.Point(63, 85)
        Me.FirstCheckDate3TextBox.Name = "FirstCheckDate3TextBox"
        Me.FirstCheckDate3TextBox.Size = New System.Drawing.Size(138, 19)
        Me.FirstCheckDate3TextBox.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 61)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "２："
        '
        'FirstCheckDate1TextBox
        '
        Me.FirstCheckDate1TextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.FirstCheckDate1TextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.FirstCheckDate1TextBox.Location = New System.Drawing.Point(63, 31)
        Me.FirstCheckDate1TextBox.Name = "FirstCheckDate1TextBox"
        Me.FirstCheckDate1TextBox.Size = New System.Drawing.Size(138, 19)
        Me.FirstCheckDate1TextBox.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "１："
        '
        'FirstCheckDate2TextBox
        '
        Me.FirstCheckDate2TextBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.FirstCheckDate2TextBox.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.FirstCheckDate2TextBox.Location = New System.Drawing.Point(63, 58)
        Me.FirstCheckDate2TextBox.Name = "FirstCheckDate2TextBox"
        Me.FirstCheckDate2TextBox.Size = New System.Drawing.Size(138, 19)
        Me.FirstCheckDate2TextBox.TabIndex = 3
        '
        'Check1CheckBox
        '
        Me.Check1CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Check1CheckBox.Location = New System.Drawing.Point(33, 30)
        Me.Check1CheckBox.Name = "Check1CheckBox"
        Me.Check1CheckBox.Size = New System.Drawing.Size(24, 21)
        Me.Check1CheckBox.TabIndex = 0
        '
        'Check3CheckBox
        '
        Me.Check3CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Check3CheckBox.Location = New System.Drawing.Point(33, 84)
        Me.Check3CheckBox.Name = "Check3CheckBox"
        Me.Check3CheckBox.Size = New System.Drawing.Size(24, 21)
        Me.Check3CheckBox.TabIndex = 4
        '
        'Check2CheckBox
        '
        Me.Check2CheckBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Check2CheckBox.Location = New System.Drawing.Point(33, 57)
        Me.Check2CheckBox.Name = "Check2CheckBox"
        Me.Check2CheckBox.Size = New System.Drawing.Size(24, 21)
        Me.Check2CheckBox.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox4.Location = New System.Drawing.Point(260, 147)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(251, 181)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "鳥の特徴"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(LengthLabel, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.FieldMarksTextBox, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.LengthTextBox1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.HabitatTextBox, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(WidthLabel, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.WidthTextBox, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(HabitatLabel, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(FieldMarksLabel, 0, 3)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 15)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 4
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(245, 163)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'FieldMarksTextBox
        '
        Me.FieldMarksTextBox.AcceptsReturn = True
        Me.FieldMarksTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FieldMarksTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.FieldMarksTextBox.Location = New System.Drawing.Point(52, 78)
        Me.FieldMarksTextBox.Multiline = True
        Me.FieldMarksTextBox.Name = "FieldMarksTextBox"
        Me.FieldMarksTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FieldMarksTextBox.Size = New System.Drawing.Size(190, 82)
        Me.FieldMarksTextBox.TabIndex = 3
        '
        'LengthTextBox1
        '
        Me.LengthTextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LengthTextBox1.Location = New System.Drawing.Point(52, 3)
        Me.LengthTextBox1.Name = "LengthTextBox1"
        Me.LengthTextBox1.Size = New System.Drawing.Size(190, 19)
        Me.LengthTextBox1.TabIndex = 0
        '
        'HabitatTextBox
        '
        Me.HabitatTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HabitatTextBox.Location = New System.Drawing.Point(52, 53)
        Me.HabitatTextBox.Name = "HabitatTextBox"
        Me.HabitatTextBox.Size = New System.Drawing.Size(190, 19)
        Me.HabitatTextBox.TabIndex = 2
        '
        'WidthTextBox
        '
        Me.WidthTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WidthTextBox.Location = New System.Drawing.Point(52, 28)
        Me.WidthTextBox.Name = "WidthTextBox"
        Me.WidthTextBox.Size = New System.Drawing.Size(190, 19)
        Me.WidthTextBox.TabIndex = 1
        '
        'DetailTabPage
        '
        Me.DetailTabPage.Controls.Add(Me.TableLayoutPanel6)
        Me.DetailTabPage.Location = New System.Drawing.Point(4, 21)
        Me.DetailTabPage.Name = "DetailTabPage"
        Me.DetailTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.DetailTabPage.Size = New System.Drawing.Size(520, 339)
        Me.DetailTabPage.TabIndex = 1
        Me.DetailTabPage.Text = "詳細"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox1, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(NoteLabel, 2, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ClearButton3, 4, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.NoteTextBox, 3, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.EditButton3, 3, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.EditButton1, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.EditButton2, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ClearButton2, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.ClearButton1, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox3, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.PictureBox2, 0, 2)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 4
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(514, 333)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel6.SetColumnSpan(Me.PictureBox1, 2)
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(230, 130)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 51
        Me.PictureBox1.TabStop = False
        '
        'ClearButton3
        '
        Me.ClearButton3.Location = New System.Drawing.Point(396, 139)
        Me.ClearButton3.Name = "ClearButton3"
        Me.ClearButton3.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton3.TabIndex = 4
        Me.ClearButton3.Text = "クリア"
        '
        'NoteTextBox
        '
        Me.NoteTextBox.AcceptsReturn = True
        Me.TableLayoutPanel6.SetColumnSpan(Me.NoteTextBox, 2)
        Me.NoteTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NoteTextBox.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.NoteTextBox.Location = New System.Drawing.Point(278, 169)
        Me.NoteTextBox.Multiline = True
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.NoteTextBox.Size = New System.Drawing.Size(233, 130)
        Me.NoteTextBox.TabIndex = 0
        '
        'EditButton3
        '
        Me.EditButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditButton3.Location = New System.Drawing.Point(315, 139)
        Me.EditButton3.Name = "EditButton3"
        Me.EditButton3.Size = New System.Drawing.Size(75, 23)
        Me.EditButton3.TabIndex = 3
        Me.EditButton3.Text = "編集"
        '
        'EditButton1
        '
        Me.EditButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditButton1.Location = New System.Drawing.Point(40, 139)
        Me.EditButton1.Name = "EditButton1"
        Me.EditButton1.Size = New System.Drawing.Size(75, 23)
        Me.EditButton1.TabIndex = 1
        Me.EditButton1.Text = "編集"
        '
        'EditButton2
        '
        Me.EditButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EditButton2.Location = New System.Drawing.Point(40, 305)
        Me.EditButton2.Name = "EditButton2"
        Me.EditButton2.Size = New System.Drawing.Size(75, 23)
        Me.EditButton2.TabIndex = 5
        Me.EditButton2.Text = "編集"
        '
        'ClearButton2
        '
        Me.ClearButton2.Location = New System.Drawing.Point(121, 305)
        Me.ClearButton2.Name = "ClearButton2"
        Me.ClearButton2.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton2.TabIndex = 6
        Me.ClearButton2.Text = "クリア"
        '
        'ClearButton1
        '
        Me.ClearButton1.Location = New System.Drawing.Point(121, 139)
        Me.ClearButton1.Name = "ClearButton1"
        Me.ClearButton1.Size = New System.Drawing.Size(75, 23)
        Me.ClearButton1.TabIndex = 2
        Me.ClearButton1.Text = "クリア"
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel6.SetColumnSpan(Me.PictureBox3, 2)
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Location = New System.Drawing.Point(278, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(233, 130)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 54
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TableLayoutPanel6.SetColumnSpan(Me.PictureBox2, 2)
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox2.Location = New System.Drawing.Point(3, 169)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(230, 130)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 53
        Me.PictureBox2.TabStop = False
        '
        'EndEditButton
        '
        Me.EndEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndEditButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.EndEditButton.Location = New System.Drawing.Point(391, 393)
        Me.EndEditButton.Name = "EndEditButton"
        Me.EndEditButton.Size = New System.Drawing.Size(75, 23)
        Me.EndEditButton.TabIndex = 1
        Me.EndEditButton.Text = "編集終了"
        '
        'CancelEditButton
        '
        Me.CancelEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelEditButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelEditButton.Location = New System.Drawing.Point(472, 393)
        Me.CancelEditButton.Name = "CancelEditButton"
        Me.CancelEditButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelEditButton.TabIndex = 2
        Me.CancelEditButton.Text = "キャンセル"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolStripContainer1
        '
        Me.ToolStripContainer1.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.SplitContainer1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(809, 426)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(809, 451)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.ToolStrip1)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterByCountryToolStripButton1, Me.ToolStripSeparator1, Me.SortToolStripButton, Me.ToolStripSeparator3, Me.AnalyzeToolStripButton1, Me.ToolStripSeparator2, Me.ExportToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(341, 25)
        Me.ToolStrip1.TabIndex = 2
        '
        'FilterByCountryToolStripButton1
        '
        Me.FilterByCountryToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JPBirdsToolStripMenuItem, Me.USBirdsToolStripMenuItem, Me.BothBirdsToolStripMenuItem})
        Me.FilterByCountryToolStripButton1.Image = CType(resources.GetObject("FilterByCountryToolStripButton1.Image"), System.Drawing.Image)
        Me.FilterByCountryToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FilterByCountryToolStripButton1.Name = "FilterByCountryToolStripButton1"
        Me.FilterByCountryToolStripButton1.Size = New System.Drawing.Size(97, 22)
        Me.FilterByCountryToolStripButton1.Text = "国による抽出"
        '
        'JPBirdsToolStripMenuItem
        '
        Me.JPBirdsToolStripMenuItem.Image = CType(resources.GetObject("JPBirdsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JPBirdsToolStripMenuItem.Name = "JPBirdsToolStripMenuItem"
        Me.JPBirdsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.JPBirdsToolStripMenuItem.Text = "日本の鳥"
        '
        'USBirdsToolStripMenuItem
        '
        Me.USBirdsToolStripMenuItem.Image = CType(resources.GetObject("USBirdsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.USBirdsToolStripMenuItem.Name = "USBirdsToolStripMenuItem"
        Me.USBirdsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.USBirdsToolStripMenuItem.Text = "米国の鳥"
        '
        'BothBirdsToolStripMenuItem
        '
        Me.BothBirdsToolStripMenuItem.Name = "BothBirdsToolStripMenuItem"
        Me.BothBirdsToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.BothBirdsToolStripMenuItem.Text = "すべて"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'SortToolStripButton
        '
        Me.SortToolStripButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SortByNameToolStripMenuItem, Me.SortByOrderToolStripMenuItem})
        Me.SortToolStripButton.Image = CType(resources.GetObject("SortToolStripButton.Image"), System.Drawing.Image)
        Me.SortToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SortToolStripButton.Name = "SortToolStripButton"
        Me.SortToolStripButton.Size = New System.Drawing.Size(77, 22)
        Me.SortToolStripButton.Text = "並び替え"
        '
        'SortByNameToolStripMenuItem
        '
        Me.SortByNameToolStripMenuItem.Name = "SortByNameToolStripMenuItem"
        Me.SortByNameToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.SortByNameToolStripMenuItem.Text = "名前順"
        '
        'SortByOrderToolStripMenuItem
        '
        Me.SortByOrderToolStripMenuItem.Name = "SortByOrderToolStripMenuItem"
        Me.SortByOrderToolStripMenuItem.Size = New System.Drawing.Size(106, 22)
        Me.SortByOrderToolStripMenuItem.Text = "科目順"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'AnalyzeToolStripButton1
        '
        Me.AnalyzeToolStripButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SightHistoryToolStripMenuItem})
        Me.AnalyzeToolStripButton1.Image = CType(resources.GetObject("AnalyzeToolStripButton1.Image"), System.Drawing.Image)
        Me.AnalyzeToolStripButton1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.AnalyzeToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AnalyzeToolStripButton1.Name = "AnalyzeToolStripButton1"
        Me.AnalyzeToolStripButton1.Size = New System.Drawing.Size(58, 22)
        Me.AnalyzeToolStripButton1.Text = "分析"
        '
        'SightHistoryToolStripMenuItem
        '
        Me.SightHistoryToolStripMenuItem.Name = "SightHistoryToolStripMenuItem"
        Me.SightHistoryToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.SightHistoryToolStripMenuItem.Text = "確認履歴"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ExportToolStripButton
        '
        Me.ExportToolStripButton.Image = CType(resources.GetObject("ExportToolStripButton.Image"), System.Drawing.Image)
        Me.ExportToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ExportToolStripButton.Name = "ExportToolStripButton"
        Me.ExportToolStripButton.Size = New System.Drawing.Size(79, 22)
        Me.ExportToolStripButton.Text = "エクスポート"
        Me.ExportToolStripButton.ToolTipText = "鳥のデータをCSVファイルに保存"
        '
        'EditBirdForm
        '
        Me.AcceptButton = Me.EndEditButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CancelEditButton
        Me.ClientSize = New System.Drawing.Size(809, 451)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(817, 485)
        Me.Name = "EditBirdForm"
        Me.Text = "鳥データベースの編集"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.TblBirdDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.BasicTabPage.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.JNameInfoGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.USNameGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.CheckInfoGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.DetailTabPage.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TblBirdDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents EndEditButton As System.Windows.Forms.Button
    Friend WithEvents CancelEditButton As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BasicTabPage As System.Windows.Forms.TabPage
    Friend WithEvents JNameInfoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents JPNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JPKaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JPIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JPMokuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckInfoGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents FirstCheckDate3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstCheckDate2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstCheckDate1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Check3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Check2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Check1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents DetailTabPage As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LengthTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FieldMarksTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HabitatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USNameGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents ScientificNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CommonIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FamilyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents USIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents YomiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ClearButton1 As System.Windows.Forms.Button
    Friend WithEvents ClearButton3 As System.Windows.Forms.Button
    Friend WithEvents ClearButton2 As System.Windows.Forms.Button
    Friend WithEvents EditButton3 As System.Windows.Forms.Button
    Friend WithEvents EditButton2 As System.Windows.Forms.Button
    Friend WithEvents EditButton1 As System.Windows.Forms.Button
    Friend WithEvents JPNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents JPName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ExportToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents FilterByCountryToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents JPBirdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USBirdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothBirdsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SortToolStripButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SortByNameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SortByOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AnalyzeToolStripButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents SightHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
