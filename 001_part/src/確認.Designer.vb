<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 確認
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ResetPanel = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ResetAllButton = New System.Windows.Forms.Button()
        Me.ResetCountButton = New System.Windows.Forms.Button()
        Me.ResetCountTargetButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumBox = New System.Windows.Forms.TextBox()
        Me.SetButton = New System.Windows.Forms.Button()
        Me.AddButton = New System.Windows.Forms.Button()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.ResetPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ResetPanel
        '
        Me.ResetPanel.Controls.Add(Me.Label2)
        Me.ResetPanel.Controls.Add(Me.ResetAllButton)
        Me.ResetPanel.Controls.Add(Me.ResetCountButton)
        Me.ResetPanel.Controls.Add(Me.ResetCountTargetButton)
        Me.ResetPanel.Location = New System.Drawing.Point(0, 0)
        Me.ResetPanel.Name = "ResetPanel"
        Me.ResetPanel.Size = New System.Drawing.Size(284, 112)
        Me.ResetPanel.TabIndex = 5
        Me.ResetPanel.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "リセットする項目を選んでください"
        '
        'ResetAllButton
        '
        Me.ResetAllButton.Location = New System.Drawing.Point(12, 27)
        Me.ResetAllButton.Name = "ResetAllButton"
        Me.ResetAllButton.Size = New System.Drawing.Size(260, 24)
        Me.ResetAllButton.TabIndex = 1
        Me.ResetAllButton.Text = "ラベル・カウント・目標"
        Me.ResetAllButton.UseVisualStyleBackColor = True
        '
        'ResetCountButton
        '
        Me.ResetCountButton.Location = New System.Drawing.Point(12, 55)
        Me.ResetCountButton.Name = "ResetCountButton"
        Me.ResetCountButton.Size = New System.Drawing.Size(260, 24)
        Me.ResetCountButton.TabIndex = 2
        Me.ResetCountButton.Text = "カウントのみ"
        Me.ResetCountButton.UseVisualStyleBackColor = True
        '
        'ResetCountTargetButton
        '
        Me.ResetCountTargetButton.Location = New System.Drawing.Point(12, 83)
        Me.ResetCountTargetButton.Name = "ResetCountTargetButton"
        Me.ResetCountTargetButton.Size = New System.Drawing.Size(260, 24)
        Me.ResetCountTargetButton.TabIndex = 3
        Me.ResetCountTargetButton.Text = "カウント・目標"
        Me.ResetCountTargetButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "数値を入力してください"
        '
        'NumBox
        '
        Me.NumBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumBox.Location = New System.Drawing.Point(12, 32)
        Me.NumBox.MaxLength = 6
        Me.NumBox.Name = "NumBox"
        Me.NumBox.Size = New System.Drawing.Size(260, 23)
        Me.NumBox.TabIndex = 1
        Me.NumBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SetButton
        '
        Me.SetButton.Location = New System.Drawing.Point(12, 70)
        Me.SetButton.Name = "SetButton"
        Me.SetButton.Size = New System.Drawing.Size(80, 28)
        Me.SetButton.TabIndex = 2
        Me.SetButton.Text = "設定"
        Me.SetButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.Location = New System.Drawing.Point(102, 70)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(80, 28)
        Me.AddButton.TabIndex = 3
        Me.AddButton.Text = "加算"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(192, 70)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(80, 28)
        Me.ResetButton.TabIndex = 4
        Me.ResetButton.Text = "リセット"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        '確認
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 112)
        Me.Controls.Add(Me.ResetPanel)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.SetButton)
        Me.Controls.Add(Me.NumBox)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MaximumSize = New System.Drawing.Size(300, 151)
        Me.MinimumSize = New System.Drawing.Size(300, 151)
        Me.Name = "確認"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "確認"
        Me.TopMost = True
        Me.ResetPanel.ResumeLayout(False)
        Me.ResetPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ResetPanel As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ResetAllButton As System.Windows.Forms.Button
    Friend WithEvents ResetCountButton As System.Windows.Forms.Button
    Friend WithEvents ResetCountTargetButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumBox As System.Windows.Forms.TextBox
    Friend WithEvents SetButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
End Class
