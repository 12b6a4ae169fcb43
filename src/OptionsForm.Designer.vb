<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OptionsForm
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
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ViewTabPage = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.USRadioButton = New System.Windows.Forms.RadioButton()
        Me.JPRadioButton = New System.Windows.Forms.RadioButton()
        Me.ShowBirdPictureCheckBox = New System.Windows.Forms.CheckBox()
        Me.RecentBirdsTabPage = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumOfRecentBirdsNumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BoldCheck1CheckBox = New System.Windows.Forms.CheckBox()
        Me.BoldCheck2CheckBox = New System.Windows.Forms.CheckBox()
        Me.BoldCheck3CheckBox = New System.Windows.Forms.CheckBox()
        Me.TabControl1.SuspendLayout()
        Me.ViewTabPage.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.RecentBirdsTabPage.SuspendLayout()
        CType(Me.NumOfRecentBirdsNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.ViewTabPage)
        Me.TabControl1.Controls.Add(Me.RecentBirdsTabPage)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(540, 300)
        Me.TabControl1.TabIndex = 0
        '
        'ViewTabPage
        '
        Me.ViewTabPage.Controls.Add(Me.GroupBox2)
        Me.ViewTabPage.Controls.Add(Me.GroupBox1)
        Me.ViewTabPage.Controls.Add(Me.ShowBirdPictureCheckBox)
        Me.ViewTabPage.Location = New System.Drawing.Point(4, 21)
        Me.ViewTabPage.Name = "ViewTabPage"
        Me.ViewTabPage.Size = New System.Drawing.Size(532, 275)
        Me.ViewTabPage.TabIndex = 1
        Me.ViewTabPage.Text = "表示"
        Me.ViewTabPage.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.USRadioButton)
        Me.GroupBox1.Controls.Add(Me.JPRadioButton)
        Me.GroupBox1.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 74)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "優先する国の設定"
        '
        'USRadioButton
        '
        Me.USRadioButton.AutoSize = True
        Me.USRadioButton.Location = New System.Drawing.Point(19, 42)
        Me.USRadioButton.Name = "USRadioButton"
        Me.USRadioButton.Size = New System.Drawing.Size(144, 16)
        Me.USRadioButton.TabIndex = 1
        Me.USRadioButton.TabStop = True
        Me.USRadioButton.Text = "米国の鳥を優先して表示"
        Me.USRadioButton.UseVisualStyleBackColor = True
        '
        'JPRadioButton
        '
        Me.JPRadioButton.AutoSize = True
        Me.JPRadioButton.Location = New System.Drawing.Point(19, 19)
        Me.JPRadioButton.Name = "JPRadioButton"
        Me.JPRadioButton.Size = New System.Drawing.Size(144, 16)
        Me.JPRadioButton.TabIndex = 0
        Me.JPRadioButton.TabStop = True
        Me.JPRadioButton.Text = "日本の鳥を優先して表示"
        Me.JPRadioButton.UseVisualStyleBackColor = True
        '
        'ShowBirdPictureCheckBox
        '
        Me.ShowBirdPictureCheckBox.AutoSize = True
        Me.ShowBirdPictureCheckBox.Location = New System.Drawing.Point(24, 106)
        Me.ShowBirdPictureCheckBox.Name = "ShowBirdPictureCheckBox"
        Me.ShowBirdPictureCheckBox.Size = New System.Drawing.Size(202, 16)
        Me.ShowBirdPictureCheckBox.TabIndex = 0
        Me.ShowBirdPictureCheckBox.Text = "確認種リストに鳥のアイコンを表示する"
        Me.ShowBirdPictureCheckBox.UseVisualStyleBackColor = True
        '
        'RecentBirdsTabPage
        '
        Me.RecentBirdsTabPage.Controls.Add(Me.Label2)
        Me.RecentBirdsTabPage.Controls.Add(Me.NumOfRecentBirdsNumericUpDown)
        Me.RecentBirdsTabPage.Controls.Add(Me.Label1)
        Me.RecentBirdsTabPage.Location = New System.Drawing.Point(4, 21)
        Me.RecentBirdsTabPage.Name = "RecentBirdsTabPage"
        Me.RecentBirdsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.RecentBirdsTabPage.Size = New System.Drawing.Size(443, 140)
        Me.RecentBirdsTabPage.TabIndex = 0
        Me.RecentBirdsTabPage.Text = "最近の鳥"
        Me.RecentBirdsTabPage.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(263, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(51, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "(1 - 100)"
        '
        'NumOfRecentBirdsNumericUpDown
        '
        Me.NumOfRecentBirdsNumericUpDown.Location = New System.Drawing.Point(137, 14)
        Me.NumOfRecentBirdsNumericUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumOfRecentBirdsNumericUpDown.Name = "NumOfRecentBirdsNumericUpDown"
        Me.NumOfRecentBirdsNumericUpDown.Size = New System.Drawing.Size(120, 19)
        Me.NumOfRecentBirdsNumericUpDown.TabIndex = 1
        Me.NumOfRecentBirdsNumericUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "最近の鳥の記憶数："
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.Location = New System.Drawing.Point(363, 315)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "保存"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(453, 315)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BoldCheck3CheckBox)
        Me.GroupBox2.Controls.Add(Me.BoldCheck2CheckBox)
        Me.GroupBox2.Controls.Add(Me.BoldCheck1CheckBox)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 100)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "初めて見た確認種を太字で表示"
        '
        'BoldCheck1CheckBox
        '
        Me.BoldCheck1CheckBox.AutoSize = True
        Me.BoldCheck1CheckBox.Location = New System.Drawing.Point(19, 27)
        Me.BoldCheck1CheckBox.Name = "BoldCheck1CheckBox"
        Me.BoldCheck1CheckBox.Size = New System.Drawing.Size(170, 16)
        Me.BoldCheck1CheckBox.TabIndex = 7
        Me.BoldCheck1CheckBox.Text = "チェック１で初めて確認した場合"
        Me.BoldCheck1CheckBox.UseVisualStyleBackColor = True
        '
        'BoldCheck2CheckBox
        '
        Me.BoldCheck2CheckBox.AutoSize = True
        Me.BoldCheck2CheckBox.Location = New System.Drawing.Point(19, 49)
        Me.BoldCheck2CheckBox.Name = "BoldCheck2CheckBox"
        Me.BoldCheck2CheckBox.Size = New System.Drawing.Size(170, 16)
        Me.BoldCheck2CheckBox.TabIndex = 8
        Me.BoldCheck2CheckBox.Text = "チェック２で初めて確認した場合"
        Me.BoldCheck2CheckBox.UseVisualStyleBackColor = True
        '
        'BoldCheck3CheckBox
        '
        Me.BoldCheck3CheckBox.AutoSize = True
        Me.BoldCheck3CheckBox.Location = New System.Drawing.Point(19, 71)
        Me.BoldCheck3CheckBox.Name = "BoldCheck3CheckBox"
        Me.BoldCheck3CheckBox.Size = New System.Drawing.Size(170, 16)
        Me.BoldCheck3CheckBox.TabIndex = 9
        Me.BoldCheck3CheckBox.Text = "チェック３で初めて確認した場合"
        Me.BoldCheck3CheckBox.UseVisualStyleBackColor = True
        '
        'OptionsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(558, 347)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "OptionsForm"
        Me.Text = "オプション"
        Me.TabControl1.ResumeLayout(False)
        Me.ViewTabPage.ResumeLayout(False)
        Me.ViewTabPage.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.RecentBirdsTabPage.ResumeLayout(False)
        Me.RecentBirdsTabPage.PerformLayout()
        CType(Me.NumOfRecentBirdsNumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents RecentBirdsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents ViewTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ShowBirdPictureCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumOfRecentBirdsNumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents USRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents JPRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BoldCheck1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BoldCheck2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BoldCheck3CheckBox As System.Windows.Forms.CheckBox
End Class
