<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditSightedBird
    Inherits System.Windows.Forms.Form

    'フォームの表示をクリーンアップするために、dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナによって必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditSightedBird))
    Me.TblBirdDataGridView = New System.Windows.Forms.DataGridView
    Me.DeleteButton = New System.Windows.Forms.Button
    Me.AddBirdButton = New System.Windows.Forms.Button
    Me.FilterGroupBox = New System.Windows.Forms.GroupBox
    Me.BothRadioButton = New System.Windows.Forms.RadioButton
    Me.USRadioButton = New System.Windows.Forms.RadioButton
    Me.JPRadioButton = New System.Windows.Forms.RadioButton
    Me.EndEditButton = New System.Windows.Forms.Button
    Me.CancelEditButton = New System.Windows.Forms.Button
    Me.ListView1 = New System.Windows.Forms.ListView
    Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
    Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
    Me.Button1 = New System.Windows.Forms.Button
    Me.Button2 = New System.Windows.Forms.Button
    Me.Button3 = New System.Windows.Forms.Button
    Me.Button4 = New System.Windows.Forms.Button
    Me.InputNameGroupBox = New System.Windows.Forms.GroupBox
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.AddRecentBirdsButton = New System.Windows.Forms.Button
    Me.RecentBirdsListView = New System.Windows.Forms.ListView
    Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
    Me.AddEverydayBirdsButton = New System.Windows.Forms.Button
    Me.Button27 = New System.Windows.Forms.Button
    Me.Button26 = New System.Windows.Forms.Button
    Me.Label1 = New System.Windows.Forms.Label
    Me.InputNameLabel = New System.Windows.Forms.Label
    Me.Button25 = New System.Windows.Forms.Button
    Me.Button24 = New System.Windows.Forms.Button
    Me.Button23 = New System.Windows.Forms.Button
    Me.Button22 = New System.Windows.Forms.Button
    Me.Button21 = New System.Windows.Forms.Button
    Me.Button20 = New System.Windows.Forms.Button
    Me.Button19 = New System.Windows.Forms.Button
    Me.Button18 = New System.Windows.Forms.Button
    Me.Button13 = New System.Windows.Forms.Button
    Me.Button14 = New System.Windows.Forms.Button
    Me.Button17 = New System.Windows.Forms.Button
    Me.Button12 = New System.Windows.Forms.Button
    Me.Button11 = New System.Windows.Forms.Button
    Me.Button10 = New System.Windows.Forms.Button
    Me.Button8 = New System.Windows.Forms.Button
    Me.Button7 = New System.Windows.Forms.Button
    Me.Button6 = New System.Windows.Forms.Button
    Me.Button16 = New System.Windows.Forms.Button
    Me.Button15 = New System.Windows.Forms.Button
    Me.ClearButton = New System.Windows.Forms.Button
    Me.Button9 = New System.Windows.Forms.Button
    Me.Button5 = New System.Windows.Forms.Button
    Me.EditButton = New System.Windows.Forms.Button
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
    Me.GroupBox1 = New System.Windows.Forms.GroupBox
    Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
    Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
    Me.EditEverydayBirdToolStripButton1 = New System.Windows.Forms.ToolStripButton
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
    Me.OptionToolStripButton2 = New System.Windows.Forms.ToolStripButton
    CType(Me.TblBirdDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.FilterGroupBox.SuspendLayout()
    Me.InputNameGroupBox.SuspendLayout()
    Me.TableLayoutPanel1.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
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
    Me.TblBirdDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TblBirdDataGridView.ImeMode = System.Windows.Forms.ImeMode.Alpha
    Me.TblBirdDataGridView.Location = New System.Drawing.Point(3, 48)
    Me.TblBirdDataGridView.MultiSelect = False
    Me.TblBirdDataGridView.Name = "TblBirdDataGridView"
    Me.TblBirdDataGridView.ReadOnly = True
    Me.TblBirdDataGridView.RowHeadersVisible = False
    Me.TblBirdDataGridView.RowTemplate.Height = 21
    Me.TblBirdDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.TblBirdDataGridView.Size = New System.Drawing.Size(242, 340)
    Me.TblBirdDataGridView.TabIndex = 1
    '
    'DeleteButton
    '
    Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DeleteButton.Location = New System.Drawing.Point(149, 16)
    Me.DeleteButton.Name = "DeleteButton"
    Me.DeleteButton.Size = New System.Drawing.Size(43, 23)
    Me.DeleteButton.TabIndex = 2
    Me.DeleteButton.Text = "削除"
    '
    'AddBirdButton
    '
    Me.AddBirdButton.BackgroundImage = CType(resources.GetObject("AddBirdButton.BackgroundImage"), System.Drawing.Image)
    Me.AddBirdButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.AddBirdButton.Location = New System.Drawing.Point(264, 73)
    Me.AddBirdButton.Name = "AddBirdButton"
    Me.AddBirdButton.Size = New System.Drawing.Size(40, 36)
    Me.AddBirdButton.TabIndex = 26
    Me.AddBirdButton.TabStop = False
    '
    'FilterGroupBox
    '
    Me.FilterGroupBox.Controls.Add(Me.BothRadioButton)
    Me.FilterGroupBox.Controls.Add(Me.USRadioButton)
    Me.FilterGroupBox.Controls.Add(Me.JPRadioButton)
    Me.FilterGroupBox.Location = New System.Drawing.Point(3, 3)
    Me.FilterGroupBox.Name = "FilterGroupBox"
    Me.FilterGroupBox.Size = New System.Drawing.Size(230, 39)
    Me.FilterGroupBox.TabIndex = 2
    Me.FilterGroupBox.TabStop = False
    Me.FilterGroupBox.Text = "抽出"
    '
    'BothRadioButton
    '
    Me.BothRadioButton.AutoSize = True
    Me.BothRadioButton.Location = New System.Drawing.Point(159, 19)
    Me.BothRadioButton.Name = "BothRadioButton"
    Me.BothRadioButton.Size = New System.Drawing.Size(47, 16)
    Me.BothRadioButton.TabIndex = 2
    Me.BothRadioButton.Text = "両方"
    '
    'USRadioButton
    '
    Me.USRadioButton.AutoSize = True
    Me.USRadioButton.Location = New System.Drawing.Point(87, 19)
    Me.USRadioButton.Name = "USRadioButton"
    Me.USRadioButton.Size = New System.Drawing.Size(47, 16)
    Me.USRadioButton.TabIndex = 1
    Me.USRadioButton.Text = "米国"
    '
    'JPRadioButton
    '
    Me.JPRadioButton.AutoSize = True
    Me.JPRadioButton.Location = New System.Drawing.Point(17, 19)
    Me.JPRadioButton.Name = "JPRadioButton"
    Me.JPRadioButton.Size = New System.Drawing.Size(47, 16)
    Me.JPRadioButton.TabIndex = 0
    Me.JPRadioButton.Text = "日本"
    '
    'EndEditButton
    '
    Me.EndEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.EndEditButton.DialogResult = System.Windows.Forms.DialogResult.OK
    Me.EndEditButton.Location = New System.Drawing.Point(611, 400)
    Me.EndEditButton.Name = "EndEditButton"
    Me.EndEditButton.Size = New System.Drawing.Size(75, 23)
    Me.EndEditButton.TabIndex = 1
    Me.EndEditButton.Text = "編集終了"
    '
    'CancelEditButton
    '
    Me.CancelEditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.CancelEditButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.CancelEditButton.Location = New System.Drawing.Point(692, 400)
    Me.CancelEditButton.Name = "CancelEditButton"
    Me.CancelEditButton.Size = New System.Drawing.Size(75, 23)
    Me.CancelEditButton.TabIndex = 2
    Me.CancelEditButton.Text = "キャンセル"
    '
    'ListView1
    '
    Me.ListView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
    Me.ListView1.FullRowSelect = True
    Me.ListView1.HideSelection = False
    Me.ListView1.Location = New System.Drawing.Point(3, 45)
    Me.ListView1.Name = "ListView1"
    Me.ListView1.ShowItemToolTips = True
    Me.ListView1.Size = New System.Drawing.Size(192, 334)
    Me.ListView1.TabIndex = 0
    Me.ListView1.UseCompatibleStateImageBehavior = False
    Me.ListView1.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader1
    '
    Me.ColumnHeader1.Text = "鳥名（太字は初種）"
    Me.ColumnHeader1.Width = 128
    '
    'ColumnHeader2
    '
    Me.ColumnHeader2.Text = "数"
    '
    'Button1
    '
    Me.Button1.Location = New System.Drawing.Point(26, 71)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(20, 20)
    Me.Button1.TabIndex = 1
    Me.Button1.TabStop = False
    Me.Button1.Text = "a"
    '
    'Button2
    '
    Me.Button2.Location = New System.Drawing.Point(142, 97)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(20, 20)
    Me.Button2.TabIndex = 2
    Me.Button2.TabStop = False
    Me.Button2.Text = "b"
    '
    'Button3
    '
    Me.Button3.Location = New System.Drawing.Point(89, 97)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(20, 20)
    Me.Button3.TabIndex = 3
    Me.Button3.TabStop = False
    Me.Button3.Text = "c"
    '
    'Button4
    '
    Me.Button4.Location = New System.Drawing.Point(78, 71)
    Me.Button4.Name = "Button4"
    Me.Button4.Size = New System.Drawing.Size(20, 20)
    Me.Button4.TabIndex = 4
    Me.Button4.TabStop = False
    Me.Button4.Text = "d"
    '
    'InputNameGroupBox
    '
    Me.InputNameGroupBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.InputNameGroupBox.Controls.Add(Me.Label4)
    Me.InputNameGroupBox.Controls.Add(Me.Label3)
    Me.InputNameGroupBox.Controls.Add(Me.Label2)
    Me.InputNameGroupBox.Controls.Add(Me.AddRecentBirdsButton)
    Me.InputNameGroupBox.Controls.Add(Me.RecentBirdsListView)
    Me.InputNameGroupBox.Controls.Add(Me.AddEverydayBirdsButton)
    Me.InputNameGroupBox.Controls.Add(Me.Button27)
    Me.InputNameGroupBox.Controls.Add(Me.Button26)
    Me.InputNameGroupBox.Controls.Add(Me.Label1)
    Me.InputNameGroupBox.Controls.Add(Me.InputNameLabel)
    Me.InputNameGroupBox.Controls.Add(Me.Button25)
    Me.InputNameGroupBox.Controls.Add(Me.AddBirdButton)
    Me.InputNameGroupBox.Controls.Add(Me.Button24)
    Me.InputNameGroupBox.Controls.Add(Me.Button23)
    Me.InputNameGroupBox.Controls.Add(Me.Button22)
    Me.InputNameGroupBox.Controls.Add(Me.Button21)
    Me.InputNameGroupBox.Controls.Add(Me.Button20)
    Me.InputNameGroupBox.Controls.Add(Me.Button19)
    Me.InputNameGroupBox.Controls.Add(Me.Button18)
    Me.InputNameGroupBox.Controls.Add(Me.Button13)
    Me.InputNameGroupBox.Controls.Add(Me.Button2)
    Me.InputNameGroupBox.Controls.Add(Me.Button14)
    Me.InputNameGroupBox.Controls.Add(Me.Button1)
    Me.InputNameGroupBox.Controls.Add(Me.Button3)
    Me.InputNameGroupBox.Controls.Add(Me.Button17)
    Me.InputNameGroupBox.Controls.Add(Me.Button12)
    Me.InputNameGroupBox.Controls.Add(Me.Button11)
    Me.InputNameGroupBox.Controls.Add(Me.Button10)
    Me.InputNameGroupBox.Controls.Add(Me.Button8)
    Me.InputNameGroupBox.Controls.Add(Me.Button7)
    Me.InputNameGroupBox.Controls.Add(Me.Button6)
    Me.InputNameGroupBox.Controls.Add(Me.Button4)
    Me.InputNameGroupBox.Controls.Add(Me.Button16)
    Me.InputNameGroupBox.Controls.Add(Me.Button15)
    Me.InputNameGroupBox.Controls.Add(Me.ClearButton)
    Me.InputNameGroupBox.Controls.Add(Me.Button9)
    Me.InputNameGroupBox.Controls.Add(Me.Button5)
    Me.InputNameGroupBox.Location = New System.Drawing.Point(251, 3)
    Me.InputNameGroupBox.Name = "InputNameGroupBox"
    Me.TableLayoutPanel1.SetRowSpan(Me.InputNameGroupBox, 2)
    Me.InputNameGroupBox.Size = New System.Drawing.Size(309, 385)
    Me.InputNameGroupBox.TabIndex = 0
    Me.InputNameGroupBox.TabStop = False
    Me.InputNameGroupBox.Text = "クイック入力パッド"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label4.Location = New System.Drawing.Point(6, 195)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(116, 12)
    Me.Label4.TabIndex = 36
    Me.Label4.Text = "【最近見た鳥から追加】"
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.ForeColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label3.Location = New System.Drawing.Point(6, 161)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(100, 12)
    Me.Label3.TabIndex = 35
    Me.Label3.Text = "【いつもの鳥を追加】"
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
    Me.Label2.Location = New System.Drawing.Point(6, 21)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(116, 12)
    Me.Label2.TabIndex = 34
    Me.Label2.Text = "【名前を入力して追加】"
    '
    'AddRecentBirdsButton
    '
    Me.AddRecentBirdsButton.Location = New System.Drawing.Point(222, 213)
    Me.AddRecentBirdsButton.Name = "AddRecentBirdsButton"
    Me.AddRecentBirdsButton.Size = New System.Drawing.Size(76, 23)
    Me.AddRecentBirdsButton.TabIndex = 1
    Me.AddRecentBirdsButton.Text = "追加＞＞"
    '
    'RecentBirdsListView
    '
    Me.RecentBirdsListView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.RecentBirdsListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
    Me.RecentBirdsListView.FullRowSelect = True
    Me.RecentBirdsListView.HideSelection = False
    Me.RecentBirdsListView.Location = New System.Drawing.Point(8, 213)
    Me.RecentBirdsListView.Name = "RecentBirdsListView"
    Me.RecentBirdsListView.Size = New System.Drawing.Size(209, 163)
    Me.RecentBirdsListView.TabIndex = 0
    Me.RecentBirdsListView.UseCompatibleStateImageBehavior = False
    Me.RecentBirdsListView.View = System.Windows.Forms.View.Details
    '
    'ColumnHeader3
    '
    Me.ColumnHeader3.Text = "鳥名"
    Me.ColumnHeader3.Width = 200
    '
    'AddEverydayBirdsButton
    '
    Me.AddEverydayBirdsButton.Location = New System.Drawing.Point(223, 156)
    Me.AddEverydayBirdsButton.Name = "AddEverydayBirdsButton"
    Me.AddEverydayBirdsButton.Size = New System.Drawing.Size(76, 23)
    Me.AddEverydayBirdsButton.TabIndex = 2
    Me.AddEverydayBirdsButton.Text = "追加＞＞"
    '
    'Button27
    '
    Me.Button27.Location = New System.Drawing.Point(78, 124)
    Me.Button27.Name = "Button27"
    Me.Button27.Size = New System.Drawing.Size(147, 18)
    Me.Button27.TabIndex = 27
    Me.Button27.TabStop = False
    Me.Button27.Text = "space"
    '
    'Button26
    '
    Me.Button26.Location = New System.Drawing.Point(37, 97)
    Me.Button26.Name = "Button26"
    Me.Button26.Size = New System.Drawing.Size(20, 20)
    Me.Button26.TabIndex = 26
    Me.Button26.TabStop = False
    Me.Button26.Text = "z"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Location = New System.Drawing.Point(136, 21)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(59, 12)
    Me.Label1.TabIndex = 31
    Me.Label1.Text = "入力文字："
    '
    'InputNameLabel
    '
    Me.InputNameLabel.AutoSize = True
    Me.InputNameLabel.Location = New System.Drawing.Point(198, 21)
    Me.InputNameLabel.Name = "InputNameLabel"
    Me.InputNameLabel.Size = New System.Drawing.Size(86, 12)
    Me.InputNameLabel.TabIndex = 30
    Me.InputNameLabel.Text = "InputNameLabel"
    '
    'Button25
    '
    Me.Button25.Location = New System.Drawing.Point(141, 45)
    Me.Button25.Name = "Button25"
    Me.Button25.Size = New System.Drawing.Size(20, 20)
    Me.Button25.TabIndex = 25
    Me.Button25.TabStop = False
    Me.Button25.Text = "y"
    '
    'Button24
    '
    Me.Button24.Location = New System.Drawing.Point(63, 97)
    Me.Button24.Name = "Button24"
    Me.Button24.Size = New System.Drawing.Size(20, 20)
    Me.Button24.TabIndex = 24
    Me.Button24.TabStop = False
    Me.Button24.Text = "x"
    '
    'Button23
    '
    Me.Button23.Location = New System.Drawing.Point(37, 46)
    Me.Button23.Name = "Button23"
    Me.Button23.Size = New System.Drawing.Size(20, 20)
    Me.Button23.TabIndex = 23
    Me.Button23.TabStop = False
    Me.Button23.Text = "w"
    '
    'Button22
    '
    Me.Button22.Location = New System.Drawing.Point(115, 97)
    Me.Button22.Name = "Button22"
    Me.Button22.Size = New System.Drawing.Size(20, 20)
    Me.Button22.TabIndex = 22
    Me.Button22.TabStop = False
    Me.Button22.Text = "v"
    '
    'Button21
    '
    Me.Button21.Location = New System.Drawing.Point(167, 45)
    Me.Button21.Name = "Button21"
    Me.Button21.Size = New System.Drawing.Size(20, 20)
    Me.Button21.TabIndex = 21
    Me.Button21.TabStop = False
    Me.Button21.Text = "u"
    '
    'Button20
    '
    Me.Button20.Location = New System.Drawing.Point(115, 45)
    Me.Button20.Name = "Button20"
    Me.Button20.Size = New System.Drawing.Size(20, 20)
    Me.Button20.TabIndex = 20
    Me.Button20.TabStop = False
    Me.Button20.Text = "t"
    '
    'Button19
    '
    Me.Button19.Location = New System.Drawing.Point(52, 71)
    Me.Button19.Name = "Button19"
    Me.Button19.Size = New System.Drawing.Size(20, 20)
    Me.Button19.TabIndex = 19
    Me.Button19.TabStop = False
    Me.Button19.Text = "s"
    '
    'Button18
    '
    Me.Button18.Location = New System.Drawing.Point(89, 46)
    Me.Button18.Name = "Button18"
    Me.Button18.Size = New System.Drawing.Size(20, 20)
    Me.Button18.TabIndex = 18
    Me.Button18.TabStop = False
    Me.Button18.Text = "r"
    '
    'Button13
    '
    Me.Button13.Location = New System.Drawing.Point(194, 97)
    Me.Button13.Name = "Button13"
    Me.Button13.Size = New System.Drawing.Size(20, 20)
    Me.Button13.TabIndex = 13
    Me.Button13.TabStop = False
    Me.Button13.Text = "m"
    '
    'Button14
    '
    Me.Button14.Location = New System.Drawing.Point(168, 97)
    Me.Button14.Name = "Button14"
    Me.Button14.Size = New System.Drawing.Size(20, 20)
    Me.Button14.TabIndex = 14
    Me.Button14.TabStop = False
    Me.Button14.Text = "n"
    '
    'Button17
    '
    Me.Button17.Location = New System.Drawing.Point(11, 45)
    Me.Button17.Name = "Button17"
    Me.Button17.Size = New System.Drawing.Size(20, 20)
    Me.Button17.TabIndex = 17
    Me.Button17.TabStop = False
    Me.Button17.Text = "q"
    '
    'Button12
    '
    Me.Button12.Location = New System.Drawing.Point(234, 71)
    Me.Button12.Name = "Button12"
    Me.Button12.Size = New System.Drawing.Size(20, 20)
    Me.Button12.TabIndex = 12
    Me.Button12.TabStop = False
    Me.Button12.Text = "l"
    '
    'Button11
    '
    Me.Button11.Location = New System.Drawing.Point(208, 71)
    Me.Button11.Name = "Button11"
    Me.Button11.Size = New System.Drawing.Size(20, 20)
    Me.Button11.TabIndex = 11
    Me.Button11.TabStop = False
    Me.Button11.Text = "k"
    '
    'Button10
    '
    Me.Button10.Location = New System.Drawing.Point(182, 71)
    Me.Button10.Name = "Button10"
    Me.Button10.Size = New System.Drawing.Size(20, 20)
    Me.Button10.TabIndex = 10
    Me.Button10.TabStop = False
    Me.Button10.Text = "j"
    '
    'Button8
    '
    Me.Button8.Location = New System.Drawing.Point(156, 71)
    Me.Button8.Name = "Button8"
    Me.Button8.Size = New System.Drawing.Size(20, 20)
    Me.Button8.TabIndex = 8
    Me.Button8.TabStop = False
    Me.Button8.Text = "h"
    '
    'Button7
    '
    Me.Button7.Location = New System.Drawing.Point(130, 71)
    Me.Button7.Name = "Button7"
    Me.Button7.Size = New System.Drawing.Size(20, 20)
    Me.Button7.TabIndex = 7
    Me.Button7.TabStop = False
    Me.Button7.Text = "g"
    '
    'Button6
    '
    Me.Button6.Location = New System.Drawing.Point(104, 71)
    Me.Button6.Name = "Button6"
    Me.Button6.Size = New System.Drawing.Size(20, 20)
    Me.Button6.TabIndex = 6
    Me.Button6.TabStop = False
    Me.Button6.Text = "f"
    '
    'Button16
    '
    Me.Button16.Location = New System.Drawing.Point(242, 45)
    Me.Button16.Name = "Button16"
    Me.Button16.Size = New System.Drawing.Size(20, 20)
    Me.Button16.TabIndex = 16
    Me.Button16.TabStop = False
    Me.Button16.Text = "p"
    '
    'Button15
    '
    Me.Button15.Location = New System.Drawing.Point(216, 45)
    Me.Button15.Name = "Button15"
    Me.Button15.Size = New System.Drawing.Size(20, 20)
    Me.Button15.TabIndex = 15
    Me.Button15.TabStop = False
    Me.Button15.Text = "o"
    '
    'ClearButton
    '
    Me.ClearButton.Location = New System.Drawing.Point(264, 45)
    Me.ClearButton.Name = "ClearButton"
    Me.ClearButton.Size = New System.Drawing.Size(40, 22)
    Me.ClearButton.TabIndex = 11
    Me.ClearButton.TabStop = False
    Me.ClearButton.Text = "クリア"
    '
    'Button9
    '
    Me.Button9.Location = New System.Drawing.Point(190, 45)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(20, 20)
    Me.Button9.TabIndex = 9
    Me.Button9.TabStop = False
    Me.Button9.Text = "i"
    '
    'Button5
    '
    Me.Button5.Location = New System.Drawing.Point(63, 46)
    Me.Button5.Name = "Button5"
    Me.Button5.Size = New System.Drawing.Size(20, 20)
    Me.Button5.TabIndex = 5
    Me.Button5.TabStop = False
    Me.Button5.Text = "e"
    '
    'EditButton
    '
    Me.EditButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.EditButton.Location = New System.Drawing.Point(94, 16)
    Me.EditButton.Name = "EditButton"
    Me.EditButton.Size = New System.Drawing.Size(40, 23)
    Me.EditButton.TabIndex = 1
    Me.EditButton.Text = "編集"
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TableLayoutPanel1.ColumnCount = 3
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 315.0!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
    Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 2, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.TblBirdDataGridView, 0, 1)
    Me.TableLayoutPanel1.Controls.Add(Me.FilterGroupBox, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.InputNameGroupBox, 1, 0)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 3)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 2
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(767, 391)
    Me.TableLayoutPanel1.TabIndex = 0
    Me.TableLayoutPanel1.TabStop = True
    '
    'GroupBox1
    '
    Me.GroupBox1.Controls.Add(Me.ListView1)
    Me.GroupBox1.Controls.Add(Me.DeleteButton)
    Me.GroupBox1.Controls.Add(Me.EditButton)
    Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.GroupBox1.Location = New System.Drawing.Point(566, 3)
    Me.GroupBox1.Name = "GroupBox1"
    Me.TableLayoutPanel1.SetRowSpan(Me.GroupBox1, 2)
    Me.GroupBox1.Size = New System.Drawing.Size(198, 385)
    Me.GroupBox1.TabIndex = 1
    Me.GroupBox1.TabStop = False
    Me.GroupBox1.Text = "【追加された確認種】"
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
    Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(779, 433)
    Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ToolStripContainer1.LeftToolStripPanelVisible = False
    Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
    Me.ToolStripContainer1.Name = "ToolStripContainer1"
    Me.ToolStripContainer1.RightToolStripPanelVisible = False
    Me.ToolStripContainer1.Size = New System.Drawing.Size(779, 458)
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
    Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditEverydayBirdToolStripButton1, Me.ToolStripSeparator1, Me.OptionToolStripButton2})
    Me.ToolStrip1.Location = New System.Drawing.Point(3, 0)
    Me.ToolStrip1.Name = "ToolStrip1"
    Me.ToolStrip1.Size = New System.Drawing.Size(190, 25)
    Me.ToolStrip1.TabIndex = 0
    '
    'EditEverydayBirdToolStripButton1
    '
    Me.EditEverydayBirdToolStripButton1.Image = CType(resources.GetObject("EditEverydayBirdToolStripButton1.Image"), System.Drawing.Image)
    Me.EditEverydayBirdToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.EditEverydayBirdToolStripButton1.Name = "EditEverydayBirdToolStripButton1"
    Me.EditEverydayBirdToolStripButton1.Size = New System.Drawing.Size(114, 22)
    Me.EditEverydayBirdToolStripButton1.Text = "いつもの鳥を編集..."
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
    '
    'OptionToolStripButton2
    '
    Me.OptionToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.OptionToolStripButton2.Image = CType(resources.GetObject("OptionToolStripButton2.Image"), System.Drawing.Image)
    Me.OptionToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.OptionToolStripButton2.Name = "OptionToolStripButton2"
    Me.OptionToolStripButton2.Size = New System.Drawing.Size(58, 22)
    Me.OptionToolStripButton2.Text = "オプション..."
    '
    'EditSightedBird
    '
    Me.AcceptButton = Me.AddBirdButton
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(779, 458)
    Me.Controls.Add(Me.ToolStripContainer1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "EditSightedBird"
    Me.Text = "【確認種記録の編集】"
    CType(Me.TblBirdDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    Me.FilterGroupBox.ResumeLayout(False)
    Me.FilterGroupBox.PerformLayout()
    Me.InputNameGroupBox.ResumeLayout(False)
    Me.InputNameGroupBox.PerformLayout()
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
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
  Friend WithEvents DeleteButton As System.Windows.Forms.Button
  Friend WithEvents FilterGroupBox As System.Windows.Forms.GroupBox
  Friend WithEvents JPRadioButton As System.Windows.Forms.RadioButton
  Friend WithEvents BothRadioButton As System.Windows.Forms.RadioButton
  Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
  Friend WithEvents EndEditButton As System.Windows.Forms.Button
  Friend WithEvents CancelEditButton As System.Windows.Forms.Button
  Friend WithEvents ListView1 As System.Windows.Forms.ListView
  Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
  Friend WithEvents AddBirdButton As System.Windows.Forms.Button
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Button4 As System.Windows.Forms.Button
  Friend WithEvents InputNameGroupBox As System.Windows.Forms.GroupBox
  Friend WithEvents Button10 As System.Windows.Forms.Button
  Friend WithEvents Button9 As System.Windows.Forms.Button
  Friend WithEvents Button8 As System.Windows.Forms.Button
  Friend WithEvents Button7 As System.Windows.Forms.Button
  Friend WithEvents Button6 As System.Windows.Forms.Button
  Friend WithEvents Button5 As System.Windows.Forms.Button
  Friend WithEvents ClearButton As System.Windows.Forms.Button
  Friend WithEvents Button26 As System.Windows.Forms.Button
  Friend WithEvents Button25 As System.Windows.Forms.Button
  Friend WithEvents Button24 As System.Windows.Forms.Button
  Friend WithEvents Button23 As System.Windows.Forms.Button
  Friend WithEvents Button22 As System.Windows.Forms.Button
  Friend WithEvents Button21 As System.Windows.Forms.Button
  Friend WithEvents Button20 As System.Windows.Forms.Button
  Friend WithEvents Button19 As System.Windows.Forms.Button
  Friend WithEvents Button18 As System.Windows.Forms.Button
  Friend WithEvents Button17 As System.Windows.Forms.Button
  Friend WithEvents Button16 As System.Windows.Forms.Button
  Friend WithEvents Button15 As System.Windows.Forms.Button
  Friend WithEvents Button14 As System.Windows.Forms.Button
  Friend WithEvents Button13 As System.Windows.Forms.Button
  Friend WithEvents Button12 As System.Windows.Forms.Button
  Friend WithEvents Button11 As System.Windows.Forms.Button
  Friend WithEvents EditButton As System.Windows.Forms.Button
  Friend WithEvents InputNameLabel As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Button27 As System.Windows.Forms.Button
  Friend WithEvents RecentBirdsListView As System.Windows.Forms.ListView
  Friend WithEvents AddRecentBirdsButton As System.Windows.Forms.Button
  Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
  Friend WithEvents AddEverydayBirdsButton As System.Windows.Forms.Button
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents JPName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents USName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
  Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
  Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents EditEverydayBirdToolStripButton1 As System.Windows.Forms.ToolStripButton
  Friend WithEvents OptionToolStripButton2 As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
