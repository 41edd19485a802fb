Partial Class Form10
    Inherits System.Windows.Forms.Form

    Friend WithEvents DodajStavkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IzmeniStavkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObrisiStavkuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents Materijal As System.Windows.Forms.ColumnHeader
    Friend WithEvents Povrsina As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents kant As System.Windows.Forms.Label
    Friend WithEvents PrikaziPodatkeUExceluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SacuvajKaocsvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
End Class
