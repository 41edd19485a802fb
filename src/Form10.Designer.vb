Partial Class Form10
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents plus1 As System.Windows.Forms.Button
    Friend WithEvents plus2 As System.Windows.Forms.Button
    Friend WithEvents plus3 As System.Windows.Forms.Button
    Friend WithEvents minus1 As System.Windows.Forms.Button
    Friend WithEvents minus2 As System.Windows.Forms.Button
    Friend WithEvents minus3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ObrisiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SacuvajToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StampajToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private imageToPrint As System.Drawing.Image
    Private imageToPrint1 As System.Drawing.Image
    Private imageToPrint2 As System.Drawing.Image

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
