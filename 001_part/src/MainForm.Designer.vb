<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.b_agou = New System.Windows.Forms.Button()
        Me.b_igou = New System.Windows.Forms.Button()
        Me.b_rogou = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'b_agou
        '
        Me.b_agou.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.b_agou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.b_agou.Location = New System.Drawing.Point(41, 203)
        Me.b_agou.Name = "b_agou"
        Me.b_agou.Size = New System.Drawing.Size(106, 35)
        Me.b_agou.TabIndex = 2
        Me.b_agou.Text = "あ号作戦"
        Me.b_agou.UseVisualStyleBackColor = True
        '
        'b_igou
        '
        Me.b_igou.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.b_igou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.b_igou.Location = New System.Drawing.Point(196, 203)
        Me.b_igou.Name = "b_igou"
        Me.b_igou.Size = New System.Drawing.Size(106, 35)
        Me.b_igou.TabIndex = 3
        Me.b_igou.Text = "い号作戦"
        Me.b_igou.UseVisualStyleBackColor = True
        '
        'b_rogou
        '
        Me.b_rogou.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.b_rogou.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.b_rogou.Location = New System.Drawing.Point(350, 203)
        Me.b_rogou.Name = "b_rogou"
        Me.b_rogou.Size = New System.Drawing.Size(106, 35)
        Me.b_rogou.TabIndex = 4
        Me.b_rogou.Text = "ろ号作戦"
        Me.b_rogou.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(196, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 35)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "FREE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(439, 64)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "艦これカウンター"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 265)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.b_rogou)
        Me.Controls.Add(Me.b_igou)
        Me.Controls.Add(Me.b_agou)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(514, 304)
        Me.MinimumSize = New System.Drawing.Size(514, 304)
        Me.Name = "MainForm"
        Me.Text = "艦これカウンター"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b_agou As System.Windows.Forms.Button
    Friend WithEvents b_igou As System.Windows.Forms.Button
    Friend WithEvents b_rogou As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
