<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Free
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Free))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DecrementButton3 = New System.Windows.Forms.Button()
        Me.DecrementButton2 = New System.Windows.Forms.Button()
        Me.IncrementButton2 = New System.Windows.Forms.Button()
        Me.DecrementButton1 = New System.Windows.Forms.Button()
        Me.IncrementButton1 = New System.Windows.Forms.Button()
        Me.LabelBox1 = New System.Windows.Forms.TextBox()
        Me.TargetBox2 = New System.Windows.Forms.TextBox()
        Me.TargetBox3 = New System.Windows.Forms.TextBox()
        Me.TargetBox4 = New System.Windows.Forms.TextBox()
        Me.TargetBox5 = New System.Windows.Forms.TextBox()
        Me.TargetBox6 = New System.Windows.Forms.TextBox()
        Me.TargetBox7 = New System.Windows.Forms.TextBox()
        Me.TargetBox9 = New System.Windows.Forms.TextBox()
        Me.CurrentBox2 = New System.Windows.Forms.TextBox()
        Me.CurrentBox3 = New System.Windows.Forms.TextBox()
        Me.CurrentBox4 = New System.Windows.Forms.TextBox()
        Me.CurrentBox5 = New System.Windows.Forms.TextBox()
        Me.CurrentBox6 = New System.Windows.Forms.TextBox()
        Me.CurrentBox7 = New System.Windows.Forms.TextBox()
        Me.CurrentBox8 = New System.Windows.Forms.TextBox()
        Me.CurrentBox9 = New System.Windows.Forms.TextBox()
        Me.CurrentBox10 = New System.Windows.Forms.TextBox()
        Me.IncrementButton4 = New System.Windows.Forms.Button()
        Me.IncrementButton5 = New System.Windows.Forms.Button()
        Me.IncrementButton3 = New System.Windows.Forms.Button()
        Me.IncrementButton6 = New System.Windows.Forms.Button()
        Me.IncrementButton7 = New System.Windows.Forms.Button()
        Me.IncrementButton8 = New System.Windows.Forms.Button()
        Me.IncrementButton9 = New System.Windows.Forms.Button()
        Me.IncrementButton10 = New System.Windows.Forms.Button()
        Me.TargetBox10 = New System.Windows.Forms.TextBox()
        Me.DecrementButton4 = New System.Windows.Forms.Button()
        Me.DecrementButton5 = New System.Windows.Forms.Button()
        Me.DecrementButton6 = New System.Windows.Forms.Button()
        Me.DecrementButton7 = New System.Windows.Forms.Button()
        Me.DecrementButton8 = New System.Windows.Forms.Button()
        Me.DecrementButton9 = New System.Windows.Forms.Button()
        Me.DecrementButton10 = New System.Windows.Forms.Button()
        Me.TargetBox8 = New System.Windows.Forms.TextBox()
        Me.LabelBox2 = New System.Windows.Forms.TextBox()
        Me.LabelBox3 = New System.Windows.Forms.TextBox()
        Me.LabelBox4 = New System.Windows.Forms.TextBox()
        Me.LabelBox5 = New System.Windows.Forms.TextBox()
        Me.LabelBox6 = New System.Windows.Forms.TextBox()
        Me.LabelBox7 = New System.Windows.Forms.TextBox()
        Me.LabelBox8 = New System.Windows.Forms.TextBox()
        Me.LabelBox9 = New System.Windows.Forms.TextBox()
        Me.LabelBox10 = New System.Windows.Forms.TextBox()
        Me.CurrentBox1 = New System.Windows.Forms.TextBox()
        Me.TargetBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MemoBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.Location = New System.Drawing.Point(216, 421)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 21)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "数値リセット"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(125, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(154, 24)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Freeカウンター"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Outset
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton3, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton2, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton1, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox5, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox6, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox7, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox9, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox6, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox7, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox8, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox9, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox10, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton4, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton5, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton6, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton7, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton8, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton9, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.IncrementButton10, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox10, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton5, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton6, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton7, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton8, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton9, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.DecrementButton10, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox8, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox7, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox8, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox9, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelBox10, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentBox1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TargetBox1, 2, 1)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 34)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(386, 376)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(222, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 19)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "目標値"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(142, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 19)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "現在値"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(40, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 19)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "ラベル"
        '
        'DecrementButton3
        '
        Me.DecrementButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton3.Location = New System.Drawing.Point(346, 102)
        Me.DecrementButton3.Name = "DecrementButton3"
        Me.DecrementButton3.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton3.TabIndex = 42
        Me.DecrementButton3.Text = "↓"
        Me.DecrementButton3.UseVisualStyleBackColor = True
        '
        'DecrementButton2
        '
        Me.DecrementButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton2.Location = New System.Drawing.Point(346, 65)
        Me.DecrementButton2.Name = "DecrementButton2"
        Me.DecrementButton2.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton2.TabIndex = 41
        Me.DecrementButton2.Text = "↓"
        Me.DecrementButton2.UseVisualStyleBackColor = True
        '
        'IncrementButton2
        '
        Me.IncrementButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton2.Location = New System.Drawing.Point(301, 65)
        Me.IncrementButton2.Name = "IncrementButton2"
        Me.IncrementButton2.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton2.TabIndex = 32
        Me.IncrementButton2.Text = "↑"
        Me.IncrementButton2.UseVisualStyleBackColor = True
        '
        'DecrementButton1
        '
        Me.DecrementButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton1.Location = New System.Drawing.Point(346, 27)
        Me.DecrementButton1.Name = "DecrementButton1"
        Me.DecrementButton1.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton1.TabIndex = 40
        Me.DecrementButton1.Text = "↓"
        Me.DecrementButton1.UseVisualStyleBackColor = True
        '
        'IncrementButton1
        '
        Me.IncrementButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton1.Location = New System.Drawing.Point(301, 27)
        Me.IncrementButton1.Name = "IncrementButton1"
        Me.IncrementButton1.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton1.TabIndex = 31
        Me.IncrementButton1.Text = "↑"
        Me.IncrementButton1.UseVisualStyleBackColor = True
        '
        'LabelBox1
        '
        Me.LabelBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox1.Location = New System.Drawing.Point(5, 26)
        Me.LabelBox1.Name = "LabelBox1"
        Me.LabelBox1.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox1.TabIndex = 1
        Me.LabelBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox2
        '
        Me.TargetBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox2.Location = New System.Drawing.Point(221, 63)
        Me.TargetBox2.MaxLength = 6
        Me.TargetBox2.Name = "TargetBox2"
        Me.TargetBox2.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox2.TabIndex = 22
        Me.TargetBox2.Tag = "mo"
        Me.TargetBox2.Text = "0"
        Me.TargetBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox3
        '
        Me.TargetBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox3.Location = New System.Drawing.Point(221, 101)
        Me.TargetBox3.MaxLength = 6
        Me.TargetBox3.Name = "TargetBox3"
        Me.TargetBox3.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox3.TabIndex = 23
        Me.TargetBox3.Tag = "mo"
        Me.TargetBox3.Text = "0"
        Me.TargetBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox4
        '
        Me.TargetBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox4.Location = New System.Drawing.Point(221, 138)
        Me.TargetBox4.MaxLength = 6
        Me.TargetBox4.Name = "TargetBox4"
        Me.TargetBox4.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox4.TabIndex = 24
        Me.TargetBox4.Tag = "mo"
        Me.TargetBox4.Text = "0"
        Me.TargetBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox5
        '
        Me.TargetBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox5.Location = New System.Drawing.Point(221, 175)
        Me.TargetBox5.MaxLength = 6
        Me.TargetBox5.Name = "TargetBox5"
        Me.TargetBox5.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox5.TabIndex = 25
        Me.TargetBox5.Tag = "mo"
        Me.TargetBox5.Text = "0"
        Me.TargetBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox6
        '
        Me.TargetBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox6.Location = New System.Drawing.Point(221, 208)
        Me.TargetBox6.MaxLength = 6
        Me.TargetBox6.Name = "TargetBox6"
        Me.TargetBox6.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox6.TabIndex = 26
        Me.TargetBox6.Tag = "mo"
        Me.TargetBox6.Text = "0"
        Me.TargetBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox7
        '
        Me.TargetBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox7.Location = New System.Drawing.Point(221, 243)
        Me.TargetBox7.MaxLength = 6
        Me.TargetBox7.Name = "TargetBox7"
        Me.TargetBox7.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox7.TabIndex = 27
        Me.TargetBox7.Tag = "mo"
        Me.TargetBox7.Text = "0"
        Me.TargetBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox9
        '
        Me.TargetBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox9.Location = New System.Drawing.Point(221, 310)
        Me.TargetBox9.MaxLength = 6
        Me.TargetBox9.Name = "TargetBox9"
        Me.TargetBox9.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox9.TabIndex = 29
        Me.TargetBox9.Tag = "mo"
        Me.TargetBox9.Text = "0"
        Me.TargetBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox2
        '
        Me.CurrentBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox2.Location = New System.Drawing.Point(141, 63)
        Me.CurrentBox2.MaxLength = 6
        Me.CurrentBox2.Name = "CurrentBox2"
        Me.CurrentBox2.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox2.TabIndex = 12
        Me.CurrentBox2.Text = "0"
        Me.CurrentBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox3
        '
        Me.CurrentBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox3.Location = New System.Drawing.Point(141, 101)
        Me.CurrentBox3.MaxLength = 6
        Me.CurrentBox3.Name = "CurrentBox3"
        Me.CurrentBox3.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox3.TabIndex = 13
        Me.CurrentBox3.Text = "0"
        Me.CurrentBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox4
        '
        Me.CurrentBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox4.Location = New System.Drawing.Point(141, 138)
        Me.CurrentBox4.MaxLength = 6
        Me.CurrentBox4.Name = "CurrentBox4"
        Me.CurrentBox4.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox4.TabIndex = 14
        Me.CurrentBox4.Text = "0"
        Me.CurrentBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox5
        '
        Me.CurrentBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox5.Location = New System.Drawing.Point(141, 175)
        Me.CurrentBox5.MaxLength = 6
        Me.CurrentBox5.Name = "CurrentBox5"
        Me.CurrentBox5.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox5.TabIndex = 15
        Me.CurrentBox5.Text = "0"
        Me.CurrentBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox6
        '
        Me.CurrentBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox6.Location = New System.Drawing.Point(141, 208)
        Me.CurrentBox6.MaxLength = 6
        Me.CurrentBox6.Name = "CurrentBox6"
        Me.CurrentBox6.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox6.TabIndex = 16
        Me.CurrentBox6.Text = "0"
        Me.CurrentBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox7
        '
        Me.CurrentBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox7.Location = New System.Drawing.Point(141, 243)
        Me.CurrentBox7.MaxLength = 6
        Me.CurrentBox7.Name = "CurrentBox7"
        Me.CurrentBox7.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox7.TabIndex = 17
        Me.CurrentBox7.Text = "0"
        Me.CurrentBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox8
        '
        Me.CurrentBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox8.Location = New System.Drawing.Point(141, 277)
        Me.CurrentBox8.MaxLength = 6
        Me.CurrentBox8.Name = "CurrentBox8"
        Me.CurrentBox8.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox8.TabIndex = 18
        Me.CurrentBox8.Text = "0"
        Me.CurrentBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox9
        '
        Me.CurrentBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox9.Location = New System.Drawing.Point(141, 310)
        Me.CurrentBox9.MaxLength = 6
        Me.CurrentBox9.Name = "CurrentBox9"
        Me.CurrentBox9.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox9.TabIndex = 19
        Me.CurrentBox9.Text = "0"
        Me.CurrentBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox10
        '
        Me.CurrentBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox10.Location = New System.Drawing.Point(141, 343)
        Me.CurrentBox10.MaxLength = 6
        Me.CurrentBox10.Name = "CurrentBox10"
        Me.CurrentBox10.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox10.TabIndex = 20
        Me.CurrentBox10.Text = "0"
        Me.CurrentBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IncrementButton4
        '
        Me.IncrementButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton4.Location = New System.Drawing.Point(301, 139)
        Me.IncrementButton4.Name = "IncrementButton4"
        Me.IncrementButton4.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton4.TabIndex = 34
        Me.IncrementButton4.Text = "↑"
        Me.IncrementButton4.UseVisualStyleBackColor = True
        '
        'IncrementButton5
        '
        Me.IncrementButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton5.Location = New System.Drawing.Point(301, 176)
        Me.IncrementButton5.Name = "IncrementButton5"
        Me.IncrementButton5.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton5.TabIndex = 35
        Me.IncrementButton5.Text = "↑"
        Me.IncrementButton5.UseVisualStyleBackColor = True
        '
        'IncrementButton3
        '
        Me.IncrementButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton3.Location = New System.Drawing.Point(301, 102)
        Me.IncrementButton3.Name = "IncrementButton3"
        Me.IncrementButton3.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton3.TabIndex = 33
        Me.IncrementButton3.Text = "↑"
        Me.IncrementButton3.UseVisualStyleBackColor = True
        '
        'IncrementButton6
        '
        Me.IncrementButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton6.Location = New System.Drawing.Point(301, 210)
        Me.IncrementButton6.Name = "IncrementButton6"
        Me.IncrementButton6.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton6.TabIndex = 36
        Me.IncrementButton6.Text = "↑"
        Me.IncrementButton6.UseVisualStyleBackColor = True
        '
        'IncrementButton7
        '
        Me.IncrementButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton7.Location = New System.Drawing.Point(301, 244)
        Me.IncrementButton7.Name = "IncrementButton7"
        Me.IncrementButton7.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton7.TabIndex = 37
        Me.IncrementButton7.Text = "↑"
        Me.IncrementButton7.UseVisualStyleBackColor = True
        '
        'IncrementButton8
        '
        Me.IncrementButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton8.Location = New System.Drawing.Point(301, 278)
        Me.IncrementButton8.Name = "IncrementButton8"
        Me.IncrementButton8.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton8.TabIndex = 37
        Me.IncrementButton8.Text = "↑"
        Me.IncrementButton8.UseVisualStyleBackColor = True
        '
        'IncrementButton9
        '
        Me.IncrementButton9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton9.Location = New System.Drawing.Point(301, 310)
        Me.IncrementButton9.Name = "IncrementButton9"
        Me.IncrementButton9.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton9.TabIndex = 38
        Me.IncrementButton9.Text = "↑"
        Me.IncrementButton9.UseVisualStyleBackColor = True
        '
        'IncrementButton10
        '
        Me.IncrementButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.IncrementButton10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IncrementButton10.Location = New System.Drawing.Point(301, 345)
        Me.IncrementButton10.Name = "IncrementButton10"
        Me.IncrementButton10.Size = New System.Drawing.Size(35, 23)
        Me.IncrementButton10.TabIndex = 39
        Me.IncrementButton10.Text = "↑"
        Me.IncrementButton10.UseVisualStyleBackColor = True
        '
        'TargetBox10
        '
        Me.TargetBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TargetBox10.Location = New System.Drawing.Point(221, 343)
        Me.TargetBox10.MaxLength = 6
        Me.TargetBox10.Name = "TargetBox10"
        Me.TargetBox10.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox10.TabIndex = 30
        Me.TargetBox10.Tag = "mo"
        Me.TargetBox10.Text = "0"
        Me.TargetBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DecrementButton4
        '
        Me.DecrementButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton4.Location = New System.Drawing.Point(346, 139)
        Me.DecrementButton4.Name = "DecrementButton4"
        Me.DecrementButton4.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton4.TabIndex = 43
        Me.DecrementButton4.Text = "↓"
        Me.DecrementButton4.UseVisualStyleBackColor = True
        '
        'DecrementButton5
        '
        Me.DecrementButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton5.Location = New System.Drawing.Point(346, 176)
        Me.DecrementButton5.Name = "DecrementButton5"
        Me.DecrementButton5.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton5.TabIndex = 44
        Me.DecrementButton5.Text = "↓"
        Me.DecrementButton5.UseVisualStyleBackColor = True
        '
        'DecrementButton6
        '
        Me.DecrementButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton6.Location = New System.Drawing.Point(346, 210)
        Me.DecrementButton6.Name = "DecrementButton6"
        Me.DecrementButton6.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton6.TabIndex = 45
        Me.DecrementButton6.Text = "↓"
        Me.DecrementButton6.UseVisualStyleBackColor = True
        '
        'DecrementButton7
        '
        Me.DecrementButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton7.Location = New System.Drawing.Point(346, 244)
        Me.DecrementButton7.Name = "DecrementButton7"
        Me.DecrementButton7.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton7.TabIndex = 46
        Me.DecrementButton7.Text = "↓"
        Me.DecrementButton7.UseVisualStyleBackColor = True
        '
        'DecrementButton8
        '
        Me.DecrementButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton8.Location = New System.Drawing.Point(346, 278)
        Me.DecrementButton8.Name = "DecrementButton8"
        Me.DecrementButton8.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton8.TabIndex = 47
        Me.DecrementButton8.Text = "↓"
        Me.DecrementButton8.UseVisualStyleBackColor = True
        '
        'DecrementButton9
        '
        Me.DecrementButton9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton9.Location = New System.Drawing.Point(346, 310)
        Me.DecrementButton9.Name = "DecrementButton9"
        Me.DecrementButton9.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton9.TabIndex = 48
        Me.DecrementButton9.Text = "↓"
        Me.DecrementButton9.UseVisualStyleBackColor = True
        '
        'DecrementButton10
        '
        Me.DecrementButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DecrementButton10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DecrementButton10.Location = New System.Drawing.Point(346, 345)
        Me.DecrementButton10.Name = "DecrementButton10"
        Me.DecrementButton10.Size = New System.Drawing.Size(32, 23)
        Me.DecrementButton10.TabIndex = 49
        Me.DecrementButton10.Text = "↓"
        Me.DecrementButton10.UseVisualStyleBackColor = True
        '
        'TargetBox8
        '
        Me.TargetBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox8.Location = New System.Drawing.Point(221, 277)
        Me.TargetBox8.MaxLength = 6
        Me.TargetBox8.Name = "TargetBox8"
        Me.TargetBox8.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox8.TabIndex = 28
        Me.TargetBox8.Tag = "mo"
        Me.TargetBox8.Text = "0"
        Me.TargetBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox2
        '
        Me.LabelBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox2.Location = New System.Drawing.Point(5, 63)
        Me.LabelBox2.Name = "LabelBox2"
        Me.LabelBox2.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox2.TabIndex = 2
        Me.LabelBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox3
        '
        Me.LabelBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox3.Location = New System.Drawing.Point(5, 101)
        Me.LabelBox3.Name = "LabelBox3"
        Me.LabelBox3.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox3.TabIndex = 3
        Me.LabelBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox4
        '
        Me.LabelBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox4.Location = New System.Drawing.Point(5, 138)
        Me.LabelBox4.Name = "LabelBox4"
        Me.LabelBox4.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox4.TabIndex = 4
        Me.LabelBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox5
        '
        Me.LabelBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox5.Location = New System.Drawing.Point(5, 175)
        Me.LabelBox5.Name = "LabelBox5"
        Me.LabelBox5.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox5.TabIndex = 5
        Me.LabelBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox6
        '
        Me.LabelBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox6.Location = New System.Drawing.Point(5, 208)
        Me.LabelBox6.Name = "LabelBox6"
        Me.LabelBox6.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox6.TabIndex = 6
        Me.LabelBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox7
        '
        Me.LabelBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox7.Location = New System.Drawing.Point(5, 243)
        Me.LabelBox7.Name = "LabelBox7"
        Me.LabelBox7.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox7.TabIndex = 7
        Me.LabelBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox8
        '
        Me.LabelBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox8.Location = New System.Drawing.Point(5, 277)
        Me.LabelBox8.Name = "LabelBox8"
        Me.LabelBox8.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox8.TabIndex = 8
        Me.LabelBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox9
        '
        Me.LabelBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox9.Location = New System.Drawing.Point(5, 310)
        Me.LabelBox9.Name = "LabelBox9"
        Me.LabelBox9.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox9.TabIndex = 9
        Me.LabelBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelBox10
        '
        Me.LabelBox10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelBox10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.LabelBox10.Location = New System.Drawing.Point(5, 343)
        Me.LabelBox10.Name = "LabelBox10"
        Me.LabelBox10.Size = New System.Drawing.Size(128, 26)
        Me.LabelBox10.TabIndex = 10
        Me.LabelBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CurrentBox1
        '
        Me.CurrentBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.CurrentBox1.Location = New System.Drawing.Point(141, 26)
        Me.CurrentBox1.MaxLength = 6
        Me.CurrentBox1.Name = "CurrentBox1"
        Me.CurrentBox1.Size = New System.Drawing.Size(72, 26)
        Me.CurrentBox1.TabIndex = 11
        Me.CurrentBox1.Text = "0"
        Me.CurrentBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TargetBox1
        '
        Me.TargetBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TargetBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TargetBox1.Location = New System.Drawing.Point(221, 26)
        Me.TargetBox1.MaxLength = 6
        Me.TargetBox1.Name = "TargetBox1"
        Me.TargetBox1.Size = New System.Drawing.Size(72, 26)
        Me.TargetBox1.TabIndex = 21
        Me.TargetBox1.Tag = "mo"
        Me.TargetBox1.Text = "0"
        Me.TargetBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(183, 444)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 19)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "メモ"
        '
        'MemoBox
        '
        Me.MemoBox.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MemoBox.Location = New System.Drawing.Point(7, 465)
        Me.MemoBox.Name = "MemoBox"
        Me.MemoBox.Size = New System.Drawing.Size(391, 19)
        Me.MemoBox.TabIndex = 52
        '
        'Button2
        '
        Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button2.Location = New System.Drawing.Point(115, 420)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(74, 21)
        Me.Button2.TabIndex = 50
        Me.Button2.Text = "ALLリセット"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Free
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 493)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.MemoBox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(420, 532)
        Me.MinimumSize = New System.Drawing.Size(420, 532)
        Me.Name = "Free"
        Me.Text = "Freeカウンター"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents IncrementButton4 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton2 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton1 As System.Windows.Forms.Button
    Friend WithEvents CurrentBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DecrementButton1 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton2 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton3 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MemoBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TargetBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CurrentBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox4 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox6 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox7 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox8 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox9 As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBox10 As System.Windows.Forms.TextBox
    Friend WithEvents IncrementButton5 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton3 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton6 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton7 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton8 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton9 As System.Windows.Forms.Button
    Friend WithEvents IncrementButton10 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton4 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton5 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton6 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton7 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton8 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton9 As System.Windows.Forms.Button
    Friend WithEvents DecrementButton10 As System.Windows.Forms.Button
    Friend WithEvents LabelBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
