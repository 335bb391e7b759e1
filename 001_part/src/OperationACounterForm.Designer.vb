<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OperationACounterForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OperationACounterForm))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.BossWinUpButton = New System.Windows.Forms.Button()
        Me.BossReachUpButton = New System.Windows.Forms.Button()
        Me.VictoryUpButton = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SortieBox = New System.Windows.Forms.TextBox()
        Me.VictoryBox = New System.Windows.Forms.TextBox()
        Me.BossReachBox = New System.Windows.Forms.TextBox()
        Me.BossWinBox = New System.Windows.Forms.TextBox()
        Me.SortieUpButton = New System.Windows.Forms.Button()
        Me.SortieDownButton = New System.Windows.Forms.Button()
        Me.VictoryDownButton = New System.Windows.Forms.Button()
        Me.BossReachDownButton = New System.Windows.Forms.Button()
        Me.BossWinDownButton = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.95855!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.04145!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.BossWinUpButton, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BossReachUpButton, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.VictoryUpButton, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SortieBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VictoryBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BossWinBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SortieUpButton, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SortieDownButton, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.VictoryDownButton, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.BossReachDownButton, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.BossWinDownButton, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.BossReachBox, 1, 2)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(23, 38)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.59813!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 51.40187!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(277, 159)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'BossWinUpButton
        '
        Me.BossWinUpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BossWinUpButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BossWinUpButton.Location = New System.Drawing.Point(205, 126)
        Me.BossWinUpButton.Name = "BossWinUpButton"
        Me.BossWinUpButton.Size = New System.Drawing.Size(28, 23)
        Me.BossWinUpButton.TabIndex = 8
        Me.BossWinUpButton.Text = "↑"
        Me.BossWinUpButton.UseVisualStyleBackColor = True
        '
        'BossReachUpButton
        '
        Me.BossReachUpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BossReachUpButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BossReachUpButton.Location = New System.Drawing.Point(204, 85)
        Me.BossReachUpButton.Name = "BossReachUpButton"
        Me.BossReachUpButton.Size = New System.Drawing.Size(31, 23)
        Me.BossReachUpButton.TabIndex = 7
        Me.BossReachUpButton.Text = "↑"
        Me.BossReachUpButton.UseVisualStyleBackColor = True
        '
        'VictoryUpButton
        '
        Me.VictoryUpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VictoryUpButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.VictoryUpButton.Location = New System.Drawing.Point(204, 45)
        Me.VictoryUpButton.Name = "VictoryUpButton"
        Me.VictoryUpButton.Size = New System.Drawing.Size(31, 23)
        Me.VictoryUpButton.TabIndex = 6
        Me.VictoryUpButton.Text = "↑"
        Me.VictoryUpButton.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "S勝利"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(15, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "ボス到達"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 128)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "ボス戦勝利"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "出撃"
        '
        'SortieBox
        '
        Me.SortieBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SortieBox.Location = New System.Drawing.Point(118, 6)
        Me.SortieBox.MaxLength = 6
        Me.SortieBox.Name = "SortieBox"
        Me.SortieBox.Size = New System.Drawing.Size(76, 26)
        Me.SortieBox.TabIndex = 1
        Me.SortieBox.Text = "0"
        Me.SortieBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VictoryBox
        '
        Me.VictoryBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VictoryBox.Location = New System.Drawing.Point(118, 43)
        Me.VictoryBox.MaxLength = 6
        Me.VictoryBox.Name = "VictoryBox"
        Me.VictoryBox.Size = New System.Drawing.Size(76, 26)
        Me.VictoryBox.TabIndex = 2
        Me.VictoryBox.Text = "0"
        Me.VictoryBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BossReachBox
        '
        Me.BossReachBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BossReachBox.Location = New System.Drawing.Point(118, 83)
        Me.BossReachBox.MaxLength = 6
        Me.BossReachBox.Name = "BossReachBox"
        Me.BossReachBox.Size = New System.Drawing.Size(76, 26)
        Me.BossReachBox.TabIndex = 3
        Me.BossReachBox.Text = "0"
        Me.BossReachBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BossWinBox
        '
        Me.BossWinBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BossWinBox.Location = New System.Drawing.Point(118, 124)
        Me.BossWinBox.MaxLength = 6
        Me.BossWinBox.Name = "BossWinBox"
        Me.BossWinBox.Size = New System.Drawing.Size(76, 26)
        Me.BossWinBox.TabIndex = 4
        Me.BossWinBox.Text = "0"
        Me.BossWinBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SortieUpButton
        '
        Me.SortieUpButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SortieUpButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SortieUpButton.Location = New System.Drawing.Point(204, 7)
        Me.SortieUpButton.Name = "SortieUpButton"
        Me.SortieUpButton.Size = New System.Drawing.Size(31, 23)
        Me.SortieUpButton.TabIndex = 5
        Me.SortieUpButton.Text = "↑"
        Me.SortieUpButton.UseVisualStyleBackColor = True
        '
        'SortieDownButton
        '
        Me.SortieDownButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SortieDownButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SortieDownButton.Location = New System.Drawing.Point(243, 7)
        Me.SortieDownButton.Name = "SortieDownButton"
        Me.SortieDownButton.Size = New System.Drawing.Size(29, 23)
        Me.SortieDownButton.TabIndex = 9
        Me.SortieDownButton.Text = "↓"
        Me.SortieDownButton.UseVisualStyleBackColor = True
        '
        'VictoryDownButton
        '
        Me.VictoryDownButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VictoryDownButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.VictoryDownButton.Location = New System.Drawing.Point(243, 45)
        Me.VictoryDownButton.Name = "VictoryDownButton"
        Me.VictoryDownButton.Size = New System.Drawing.Size(29, 23)
        Me.VictoryDownButton.TabIndex = 10
        Me.VictoryDownButton.Text = "↓"
        Me.VictoryDownButton.UseVisualStyleBackColor = True
        '
        'BossReachDownButton
        '
        Me.BossReachDownButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BossReachDownButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BossReachDownButton.Location = New System.Drawing.Point(243, 85)
        Me.BossReachDownButton.Name = "BossReachDownButton"
        Me.BossReachDownButton.Size = New System.Drawing.Size(29, 23)
        Me.BossReachDownButton.TabIndex = 11
        Me.BossReachDownButton.Text = "↓"
        Me.BossReachDownButton.UseVisualStyleBackColor = True
        '
        'BossWinDownButton
        '
        Me.BossWinDownButton.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.BossWinDownButton.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BossWinDownButton.Location = New System.Drawing.Point(243, 126)
        Me.BossWinDownButton.Name = "BossWinDownButton"
        Me.BossWinDownButton.Size = New System.Drawing.Size(29, 23)
        Me.BossWinDownButton.TabIndex = 12
        Me.BossWinDownButton.Text = "↓"
        Me.BossWinDownButton.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(108, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "あ号作戦"
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(0, 233)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(322, 12)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "達成条件:出撃36回　S勝利6回　ボス到達27回　ボス戦勝利12回"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(124, 205)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 21)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "リセット"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OperationACounterForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(323, 252)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(339, 291)
        Me.MinimumSize = New System.Drawing.Size(339, 291)
        Me.Name = "OperationACounterForm"
        Me.Text = "あ号作戦カウンター"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SortieBox As System.Windows.Forms.TextBox
    Friend WithEvents VictoryBox As System.Windows.Forms.TextBox
    Friend WithEvents BossReachBox As System.Windows.Forms.TextBox
    Friend WithEvents BossWinBox As System.Windows.Forms.TextBox
    Friend WithEvents BossWinUpButton As System.Windows.Forms.Button
    Friend WithEvents BossReachUpButton As System.Windows.Forms.Button
    Friend WithEvents VictoryUpButton As System.Windows.Forms.Button
    Friend WithEvents SortieUpButton As System.Windows.Forms.Button
    Friend WithEvents SortieDownButton As System.Windows.Forms.Button
    Friend WithEvents VictoryDownButton As System.Windows.Forms.Button
    Friend WithEvents BossReachDownButton As System.Windows.Forms.Button
    Friend WithEvents BossWinDownButton As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
