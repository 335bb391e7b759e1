' EnseiLanc's controls: the menu strip, the 第二艦隊 menu and the first entries of 第三艦隊.
Partial Class EnseiLanc
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k1i40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2Chinjufu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i3 As System.Windows.Forms.ToolStripMenuItem
End Class
