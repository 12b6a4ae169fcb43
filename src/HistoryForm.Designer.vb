<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HistoryForm
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドして、コンポーネント一覧をクリーンアップします。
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
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.ListView = New System.Windows.Forms.ListView()
        Me.EndButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TitleLabel
        '
        Me.TitleLabel.AutoSize = True
        Me.TitleLabel.Location = New System.Drawing.Point(12, 9)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(0, 12)
        Me.TitleLabel.TabIndex = 0
        '
        'ListView
        '
        Me.ListView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView.FullRowSelect = True
        Me.ListView.Location = New System.Drawing.Point(12, 30)
        Me.ListView.Name = "ListView"
        Me.ListView.Size = New System.Drawing.Size(330, 250)
        Me.ListView.TabIndex = 1
        Me.ListView.View = System.Windows.Forms.View.Details
        '
        'EndButton
        '
        Me.EndButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EndButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.EndButton.Location = New System.Drawing.Point(267, 292)
        Me.EndButton.Name = "EndButton"
        Me.EndButton.Size = New System.Drawing.Size(75, 23)
        Me.EndButton.TabIndex = 2
        Me.EndButton.Text = "閉じる"
        '
        'HistoryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.EndButton
        Me.ClientSize = New System.Drawing.Size(354, 327)
        Me.Controls.Add(Me.EndButton)
        Me.Controls.Add(Me.ListView)
        Me.Controls.Add(Me.TitleLabel)
        Me.Name = "HistoryForm"
        Me.Text = "HistoryForm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ListView As System.Windows.Forms.ListView
    Friend WithEvents EndButton As System.Windows.Forms.Button
End Class
