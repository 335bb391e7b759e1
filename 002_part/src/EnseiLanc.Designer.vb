Partial Class EnseiLanc
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EnseiLanc))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.Menu1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k1i40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2Chinjufu = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2Nansei = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k2i40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k3i40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem51 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i36 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i37 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i38 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i39 = New System.Windows.Forms.ToolStripMenuItem()
        Me.k4i40 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.namel = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Lvl = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.joukenl = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.bonusl = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Timel = New System.Windows.Forms.Label()
        Me.kantainum = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        'MenuStrip1
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu1, Me.Menu2, Me.Menu3, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(572, 33)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        'Menu1
        Me.Menu1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.Menu1.Font = New System.Drawing.Font("Yu Gothic UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Menu1.Name = "Menu1"
        Me.Menu1.Size = New System.Drawing.Size(100, 29)
        Me.Menu1.Text = "第二艦隊"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k1i1, Me.k1i2, Me.k1i3, Me.k1i4, Me.k1i5, Me.k1i6, Me.k1i7, Me.k1i8})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem2.Text = "鎮守府海域"
        'k1i1
        Me.k1i1.Name = "k1i1"
        Me.k1i1.Size = New System.Drawing.Size(250, 30)
        Me.k1i1.Text = "ID1 練習航海"
        'k1i2
        Me.k1i2.Name = "k1i2"
        Me.k1i2.Size = New System.Drawing.Size(250, 30)
        Me.k1i2.Text = "ID2 長距離練習航海"
        'k1i3
        Me.k1i3.Name = "k1i3"
        Me.k1i3.Size = New System.Drawing.Size(250, 30)
        Me.k1i3.Text = "ID3 警備任務"
        'k1i4
        Me.k1i4.Name = "k1i4"
        Me.k1i4.Size = New System.Drawing.Size(250, 30)
        Me.k1i4.Text = "ID4 対潜警戒任務"
        'k1i5
        Me.k1i5.Name = "k1i5"
        Me.k1i5.Size = New System.Drawing.Size(250, 30)
        Me.k1i5.Text = "ID5 海上護衛任務"
        'k1i6
        Me.k1i6.Name = "k1i6"
        Me.k1i6.Size = New System.Drawing.Size(250, 30)
        Me.k1i6.Text = "ID6 防空射撃演習"
        'k1i7
        Me.k1i7.Name = "k1i7"
        Me.k1i7.Size = New System.Drawing.Size(250, 30)
        Me.k1i7.Text = "ID7 観艦式予行"
        'k1i8
        Me.k1i8.Name = "k1i8"
        Me.k1i8.Size = New System.Drawing.Size(250, 30)
        Me.k1i8.Text = "ID8 観艦式"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k1i9, Me.k1i10, Me.k1i11, Me.k1i12, Me.k1i13, Me.k1i14, Me.k1i15, Me.k1i16})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem3.Text = "南西諸島海域"
        'k1i9
        Me.k1i9.Name = "k1i9"
        Me.k1i9.Size = New System.Drawing.Size(298, 30)
        Me.k1i9.Text = "ID9   タンカー護衛任務"
        'k1i10
        Me.k1i10.Name = "k1i10"
        Me.k1i10.Size = New System.Drawing.Size(298, 30)
        Me.k1i10.Text = "ID10 強行偵察任務"
        'k1i11
        Me.k1i11.Name = "k1i11"
        Me.k1i11.Size = New System.Drawing.Size(298, 30)
        Me.k1i11.Text = "ID11 ボーキサイト輸送任務"
        'k1i12
        Me.k1i12.Name = "k1i12"
        Me.k1i12.Size = New System.Drawing.Size(298, 30)
        Me.k1i12.Text = "ID12 資源輸送任務"
        'k1i13
        Me.k1i13.Name = "k1i13"
        Me.k1i13.Size = New System.Drawing.Size(298, 30)
        Me.k1i13.Text = "ID13 鼠輸送作戦"
        'k1i14
        Me.k1i14.Name = "k1i14"
        Me.k1i14.Size = New System.Drawing.Size(298, 30)
        Me.k1i14.Text = "ID14 包囲陸戦隊撤収作戦"
        'k1i15
        Me.k1i15.Name = "k1i15"
        Me.k1i15.Size = New System.Drawing.Size(298, 30)
        Me.k1i15.Text = "ID15 囮機動部隊支援作戦"
        'k1i16
        Me.k1i16.Name = "k1i16"
        Me.k1i16.Size = New System.Drawing.Size(298, 30)
        Me.k1i16.Text = "ID16 艦隊決戦援護作戦"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k1i17, Me.k1i18, Me.k1i19, Me.k1i20, Me.k1i21, Me.k1i22, Me.k1i23, Me.k1i24})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem4.Text = "北方海域"
        'k1i17
        Me.k1i17.Name = "k1i17"
        Me.k1i17.Size = New System.Drawing.Size(279, 30)
        Me.k1i17.Text = "ID17 敵地偵察作戦"
        'k1i18
        Me.k1i18.Name = "k1i18"
        Me.k1i18.Size = New System.Drawing.Size(279, 30)
        Me.k1i18.Text = "ID18 航空機輸送作戦"
        'k1i19
        Me.k1i19.Name = "k1i19"
        Me.k1i19.Size = New System.Drawing.Size(279, 30)
        Me.k1i19.Text = "ID19 北号作戦"
        'k1i20
        Me.k1i20.Name = "k1i20"
        Me.k1i20.Size = New System.Drawing.Size(279, 30)
        Me.k1i20.Text = "ID20 潜水艦哨戒任務"
        'k1i21
        Me.k1i21.Name = "k1i21"
        Me.k1i21.Size = New System.Drawing.Size(279, 30)
        Me.k1i21.Text = "ID21 北方鼠輸送作戦"
        'k1i22
        Me.k1i22.Name = "k1i22"
        Me.k1i22.Size = New System.Drawing.Size(279, 30)
        Me.k1i22.Text = "ID22 艦隊演習"
        'k1i23
        Me.k1i23.Name = "k1i23"
        Me.k1i23.Size = New System.Drawing.Size(279, 30)
        Me.k1i23.Text = "ID23 航空戦艦運用演習"
        'k1i24
        Me.k1i24.Name = "k1i24"
        Me.k1i24.Size = New System.Drawing.Size(279, 30)
        Me.k1i24.Text = "ID24 北方航路海上護衛"
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k1i25, Me.k1i26, Me.k1i27, Me.k1i28, Me.k1i29, Me.k1i30, Me.k1i31, Me.k1i32})
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem5.Text = "西方海域"
        'k1i25
        Me.k1i25.Name = "k1i25"
        Me.k1i25.Size = New System.Drawing.Size(298, 30)
        Me.k1i25.Text = "ID25 通商破壊作戦"
        'k1i26
        Me.k1i26.Name = "k1i26"
        Me.k1i26.Size = New System.Drawing.Size(298, 30)
        Me.k1i26.Text = "ID26 敵母港空襲作戦"
        'k1i27
        Me.k1i27.Name = "k1i27"
        Me.k1i27.Size = New System.Drawing.Size(298, 30)
        Me.k1i27.Text = "ID27 潜水艦通商破壊作戦"
        'k1i28
        Me.k1i28.Name = "k1i28"
        Me.k1i28.Size = New System.Drawing.Size(298, 30)
        Me.k1i28.Text = "ID28 西方海域封鎖作戦"
        'k1i29
        Me.k1i29.Name = "k1i29"
        Me.k1i29.Size = New System.Drawing.Size(298, 30)
        Me.k1i29.Text = "ID29 潜水艦派遣演習"
        'k1i30
        Me.k1i30.Name = "k1i30"
        Me.k1i30.Size = New System.Drawing.Size(298, 30)
        Me.k1i30.Text = "ID30 潜水艦派遣作戦"
        'k1i31
        Me.k1i31.Name = "k1i31"
        Me.k1i31.Size = New System.Drawing.Size(298, 30)
        Me.k1i31.Text = "ID31 海外艦との接触"
        'k1i32
        Me.k1i32.Name = "k1i32"
        Me.k1i32.Size = New System.Drawing.Size(298, 30)
        Me.k1i32.Text = "ID32 遠洋練習航海"
        'ToolStripMenuItem6
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k1i33, Me.k1i34, Me.k1i35, Me.k1i36, Me.k1i37, Me.k1i38, Me.k1i39, Me.k1i40})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem6.Text = "南方海域"
        'k1i33
        Me.k1i33.Name = "k1i33"
        Me.k1i33.Size = New System.Drawing.Size(279, 30)
        Me.k1i33.Text = "ID33 前衛支援任務"
        'k1i34
        Me.k1i34.Name = "k1i34"
        Me.k1i34.Size = New System.Drawing.Size(279, 30)
        Me.k1i34.Text = "ID34 艦隊決戦支援任務"
        'k1i35
        Me.k1i35.Name = "k1i35"
        Me.k1i35.Size = New System.Drawing.Size(279, 30)
        Me.k1i35.Text = "ID35 MO作戦"
        'k1i36
        Me.k1i36.Name = "k1i36"
        Me.k1i36.Size = New System.Drawing.Size(279, 30)
        Me.k1i36.Text = "ID36 水上機基地建設"
        'k1i37
        Me.k1i37.Name = "k1i37"
        Me.k1i37.Size = New System.Drawing.Size(279, 30)
        Me.k1i37.Text = "ID37 東京急行"
        'k1i38
        Me.k1i38.Name = "k1i38"
        Me.k1i38.Size = New System.Drawing.Size(279, 30)
        Me.k1i38.Text = "ID38 東京急行(弐)"
        'k1i39
        Me.k1i39.Name = "k1i39"
        Me.k1i39.Size = New System.Drawing.Size(279, 30)
        Me.k1i39.Text = "ID39 遠洋潜水艦作戦"
        'k1i40
        Me.k1i40.Name = "k1i40"
        Me.k1i40.Size = New System.Drawing.Size(279, 30)
        Me.k1i40.Text = "ID40 水上機前線輸送"
        'Menu2
        Me.Menu2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k2Chinjufu, Me.k2Nansei, Me.ToolStripMenuItem26, Me.ToolStripMenuItem35, Me.ToolStripMenuItem44})
        Me.Menu2.Font = New System.Drawing.Font("Yu Gothic UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Menu2.Name = "Menu2"
        Me.Menu2.Size = New System.Drawing.Size(100, 29)
        Me.Menu2.Text = "第三艦隊"
        'k2Chinjufu
        Me.k2Chinjufu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k2i1, Me.k2i2, Me.k2i3, Me.k2i4, Me.k2i5, Me.k2i6, Me.k2i7, Me.k2i8})
        Me.k2Chinjufu.Name = "k2Chinjufu"
        Me.k2Chinjufu.Size = New System.Drawing.Size(198, 30)
        Me.k2Chinjufu.Text = "鎮守府海域"
        'k2i1
        Me.k2i1.Name = "k2i1"
        Me.k2i1.Size = New System.Drawing.Size(250, 30)
        Me.k2i1.Text = "ID1 練習航海"
        'k2i2
        Me.k2i2.Name = "k2i2"
        Me.k2i2.Size = New System.Drawing.Size(250, 30)
        Me.k2i2.Text = "ID2 長距離練習航海"
        'k2i3
        Me.k2i3.Name = "k2i3"
        Me.k2i3.Size = New System.Drawing.Size(250, 30)
        Me.k2i3.Text = "ID3 警備任務"
        'k2i4
        Me.k2i4.Name = "k2i4"
        Me.k2i4.Size = New System.Drawing.Size(250, 30)
        Me.k2i4.Text = "ID4 対潜警戒任務"
        'k2i5
        Me.k2i5.Name = "k2i5"
        Me.k2i5.Size = New System.Drawing.Size(250, 30)
        Me.k2i5.Text = "ID5 海上護衛任務"
        'k2i6
        Me.k2i6.Name = "k2i6"
        Me.k2i6.Size = New System.Drawing.Size(250, 30)
        Me.k2i6.Text = "ID6 防空射撃演習"
        'k2i7
        Me.k2i7.Name = "k2i7"
        Me.k2i7.Size = New System.Drawing.Size(250, 30)
        Me.k2i7.Text = "ID7 観艦式予行"
        'k2i8
        Me.k2i8.Name = "k2i8"
        Me.k2i8.Size = New System.Drawing.Size(250, 30)
        Me.k2i8.Text = "ID8 観艦式"
        'k2Nansei
        Me.k2Nansei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k2i9, Me.k2i10, Me.k2i11, Me.k2i12, Me.k2i13, Me.k2i14, Me.k2i15, Me.k2i16})
        Me.k2Nansei.Name = "k2Nansei"
        Me.k2Nansei.Size = New System.Drawing.Size(198, 30)
        Me.k2Nansei.Text = "南西諸島海域"
        'k2i9
        Me.k2i9.Name = "k2i9"
        Me.k2i9.Size = New System.Drawing.Size(298, 30)
        Me.k2i9.Text = "ID9   タンカー護衛任務"
        'k2i10
        Me.k2i10.Name = "k2i10"
        Me.k2i10.Size = New System.Drawing.Size(298, 30)
        Me.k2i10.Text = "ID10 強行偵察任務"
        'k2i11
        Me.k2i11.Name = "k2i11"
        Me.k2i11.Size = New System.Drawing.Size(298, 30)
        Me.k2i11.Text = "ID11 ボーキサイト輸送任務"
        'k2i12
        Me.k2i12.Name = "k2i12"
        Me.k2i12.Size = New System.Drawing.Size(298, 30)
        Me.k2i12.Text = "ID12 資源輸送任務"
        'k2i13
        Me.k2i13.Name = "k2i13"
        Me.k2i13.Size = New System.Drawing.Size(298, 30)
        Me.k2i13.Text = "ID13 鼠輸送作戦"
        'k2i14
        Me.k2i14.Name = "k2i14"
        Me.k2i14.Size = New System.Drawing.Size(298, 30)
        Me.k2i14.Text = "ID14 包囲陸戦隊撤収作戦"
        'k2i15
        Me.k2i15.Name = "k2i15"
        Me.k2i15.Size = New System.Drawing.Size(298, 30)
        Me.k2i15.Text = "ID15 囮機動部隊支援作戦"
        'k2i16
        Me.k2i16.Name = "k2i16"
        Me.k2i16.Size = New System.Drawing.Size(298, 30)
        Me.k2i16.Text = "ID16 艦隊決戦援護作戦"
        'ToolStripMenuItem26
        Me.ToolStripMenuItem26.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k2i17, Me.k2i18, Me.k2i19, Me.k2i20, Me.k2i21, Me.k2i22, Me.k2i23, Me.k2i24})
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem26.Text = "北方海域"
        'k2i17
        Me.k2i17.Name = "k2i17"
        Me.k2i17.Size = New System.Drawing.Size(279, 30)
        Me.k2i17.Text = "ID17 敵地偵察作戦"
        'k2i18
        Me.k2i18.Name = "k2i18"
        Me.k2i18.Size = New System.Drawing.Size(279, 30)
        Me.k2i18.Text = "ID18 航空機輸送作戦"
        'k2i19
        Me.k2i19.Name = "k2i19"
        Me.k2i19.Size = New System.Drawing.Size(279, 30)
        Me.k2i19.Text = "ID19 北号作戦"
        'k2i20
        Me.k2i20.Name = "k2i20"
        Me.k2i20.Size = New System.Drawing.Size(279, 30)
        Me.k2i20.Text = "ID20 潜水艦哨戒任務"
        'k2i21
        Me.k2i21.Name = "k2i21"
        Me.k2i21.Size = New System.Drawing.Size(279, 30)
        Me.k2i21.Text = "ID21 北方鼠輸送作戦"
        'k2i22
        Me.k2i22.Name = "k2i22"
        Me.k2i22.Size = New System.Drawing.Size(279, 30)
        Me.k2i22.Text = "ID22 艦隊演習"
        'k2i23
        Me.k2i23.Name = "k2i23"
        Me.k2i23.Size = New System.Drawing.Size(279, 30)
        Me.k2i23.Text = "ID23 航空戦艦運用演習"
        'k2i24
        Me.k2i24.Name = "k2i24"
        Me.k2i24.Size = New System.Drawing.Size(279, 30)
        Me.k2i24.Text = "ID24 北方航路海上護衛"
        'ToolStripMenuItem35
        Me.ToolStripMenuItem35.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k2i25, Me.k2i26, Me.k2i27, Me.k2i28, Me.k2i29, Me.k2i30, Me.k2i31, Me.k2i32})
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem35.Text = "西方海域"
        'k2i25
        Me.k2i25.Name = "k2i25"
        Me.k2i25.Size = New System.Drawing.Size(298, 30)
        Me.k2i25.Text = "ID25 通商破壊作戦"
        'k2i26
        Me.k2i26.Name = "k2i26"
        Me.k2i26.Size = New System.Drawing.Size(298, 30)
        Me.k2i26.Text = "ID26 敵母港空襲作戦"
        'k2i27
        Me.k2i27.Name = "k2i27"
        Me.k2i27.Size = New System.Drawing.Size(298, 30)
        Me.k2i27.Text = "ID27 潜水艦通商破壊作戦"
        'k2i28
        Me.k2i28.Name = "k2i28"
        Me.k2i28.Size = New System.Drawing.Size(298, 30)
        Me.k2i28.Text = "ID28 西方海域封鎖作戦"
        'k2i29
        Me.k2i29.Name = "k2i29"
        Me.k2i29.Size = New System.Drawing.Size(298, 30)
        Me.k2i29.Text = "ID29 潜水艦派遣演習"
        'k2i30
        Me.k2i30.Name = "k2i30"
        Me.k2i30.Size = New System.Drawing.Size(298, 30)
        Me.k2i30.Text = "ID30 潜水艦派遣作戦"
        'k2i31
        Me.k2i31.Name = "k2i31"
        Me.k2i31.Size = New System.Drawing.Size(298, 30)
        Me.k2i31.Text = "ID31 海外艦との接触"
        'k2i32
        Me.k2i32.Name = "k2i32"
        Me.k2i32.Size = New System.Drawing.Size(298, 30)
        Me.k2i32.Text = "ID32 遠洋練習航海"
        'ToolStripMenuItem44
        Me.ToolStripMenuItem44.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k2i33, Me.k2i34, Me.k2i35, Me.k2i36, Me.k2i37, Me.k2i38, Me.k2i39, Me.k2i40})
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem44.Text = "南方海域"
        'k2i33
        Me.k2i33.Name = "k2i33"
        Me.k2i33.Size = New System.Drawing.Size(279, 30)
        Me.k2i33.Text = "ID33 前衛支援任務"
        'k2i34
        Me.k2i34.Name = "k2i34"
        Me.k2i34.Size = New System.Drawing.Size(279, 30)
        Me.k2i34.Text = "ID34 艦隊決戦支援任務"
        'k2i35
        Me.k2i35.Name = "k2i35"
        Me.k2i35.Size = New System.Drawing.Size(279, 30)
        Me.k2i35.Text = "ID35 MO作戦"
        'k2i36
        Me.k2i36.Name = "k2i36"
        Me.k2i36.Size = New System.Drawing.Size(279, 30)
        Me.k2i36.Text = "ID36 水上機基地建設"
        'k2i37
        Me.k2i37.Name = "k2i37"
        Me.k2i37.Size = New System.Drawing.Size(279, 30)
        Me.k2i37.Text = "ID37 東京急行"
        'k2i38
        Me.k2i38.Name = "k2i38"
        Me.k2i38.Size = New System.Drawing.Size(279, 30)
        Me.k2i38.Text = "ID38 東京急行(弐)"
        'k2i39
        Me.k2i39.Name = "k2i39"
        Me.k2i39.Size = New System.Drawing.Size(279, 30)
        Me.k2i39.Text = "ID39 遠洋潜水艦作戦"
        'k2i40
        Me.k2i40.Name = "k2i40"
        Me.k2i40.Size = New System.Drawing.Size(279, 30)
        Me.k2i40.Text = "ID40 水上機前線輸送"
        'Menu3
        Me.Menu3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10, Me.ToolStripMenuItem20, Me.ToolStripMenuItem30, Me.ToolStripMenuItem40, Me.ToolStripMenuItem50})
        Me.Menu3.Font = New System.Drawing.Font("Yu Gothic UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Menu3.Name = "Menu3"
        Me.Menu3.Size = New System.Drawing.Size(100, 29)
        Me.Menu3.Text = "第四艦隊"
        'ToolStripMenuItem10
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k3i1, Me.k3i2, Me.k3i3, Me.k3i4, Me.k3i5, Me.k3i6, Me.k3i7, Me.k3i8})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem10.Text = "鎮守府海域"
        'k3i1
        Me.k3i1.Name = "k3i1"
        Me.k3i1.Size = New System.Drawing.Size(250, 30)
        Me.k3i1.Text = "ID1 練習航海"
        'k3i2
        Me.k3i2.Name = "k3i2"
        Me.k3i2.Size = New System.Drawing.Size(250, 30)
        Me.k3i2.Text = "ID2 長距離練習航海"
        'k3i3
        Me.k3i3.Name = "k3i3"
        Me.k3i3.Size = New System.Drawing.Size(250, 30)
        Me.k3i3.Text = "ID3 警備任務"
        'k3i4
        Me.k3i4.Name = "k3i4"
        Me.k3i4.Size = New System.Drawing.Size(250, 30)
        Me.k3i4.Text = "ID4 対潜警戒任務"
        'k3i5
        Me.k3i5.Name = "k3i5"
        Me.k3i5.Size = New System.Drawing.Size(250, 30)
        Me.k3i5.Text = "ID5 海上護衛任務"
        'k3i6
        Me.k3i6.Name = "k3i6"
        Me.k3i6.Size = New System.Drawing.Size(250, 30)
        Me.k3i6.Text = "ID6 防空射撃演習"
        'k3i7
        Me.k3i7.Name = "k3i7"
        Me.k3i7.Size = New System.Drawing.Size(250, 30)
        Me.k3i7.Text = "ID7 観艦式予行"
        'k3i8
        Me.k3i8.Name = "k3i8"
        Me.k3i8.Size = New System.Drawing.Size(250, 30)
        Me.k3i8.Text = "ID8 観艦式"
        'ToolStripMenuItem20
        Me.ToolStripMenuItem20.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k3i9, Me.k3i10, Me.k3i11, Me.k3i12, Me.k3i13, Me.k3i14, Me.k3i15, Me.k3i16})
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem20.Text = "南西諸島海域"
        'k3i9
        Me.k3i9.Name = "k3i9"
        Me.k3i9.Size = New System.Drawing.Size(298, 30)
        Me.k3i9.Text = "ID9   タンカー護衛任務"
        'k3i10
        Me.k3i10.Name = "k3i10"
        Me.k3i10.Size = New System.Drawing.Size(298, 30)
        Me.k3i10.Text = "ID10 強行偵察任務"
        'k3i11
        Me.k3i11.Name = "k3i11"
        Me.k3i11.Size = New System.Drawing.Size(298, 30)
        Me.k3i11.Text = "ID11 ボーキサイト輸送任務"
        'k3i12
        Me.k3i12.Name = "k3i12"
        Me.k3i12.Size = New System.Drawing.Size(298, 30)
        Me.k3i12.Text = "ID12 資源輸送任務"
        'k3i13
        Me.k3i13.Name = "k3i13"
        Me.k3i13.Size = New System.Drawing.Size(298, 30)
        Me.k3i13.Text = "ID13 鼠輸送作戦"
        'k3i14
        Me.k3i14.Name = "k3i14"
        Me.k3i14.Size = New System.Drawing.Size(298, 30)
        Me.k3i14.Text = "ID14 包囲陸戦隊撤収作戦"
        'k3i15
        Me.k3i15.Name = "k3i15"
        Me.k3i15.Size = New System.Drawing.Size(298, 30)
        Me.k3i15.Text = "ID15 囮機動部隊支援作戦"
        'k3i16
        Me.k3i16.Name = "k3i16"
        Me.k3i16.Size = New System.Drawing.Size(298, 30)
        Me.k3i16.Text = "ID16 艦隊決戦援護作戦"
        'ToolStripMenuItem30
        Me.ToolStripMenuItem30.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k3i17, Me.k3i18, Me.k3i19, Me.k3i20, Me.k3i21, Me.k3i22, Me.k3i23, Me.k3i24})
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem30.Text = "北方海域"
        'k3i17
        Me.k3i17.Name = "k3i17"
        Me.k3i17.Size = New System.Drawing.Size(279, 30)
        Me.k3i17.Text = "ID17 敵地偵察作戦"
        'k3i18
        Me.k3i18.Name = "k3i18"
        Me.k3i18.Size = New System.Drawing.Size(279, 30)
        Me.k3i18.Text = "ID18 航空機輸送作戦"
        'k3i19
        Me.k3i19.Name = "k3i19"
        Me.k3i19.Size = New System.Drawing.Size(279, 30)
        Me.k3i19.Text = "ID19 北号作戦"
        'k3i20
        Me.k3i20.Name = "k3i20"
        Me.k3i20.Size = New System.Drawing.Size(279, 30)
        Me.k3i20.Text = "ID20 潜水艦哨戒任務"
        'k3i21
        Me.k3i21.Name = "k3i21"
        Me.k3i21.Size = New System.Drawing.Size(279, 30)
        Me.k3i21.Text = "ID21 北方鼠輸送作戦"
        'k3i22
        Me.k3i22.Name = "k3i22"
        Me.k3i22.Size = New System.Drawing.Size(279, 30)
        Me.k3i22.Text = "ID22 艦隊演習"
        'k3i23
        Me.k3i23.Name = "k3i23"
        Me.k3i23.Size = New System.Drawing.Size(279, 30)
        Me.k3i23.Text = "ID23 航空戦艦運用演習"
        'k3i24
        Me.k3i24.Name = "k3i24"
        Me.k3i24.Size = New System.Drawing.Size(279, 30)
        Me.k3i24.Text = "ID24 北方航路海上護衛"
        'ToolStripMenuItem40
        Me.ToolStripMenuItem40.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k3i25, Me.k3i26, Me.k3i27, Me.k3i28, Me.k3i29, Me.k3i30, Me.k3i31, Me.k3i32})
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem40.Text = "西方海域"
        'k3i25
        Me.k3i25.Name = "k3i25"
        Me.k3i25.Size = New System.Drawing.Size(298, 30)
        Me.k3i25.Text = "ID25 通商破壊作戦"
        'k3i26
        Me.k3i26.Name = "k3i26"
        Me.k3i26.Size = New System.Drawing.Size(298, 30)
        Me.k3i26.Text = "ID26 敵母港空襲作戦"
        'k3i27
        Me.k3i27.Name = "k3i27"
        Me.k3i27.Size = New System.Drawing.Size(298, 30)
        Me.k3i27.Text = "ID27 潜水艦通商破壊作戦"
        'k3i28
        Me.k3i28.Name = "k3i28"
        Me.k3i28.Size = New System.Drawing.Size(298, 30)
        Me.k3i28.Text = "ID28 西方海域封鎖作戦"
        'k3i29
        Me.k3i29.Name = "k3i29"
        Me.k3i29.Size = New System.Drawing.Size(298, 30)
        Me.k3i29.Text = "ID29 潜水艦派遣演習"
        'k3i30
        Me.k3i30.Name = "k3i30"
        Me.k3i30.Size = New System.Drawing.Size(298, 30)
        Me.k3i30.Text = "ID30 潜水艦派遣作戦"
        'k3i31
        Me.k3i31.Name = "k3i31"
        Me.k3i31.Size = New System.Drawing.Size(298, 30)
        Me.k3i31.Text = "ID31 海外艦との接触"
        'k3i32
        Me.k3i32.Name = "k3i32"
        Me.k3i32.Size = New System.Drawing.Size(298, 30)
        Me.k3i32.Text = "ID32 遠洋練習航海"
        'ToolStripMenuItem50
        Me.ToolStripMenuItem50.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k3i33, Me.k3i34, Me.k3i35, Me.k3i36, Me.k3i37, Me.k3i38, Me.k3i39, Me.k3i40})
        Me.ToolStripMenuItem50.Name = "ToolStripMenuItem50"
        Me.ToolStripMenuItem50.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem50.Text = "南方海域"
        'k3i33
        Me.k3i33.Name = "k3i33"
        Me.k3i33.Size = New System.Drawing.Size(279, 30)
        Me.k3i33.Text = "ID33 前衛支援任務"
        'k3i34
        Me.k3i34.Name = "k3i34"
        Me.k3i34.Size = New System.Drawing.Size(279, 30)
        Me.k3i34.Text = "ID34 艦隊決戦支援任務"
        'k3i35
        Me.k3i35.Name = "k3i35"
        Me.k3i35.Size = New System.Drawing.Size(279, 30)
        Me.k3i35.Text = "ID35 MO作戦"
        'k3i36
        Me.k3i36.Name = "k3i36"
        Me.k3i36.Size = New System.Drawing.Size(279, 30)
        Me.k3i36.Text = "ID36 水上機基地建設"
        'k3i37
        Me.k3i37.Name = "k3i37"
        Me.k3i37.Size = New System.Drawing.Size(279, 30)
        Me.k3i37.Text = "ID37 東京急行"
        'k3i38
        Me.k3i38.Name = "k3i38"
        Me.k3i38.Size = New System.Drawing.Size(279, 30)
        Me.k3i38.Text = "ID38 東京急行(弐)"
        'k3i39
        Me.k3i39.Name = "k3i39"
        Me.k3i39.Size = New System.Drawing.Size(279, 30)
        Me.k3i39.Text = "ID39 遠洋潜水艦作戦"
        'k3i40
        Me.k3i40.Name = "k3i40"
        Me.k3i40.Size = New System.Drawing.Size(279, 30)
        Me.k3i40.Text = "ID40 水上機前線輸送"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripMenuItem17, Me.ToolStripMenuItem28, Me.ToolStripMenuItem39, Me.ToolStripMenuItem51})
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Yu Gothic UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(133, 29)
        Me.ToolStripMenuItem1.Text = "条件確認のみ"
        'ToolStripMenuItem7
        Me.ToolStripMenuItem7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k4i1, Me.k4i2, Me.k4i3, Me.k4i4, Me.k4i5, Me.k4i6, Me.k4i7, Me.k4i8})
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem7.Text = "鎮守府海域"
        'k4i1
        Me.k4i1.Name = "k4i1"
        Me.k4i1.Size = New System.Drawing.Size(250, 30)
        Me.k4i1.Text = "ID1 練習航海"
        'k4i2
        Me.k4i2.Name = "k4i2"
        Me.k4i2.Size = New System.Drawing.Size(250, 30)
        Me.k4i2.Text = "ID2 長距離練習航海"
        'k4i3
        Me.k4i3.Name = "k4i3"
        Me.k4i3.Size = New System.Drawing.Size(250, 30)
        Me.k4i3.Text = "ID3 警備任務"
        'k4i4
        Me.k4i4.Name = "k4i4"
        Me.k4i4.Size = New System.Drawing.Size(250, 30)
        Me.k4i4.Text = "ID4 対潜警戒任務"
        'k4i5
        Me.k4i5.Name = "k4i5"
        Me.k4i5.Size = New System.Drawing.Size(250, 30)
        Me.k4i5.Text = "ID5 海上護衛任務"
        'k4i6
        Me.k4i6.Name = "k4i6"
        Me.k4i6.Size = New System.Drawing.Size(250, 30)
        Me.k4i6.Text = "ID6 防空射撃演習"
        'k4i7
        Me.k4i7.Name = "k4i7"
        Me.k4i7.Size = New System.Drawing.Size(250, 30)
        Me.k4i7.Text = "ID7 観艦式予行"
        'k4i8
        Me.k4i8.Name = "k4i8"
        Me.k4i8.Size = New System.Drawing.Size(250, 30)
        Me.k4i8.Text = "ID8 観艦式"
        'ToolStripMenuItem17
        Me.ToolStripMenuItem17.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k4i9, Me.k4i10, Me.k4i11, Me.k4i12, Me.k4i13, Me.k4i14, Me.k4i15, Me.k4i16})
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem17.Text = "南西諸島海域"
        'k4i9
        Me.k4i9.Name = "k4i9"
        Me.k4i9.Size = New System.Drawing.Size(298, 30)
        Me.k4i9.Text = "ID9   タンカー護衛任務"
        'k4i10
        Me.k4i10.Name = "k4i10"
        Me.k4i10.Size = New System.Drawing.Size(298, 30)
        Me.k4i10.Text = "ID10 強行偵察任務"
        'k4i11
        Me.k4i11.Name = "k4i11"
        Me.k4i11.Size = New System.Drawing.Size(298, 30)
        Me.k4i11.Text = "ID11 ボーキサイト輸送任務"
        'k4i12
        Me.k4i12.Name = "k4i12"
        Me.k4i12.Size = New System.Drawing.Size(298, 30)
        Me.k4i12.Text = "ID12 資源輸送任務"
        'k4i13
        Me.k4i13.Name = "k4i13"
        Me.k4i13.Size = New System.Drawing.Size(298, 30)
        Me.k4i13.Text = "ID13 鼠輸送作戦"
        'k4i14
        Me.k4i14.Name = "k4i14"
        Me.k4i14.Size = New System.Drawing.Size(298, 30)
        Me.k4i14.Text = "ID14 包囲陸戦隊撤収作戦"
        'k4i15
        Me.k4i15.Name = "k4i15"
        Me.k4i15.Size = New System.Drawing.Size(298, 30)
        Me.k4i15.Text = "ID15 囮機動部隊支援作戦"
        'k4i16
        Me.k4i16.Name = "k4i16"
        Me.k4i16.Size = New System.Drawing.Size(298, 30)
        Me.k4i16.Text = "ID16 艦隊決戦援護作戦"
        'ToolStripMenuItem28
        Me.ToolStripMenuItem28.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k4i17, Me.k4i18, Me.k4i19, Me.k4i20, Me.k4i21, Me.k4i22, Me.k4i23, Me.k4i24})
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem28.Text = "北方海域"
        'k4i17
        Me.k4i17.Name = "k4i17"
        Me.k4i17.Size = New System.Drawing.Size(279, 30)
        Me.k4i17.Text = "ID17 敵地偵察作戦"
        'k4i18
        Me.k4i18.Name = "k4i18"
        Me.k4i18.Size = New System.Drawing.Size(279, 30)
        Me.k4i18.Text = "ID18 航空機輸送作戦"
        'k4i19
        Me.k4i19.Name = "k4i19"
        Me.k4i19.Size = New System.Drawing.Size(279, 30)
        Me.k4i19.Text = "ID19 北号作戦"
        'k4i20
        Me.k4i20.Name = "k4i20"
        Me.k4i20.Size = New System.Drawing.Size(279, 30)
        Me.k4i20.Text = "ID20 潜水艦哨戒任務"
        'k4i21
        Me.k4i21.Name = "k4i21"
        Me.k4i21.Size = New System.Drawing.Size(279, 30)
        Me.k4i21.Text = "ID21 北方鼠輸送作戦"
        'k4i22
        Me.k4i22.Name = "k4i22"
        Me.k4i22.Size = New System.Drawing.Size(279, 30)
        Me.k4i22.Text = "ID22 艦隊演習"
        'k4i23
        Me.k4i23.Name = "k4i23"
        Me.k4i23.Size = New System.Drawing.Size(279, 30)
        Me.k4i23.Text = "ID23 航空戦艦運用演習"
        'k4i24
        Me.k4i24.Name = "k4i24"
        Me.k4i24.Size = New System.Drawing.Size(279, 30)
        Me.k4i24.Text = "ID24 北方航路海上護衛"
        'ToolStripMenuItem39
        Me.ToolStripMenuItem39.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k4i25, Me.k4i26, Me.k4i27, Me.k4i28, Me.k4i29, Me.k4i30, Me.k4i31, Me.k4i32})
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem39.Text = "西方海域"
        'k4i25
        Me.k4i25.Name = "k4i25"
        Me.k4i25.Size = New System.Drawing.Size(298, 30)
        Me.k4i25.Text = "ID25 通商破壊作戦"
        'k4i26
        Me.k4i26.Name = "k4i26"
        Me.k4i26.Size = New System.Drawing.Size(298, 30)
        Me.k4i26.Text = "ID26 敵母港空襲作戦"
        'k4i27
        Me.k4i27.Name = "k4i27"
        Me.k4i27.Size = New System.Drawing.Size(298, 30)
        Me.k4i27.Text = "ID27 潜水艦通商破壊作戦"
        'k4i28
        Me.k4i28.Name = "k4i28"
        Me.k4i28.Size = New System.Drawing.Size(298, 30)
        Me.k4i28.Text = "ID28 西方海域封鎖作戦"
        'k4i29
        Me.k4i29.Name = "k4i29"
        Me.k4i29.Size = New System.Drawing.Size(298, 30)
        Me.k4i29.Text = "ID29 潜水艦派遣演習"
        'k4i30
        Me.k4i30.Name = "k4i30"
        Me.k4i30.Size = New System.Drawing.Size(298, 30)
        Me.k4i30.Text = "ID30 潜水艦派遣作戦"
        'k4i31
        Me.k4i31.Name = "k4i31"
        Me.k4i31.Size = New System.Drawing.Size(298, 30)
        Me.k4i31.Text = "ID31 海外艦との接触"
        'k4i32
        Me.k4i32.Name = "k4i32"
        Me.k4i32.Size = New System.Drawing.Size(298, 30)
        Me.k4i32.Text = "ID32 遠洋練習航海"
        'ToolStripMenuItem51
        Me.ToolStripMenuItem51.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.k4i33, Me.k4i34, Me.k4i35, Me.k4i36, Me.k4i37, Me.k4i38, Me.k4i39, Me.k4i40})
        Me.ToolStripMenuItem51.Name = "ToolStripMenuItem51"
        Me.ToolStripMenuItem51.Size = New System.Drawing.Size(198, 30)
        Me.ToolStripMenuItem51.Text = "南方海域"
        'k4i33
        Me.k4i33.Name = "k4i33"
        Me.k4i33.Size = New System.Drawing.Size(279, 30)
        Me.k4i33.Text = "ID33 前衛支援任務"
        'k4i34
        Me.k4i34.Name = "k4i34"
        Me.k4i34.Size = New System.Drawing.Size(279, 30)
        Me.k4i34.Text = "ID34 艦隊決戦支援任務"
        'k4i35
        Me.k4i35.Name = "k4i35"
        Me.k4i35.Size = New System.Drawing.Size(279, 30)
        Me.k4i35.Text = "ID35 MO作戦"
        'k4i36
        Me.k4i36.Name = "k4i36"
        Me.k4i36.Size = New System.Drawing.Size(279, 30)
        Me.k4i36.Text = "ID36 水上機基地建設"
        'k4i37
        Me.k4i37.Name = "k4i37"
        Me.k4i37.Size = New System.Drawing.Size(279, 30)
        Me.k4i37.Text = "ID37 東京急行"
        'k4i38
        Me.k4i38.Name = "k4i38"
        Me.k4i38.Size = New System.Drawing.Size(279, 30)
        Me.k4i38.Text = "ID38 東京急行(弐)"
        'k4i39
        Me.k4i39.Name = "k4i39"
        Me.k4i39.Size = New System.Drawing.Size(279, 30)
        Me.k4i39.Text = "ID39 遠洋潜水艦作戦"
        'k4i40
        Me.k4i40.Name = "k4i40"
        Me.k4i40.Size = New System.Drawing.Size(279, 30)
        Me.k4i40.Text = "ID40 水上機前線輸送"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(440, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "←任務を選択"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "遠征名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'namel
        Me.namel.AutoSize = True
        Me.namel.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.namel.Location = New System.Drawing.Point(19, 111)
        Me.namel.Name = "namel"
        Me.namel.Size = New System.Drawing.Size(144, 16)
        Me.namel.TabIndex = 4
        Me.namel.Text = "選択してください"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(165, 15)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "必要旗艦Lv/艦隊合計Lv"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Lvl
        Me.Lvl.AutoSize = True
        Me.Lvl.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lvl.Location = New System.Drawing.Point(19, 151)
        Me.Lvl.Name = "Lvl"
        Me.Lvl.Size = New System.Drawing.Size(108, 19)
        Me.Lvl.TabIndex = 9
        Me.Lvl.Text = "Lv--/Lv--"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(7, 184)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(139, 15)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "必要艦隻数及び条件"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'joukenl
        Me.joukenl.AutoSize = True
        Me.joukenl.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.joukenl.Location = New System.Drawing.Point(19, 202)
        Me.joukenl.Name = "joukenl"
        Me.joukenl.Size = New System.Drawing.Size(42, 16)
        Me.joukenl.TabIndex = 11
        Me.joukenl.Text = "なし"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 230)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 15)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "ボーナス"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'bonusl
        Me.bonusl.AutoSize = True
        Me.bonusl.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bonusl.Location = New System.Drawing.Point(20, 248)
        Me.bonusl.Name = "bonusl"
        Me.bonusl.Size = New System.Drawing.Size(42, 16)
        Me.bonusl.TabIndex = 13
        Me.bonusl.Text = "なし"
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(7, 274)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 15)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "遠征時間"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Timel
        Me.Timel.AutoSize = True
        Me.Timel.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Timel.Location = New System.Drawing.Point(19, 293)
        Me.Timel.Name = "Timel"
        Me.Timel.Size = New System.Drawing.Size(97, 19)
        Me.Timel.TabIndex = 15
        Me.Timel.Text = "00:00:00"
        'kantainum
        Me.kantainum.AutoSize = True
        Me.kantainum.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kantainum.Location = New System.Drawing.Point(245, 42)
        Me.kantainum.Name = "kantainum"
        Me.kantainum.Size = New System.Drawing.Size(111, 24)
        Me.kantainum.TabIndex = 37
        Me.kantainum.Text = "第--艦隊"
        'EnseiLanc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(572, 325)
        Me.Controls.Add(Me.kantainum)
        Me.Controls.Add(Me.Timel)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.bonusl)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.joukenl)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Lvl)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.namel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(588, 364)
        Me.MinimumSize = New System.Drawing.Size(588, 364)
        Me.Name = "EnseiLanc"
        Me.Text = "遠征タイマー"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
