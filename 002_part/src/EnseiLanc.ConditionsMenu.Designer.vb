' EnseiLanc's controls: the rest of 条件確認のみ.
Partial Class EnseiLanc
    Inherits System.Windows.Forms.Form

    Friend WithEvents k4i7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i16 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i24 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k4i40 As System.Windows.Forms.ToolStripMenuItem
End Class
