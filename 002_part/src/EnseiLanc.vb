' EnseiLanc's selected expedition and fleet, and its controls: the rest of 第三艦隊 and the first entries of 第四艦隊.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EnseiLanc
    Inherits System.Windows.Forms.Form

    Private id As Integer
    ''' <summary>
    ''' Like the two Integer fields beside it, this has no initializer, so it holds 0 until code
    ''' assigns it; any reader that runs earlier sees 0.
    ''' </summary>
    Private kantai As Integer
    Private TimeMemory As Integer
    ''' <summary>
    ''' Typed as the IContainer interface rather than a concrete container, and Nothing until
    ''' something assigns it, so code that uses it must allow for Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on this field receive the item's events;
    ''' assigning another item to the field moves those handlers to it, and while the field is
    ''' Nothing no handler runs.
    ''' </summary>
    Friend WithEvents k2i4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2Nansei As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i14 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i16 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Sits inside the k2i run without taking a number in it: the field before is k2i16 and the
    ''' next is k2i17, so counting these fields by name does not count this one.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i17 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i18 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i19 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i24 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like ToolStripMenuItem26, it interrupts the k2i numbering, which goes on from k2i24 to
    ''' k2i25.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i26 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i27 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i28 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i32 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Another unnumbered item inside the k2i run, between k2i32 and k2i33.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k2i40 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Friend scope makes this item, and every field declared here with it, reachable from any code
    ''' in the same assembly, not only from this form.
    ''' </summary>
    Friend WithEvents Menu3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The k3i fields restart their numbering at 1 instead of going on from k2i40.
    ''' </summary>
    Friend WithEvents k3i1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents k3i8 As System.Windows.Forms.ToolStripMenuItem

End Class
