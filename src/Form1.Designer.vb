<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents IstraziteCeneOkovaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OtvoriscvToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrikaziPodatkeKaocsvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.PrikazKuhinje2DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrikazKuhinjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SacuvajModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrisiModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzradiKrojnuListuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.KakoSeKoristiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KuhinjsiElementiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KuhinjskiElementiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViseciElementiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VertikalniElementiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UgradniElementiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KrojnaListaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrikaziToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtvoriToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SacuvajToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampajToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrikaziPodatkeKaocsvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtvoriscvToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SacuvajKaoscvToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.DodajKrojnuListuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TroskoviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IstraziteCeneOkovaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtvoriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SacuvajToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampajToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrikaziPodatkeUExceluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtvoriscvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SacuvajKaoscvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.NoviUnosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KalkulatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeleskeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.KalendarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.OtvoriToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IstorijaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.KonverterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UgloviToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FajlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZatvoriProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KontaktirajteNasToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OProgramuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegistrujToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZatvoriProgramToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomocnaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrikaziToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZatvoriToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.putanja = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.proba = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rtb1 = New System.Windows.Forms.TextBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripistorija = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripocisti = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripKonverter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripKalkulator = New System.Windows.Forms.ToolStripButton()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Enabled = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrikazKuhinje2DToolStripMenuItem, Me.KuhinjsiElementiToolStripMenuItem, Me.KrojnaListaToolStripMenuItem, Me.TroskoviToolStripMenuItem, Me.KalkulatorToolStripMenuItem, Me.FajlToolStripMenuItem, Me.PomocnaToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1061, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'PrikazKuhinje2DToolStripMenuItem
        '
        Me.PrikazKuhinje2DToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem, Me.ToolStripMenuItem7, Me.PrikazKuhinjeToolStripMenuItem, Me.SacuvajModelToolStripMenuItem, Me.ObrisiModelToolStripMenuItem, Me.IzradiKrojnuListuToolStripMenuItem, Me.ToolStripMenuItem3, Me.KakoSeKoristiToolStripMenuItem})
        Me.PrikazKuhinje2DToolStripMenuItem.Name = "PrikazKuhinje2DToolStripMenuItem"
        Me.PrikazKuhinje2DToolStripMenuItem.Size = New System.Drawing.Size(90, 20)
        Me.PrikazKuhinje2DToolStripMenuItem.Text = "Nova Kuhinja"
        '
        'NoviProjekatdaPokreceOdPocetkaToolStripMenuItem
        '
        Me.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.Image = CType(resources.GetObject("NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.Name = "NoviProjekatdaPokreceOdPocetkaToolStripMenuItem"
        Me.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.Text = "Novi Projekat..."
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(232, 6)
        '
        'PrikazKuhinjeToolStripMenuItem
        '
        Me.PrikazKuhinjeToolStripMenuItem.Enabled = False
        Me.PrikazKuhinjeToolStripMenuItem.Image = CType(resources.GetObject("PrikazKuhinjeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrikazKuhinjeToolStripMenuItem.Name = "PrikazKuhinjeToolStripMenuItem"
        Me.PrikazKuhinjeToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.PrikazKuhinjeToolStripMenuItem.Text = "Prikaz Kuhinje..."
        '
        'SacuvajModelToolStripMenuItem
        '
        Me.SacuvajModelToolStripMenuItem.Enabled = False
        Me.SacuvajModelToolStripMenuItem.Image = CType(resources.GetObject("SacuvajModelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SacuvajModelToolStripMenuItem.Name = "SacuvajModelToolStripMenuItem"
        Me.SacuvajModelToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SacuvajModelToolStripMenuItem.Text = "Sacuvaj sliku Kuhinje..."
        '
        'ObrisiModelToolStripMenuItem
        '
        Me.ObrisiModelToolStripMenuItem.Enabled = False
        Me.ObrisiModelToolStripMenuItem.Image = CType(resources.GetObject("ObrisiModelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ObrisiModelToolStripMenuItem.Name = "ObrisiModelToolStripMenuItem"
        Me.ObrisiModelToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.ObrisiModelToolStripMenuItem.Text = "Obrisi 2D prikaz Kuhinje..."
        '
        'IzradiKrojnuListuToolStripMenuItem
        '
        Me.IzradiKrojnuListuToolStripMenuItem.Enabled = False
        Me.IzradiKrojnuListuToolStripMenuItem.Name = "IzradiKrojnuListuToolStripMenuItem"
        Me.IzradiKrojnuListuToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.IzradiKrojnuListuToolStripMenuItem.Text = "Izradi Krojnu Listu za Kuhinju..."
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(232, 6)
        '
        'KakoSeKoristiToolStripMenuItem
        '
        Me.KakoSeKoristiToolStripMenuItem.Enabled = False
        Me.KakoSeKoristiToolStripMenuItem.Image = CType(resources.GetObject("KakoSeKoristiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KakoSeKoristiToolStripMenuItem.Name = "KakoSeKoristiToolStripMenuItem"
        Me.KakoSeKoristiToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.KakoSeKoristiToolStripMenuItem.Text = "Pomoc..."
        '
        'KuhinjsiElementiToolStripMenuItem
        '
        Me.KuhinjsiElementiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KuhinjskiElementiToolStripMenuItem, Me.ViseciElementiToolStripMenuItem, Me.VertikalniElementiToolStripMenuItem, Me.UgradniElementiToolStripMenuItem})
        Me.KuhinjsiElementiToolStripMenuItem.Name = "KuhinjsiElementiToolStripMenuItem"
        Me.KuhinjsiElementiToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.KuhinjsiElementiToolStripMenuItem.Text = "Elementi"
        '
        'KuhinjskiElementiToolStripMenuItem
        '
        Me.KuhinjskiElementiToolStripMenuItem.Image = CType(resources.GetObject("KuhinjskiElementiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KuhinjskiElementiToolStripMenuItem.Name = "KuhinjskiElementiToolStripMenuItem"
        Me.KuhinjskiElementiToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.KuhinjskiElementiToolStripMenuItem.Text = "Donji Elementi..."
        '
        'ViseciElementiToolStripMenuItem
        '
        Me.ViseciElementiToolStripMenuItem.Image = CType(resources.GetObject("ViseciElementiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViseciElementiToolStripMenuItem.Name = "ViseciElementiToolStripMenuItem"
        Me.ViseciElementiToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ViseciElementiToolStripMenuItem.Text = "Viseci Elementi..."
        '
        'VertikalniElementiToolStripMenuItem
        '
        Me.VertikalniElementiToolStripMenuItem.Image = CType(resources.GetObject("VertikalniElementiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VertikalniElementiToolStripMenuItem.Name = "VertikalniElementiToolStripMenuItem"
        Me.VertikalniElementiToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.VertikalniElementiToolStripMenuItem.Text = "Vertikalni Elementi..."
        '
        'UgradniElementiToolStripMenuItem
        '
        Me.UgradniElementiToolStripMenuItem.Image = CType(resources.GetObject("UgradniElementiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UgradniElementiToolStripMenuItem.Name = "UgradniElementiToolStripMenuItem"
        Me.UgradniElementiToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.UgradniElementiToolStripMenuItem.Text = "Ugradni Elementi..."
        '
        'KrojnaListaToolStripMenuItem
        '
        Me.KrojnaListaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrikaziToolStripMenuItem, Me.ToolStripMenuItem4, Me.OtvoriToolStripMenuItem2, Me.SacuvajToolStripMenuItem, Me.StampajToolStripMenuItem, Me.ToolStripMenuItem6, Me.PrikaziPodatkeKaocsvToolStripMenuItem, Me.OtvoriscvToolStripMenuItem1, Me.SacuvajKaoscvToolStripMenuItem1, Me.ToolStripMenuItem13, Me.DodajKrojnuListuToolStripMenuItem, Me.ObrisiToolStripMenuItem})
        Me.KrojnaListaToolStripMenuItem.Name = "KrojnaListaToolStripMenuItem"
        Me.KrojnaListaToolStripMenuItem.Size = New System.Drawing.Size(80, 20)
        Me.KrojnaListaToolStripMenuItem.Text = "Krojna Lista"
        '
        'PrikaziToolStripMenuItem
        '
        Me.PrikaziToolStripMenuItem.Image = CType(resources.GetObject("PrikaziToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrikaziToolStripMenuItem.Name = "PrikaziToolStripMenuItem"
        Me.PrikaziToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PrikaziToolStripMenuItem.Text = "Prikazi Krojnu Listu..."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(202, 6)
        '
        'OtvoriToolStripMenuItem2
        '
        Me.OtvoriToolStripMenuItem2.Enabled = False
        Me.OtvoriToolStripMenuItem2.Image = CType(resources.GetObject("OtvoriToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.OtvoriToolStripMenuItem2.Name = "OtvoriToolStripMenuItem2"
        Me.OtvoriToolStripMenuItem2.Size = New System.Drawing.Size(205, 22)
        Me.OtvoriToolStripMenuItem2.Text = "Otvori..."
        '
        'SacuvajToolStripMenuItem
        '
        Me.SacuvajToolStripMenuItem.Enabled = False
        Me.SacuvajToolStripMenuItem.Image = CType(resources.GetObject("SacuvajToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SacuvajToolStripMenuItem.Name = "SacuvajToolStripMenuItem"
        Me.SacuvajToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.SacuvajToolStripMenuItem.Text = "Sacuvaj..."
        '
        'StampajToolStripMenuItem
        '
        Me.StampajToolStripMenuItem.Enabled = False
        Me.StampajToolStripMenuItem.Image = CType(resources.GetObject("StampajToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StampajToolStripMenuItem.Name = "StampajToolStripMenuItem"
        Me.StampajToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.StampajToolStripMenuItem.Text = "Stampaj..."
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(202, 6)
        '
        'PrikaziPodatkeKaocsvToolStripMenuItem
        '
        Me.PrikaziPodatkeKaocsvToolStripMenuItem.Enabled = False
        Me.PrikaziPodatkeKaocsvToolStripMenuItem.Image = CType(resources.GetObject("PrikaziPodatkeKaocsvToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrikaziPodatkeKaocsvToolStripMenuItem.Name = "PrikaziPodatkeKaocsvToolStripMenuItem"
        Me.PrikaziPodatkeKaocsvToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PrikaziPodatkeKaocsvToolStripMenuItem.Text = "Prikazi podatke u Excel-u"
        '
        'OtvoriscvToolStripMenuItem1
        '
        Me.OtvoriscvToolStripMenuItem1.CheckOnClick = True
        Me.OtvoriscvToolStripMenuItem1.Enabled = False
        Me.OtvoriscvToolStripMenuItem1.Image = CType(resources.GetObject("OtvoriscvToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OtvoriscvToolStripMenuItem1.Name = "OtvoriscvToolStripMenuItem1"
        Me.OtvoriscvToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.OtvoriscvToolStripMenuItem1.Text = "Otvori .csv..."
        Me.OtvoriscvToolStripMenuItem1.Visible = False
        '
        'SacuvajKaoscvToolStripMenuItem1
        '
        Me.SacuvajKaoscvToolStripMenuItem1.Enabled = False
        Me.SacuvajKaoscvToolStripMenuItem1.Image = CType(resources.GetObject("SacuvajKaoscvToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SacuvajKaoscvToolStripMenuItem1.Name = "SacuvajKaoscvToolStripMenuItem1"
        Me.SacuvajKaoscvToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.SacuvajKaoscvToolStripMenuItem1.Text = "Sacuvaj kao .csv..."
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(202, 6)
        '
        'DodajKrojnuListuToolStripMenuItem
        '
        Me.DodajKrojnuListuToolStripMenuItem.Enabled = False
        Me.DodajKrojnuListuToolStripMenuItem.Image = CType(resources.GetObject("DodajKrojnuListuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DodajKrojnuListuToolStripMenuItem.Name = "DodajKrojnuListuToolStripMenuItem"
        Me.DodajKrojnuListuToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.DodajKrojnuListuToolStripMenuItem.Text = "Dodaj Krojnu Listu..."
        '
        'ObrisiToolStripMenuItem
        '
        Me.ObrisiToolStripMenuItem.Enabled = False
        Me.ObrisiToolStripMenuItem.Image = CType(resources.GetObject("ObrisiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ObrisiToolStripMenuItem.Name = "ObrisiToolStripMenuItem"
        Me.ObrisiToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.ObrisiToolStripMenuItem.Text = "Obrisi Krojnu Listu"
        '
        'TroskoviToolStripMenuItem
        '
        Me.TroskoviToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem, Me.IstraziteCeneOkovaToolStripMenuItem, Me.ToolStripMenuItem9, Me.OtvoriToolStripMenuItem, Me.SacuvajToolStripMenuItem1, Me.StampajToolStripMenuItem1, Me.ToolStripMenuItem10, Me.PrikaziPodatkeUExceluToolStripMenuItem, Me.OtvoriscvToolStripMenuItem, Me.SacuvajKaoscvToolStripMenuItem, Me.ToolStripMenuItem12, Me.NoviUnosToolStripMenuItem})
        Me.TroskoviToolStripMenuItem.Name = "TroskoviToolStripMenuItem"
        Me.TroskoviToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.TroskoviToolStripMenuItem.Text = "Troskovi"
        '
        'PrikaziOkvirnuCenuKuhinjeToolStripMenuItem
        '
        Me.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.Image = CType(resources.GetObject("PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.Name = "PrikaziOkvirnuCenuKuhinjeToolStripMenuItem"
        Me.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.Text = "Okvirna cena Kuhinje..."
        '
        'IstraziteCeneOkovaToolStripMenuItem
        '
        Me.IstraziteCeneOkovaToolStripMenuItem.Image = CType(resources.GetObject("IstraziteCeneOkovaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IstraziteCeneOkovaToolStripMenuItem.Name = "IstraziteCeneOkovaToolStripMenuItem"
        Me.IstraziteCeneOkovaToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.IstraziteCeneOkovaToolStripMenuItem.Text = "Istrazite cene Okova..."
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(202, 6)
        '
        'OtvoriToolStripMenuItem
        '
        Me.OtvoriToolStripMenuItem.Enabled = False
        Me.OtvoriToolStripMenuItem.Image = CType(resources.GetObject("OtvoriToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OtvoriToolStripMenuItem.Name = "OtvoriToolStripMenuItem"
        Me.OtvoriToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.OtvoriToolStripMenuItem.Text = "Otvori..."
        '
        'SacuvajToolStripMenuItem1
        '
        Me.SacuvajToolStripMenuItem1.Enabled = False
        Me.SacuvajToolStripMenuItem1.Image = CType(resources.GetObject("SacuvajToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SacuvajToolStripMenuItem1.Name = "SacuvajToolStripMenuItem1"
        Me.SacuvajToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.SacuvajToolStripMenuItem1.Text = "Sacuvaj..."
        '
        'StampajToolStripMenuItem1
        '
        Me.StampajToolStripMenuItem1.Enabled = False
        Me.StampajToolStripMenuItem1.Image = CType(resources.GetObject("StampajToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.StampajToolStripMenuItem1.Name = "StampajToolStripMenuItem1"
        Me.StampajToolStripMenuItem1.Size = New System.Drawing.Size(205, 22)
        Me.StampajToolStripMenuItem1.Text = "Stampaj..."
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(202, 6)
        '
        'PrikaziPodatkeUExceluToolStripMenuItem
        '
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Enabled = False
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Image = CType(resources.GetObject("PrikaziPodatkeUExceluToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Name = "PrikaziPodatkeUExceluToolStripMenuItem"
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Text = "Prikazi podatke u Excel-u"
        '
        'OtvoriscvToolStripMenuItem
        '
        Me.OtvoriscvToolStripMenuItem.Enabled = False
        Me.OtvoriscvToolStripMenuItem.Image = CType(resources.GetObject("OtvoriscvToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OtvoriscvToolStripMenuItem.Name = "OtvoriscvToolStripMenuItem"
        Me.OtvoriscvToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.OtvoriscvToolStripMenuItem.Text = "Otvori .csv..."
        Me.OtvoriscvToolStripMenuItem.Visible = False
        '
        'SacuvajKaoscvToolStripMenuItem
        '
        Me.SacuvajKaoscvToolStripMenuItem.Enabled = False
        Me.SacuvajKaoscvToolStripMenuItem.Image = CType(resources.GetObject("SacuvajKaoscvToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SacuvajKaoscvToolStripMenuItem.Name = "SacuvajKaoscvToolStripMenuItem"
        Me.SacuvajKaoscvToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.SacuvajKaoscvToolStripMenuItem.Text = "Sacuvaj kao .csv..."
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(202, 6)
        '
        'NoviUnosToolStripMenuItem
        '
        Me.NoviUnosToolStripMenuItem.Enabled = False
        Me.NoviUnosToolStripMenuItem.Image = CType(resources.GetObject("NoviUnosToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NoviUnosToolStripMenuItem.Name = "NoviUnosToolStripMenuItem"
        Me.NoviUnosToolStripMenuItem.Size = New System.Drawing.Size(205, 22)
        Me.NoviUnosToolStripMenuItem.Text = "Novi Proracun"
        '
        'KalkulatorToolStripMenuItem
        '
        Me.KalkulatorToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeleskeToolStripMenuItem, Me.ToolStripMenuItem8, Me.KalendarToolStripMenuItem, Me.ToolStripMenuItem2, Me.OtvoriToolStripMenuItem1, Me.IstorijaToolStripMenuItem, Me.ToolStripMenuItem5, Me.KonverterToolStripMenuItem, Me.UgloviToolStripMenuItem})
        Me.KalkulatorToolStripMenuItem.Name = "KalkulatorToolStripMenuItem"
        Me.KalkulatorToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.KalkulatorToolStripMenuItem.Text = "Programi"
        '
        'BeleskeToolStripMenuItem
        '
        Me.BeleskeToolStripMenuItem.Image = CType(resources.GetObject("BeleskeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeleskeToolStripMenuItem.Name = "BeleskeToolStripMenuItem"
        Me.BeleskeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.BeleskeToolStripMenuItem.Text = "Beleske..."
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(186, 6)
        '
        'KalendarToolStripMenuItem
        '
        Me.KalendarToolStripMenuItem.Image = CType(resources.GetObject("KalendarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KalendarToolStripMenuItem.Name = "KalendarToolStripMenuItem"
        Me.KalendarToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.KalendarToolStripMenuItem.Text = "Kalendar..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(186, 6)
        '
        'OtvoriToolStripMenuItem1
        '
        Me.OtvoriToolStripMenuItem1.Image = CType(resources.GetObject("OtvoriToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.OtvoriToolStripMenuItem1.Name = "OtvoriToolStripMenuItem1"
        Me.OtvoriToolStripMenuItem1.Size = New System.Drawing.Size(189, 22)
        Me.OtvoriToolStripMenuItem1.Text = "Kalkulator..."
        '
        'IstorijaToolStripMenuItem
        '
        Me.IstorijaToolStripMenuItem.Enabled = False
        Me.IstorijaToolStripMenuItem.Name = "IstorijaToolStripMenuItem"
        Me.IstorijaToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.IstorijaToolStripMenuItem.Text = "Lista Istorije Operacija"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(186, 6)
        '
        'KonverterToolStripMenuItem
        '
        Me.KonverterToolStripMenuItem.Image = CType(resources.GetObject("KonverterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KonverterToolStripMenuItem.Name = "KonverterToolStripMenuItem"
        Me.KonverterToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.KonverterToolStripMenuItem.Text = "Konverter..."
        '
        'UgloviToolStripMenuItem
        '
        Me.UgloviToolStripMenuItem.Image = CType(resources.GetObject("UgloviToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UgloviToolStripMenuItem.Name = "UgloviToolStripMenuItem"
        Me.UgloviToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
        Me.UgloviToolStripMenuItem.Text = "Secenje Pod Uglom..."
        Me.UgloviToolStripMenuItem.Visible = False
        '
        'FajlToolStripMenuItem
        '
        Me.FajlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZatvoriProgramToolStripMenuItem, Me.KontaktirajteNasToolStripMenuItem1, Me.OProgramuToolStripMenuItem, Me.ToolStripMenuItem1, Me.RegistrujToolStripMenuItem, Me.ToolStripMenuItem11, Me.ZatvoriProgramToolStripMenuItem1})
        Me.FajlToolStripMenuItem.Name = "FajlToolStripMenuItem"
        Me.FajlToolStripMenuItem.Size = New System.Drawing.Size(108, 20)
        Me.FajlToolStripMenuItem.Text = "Pomoc i Podrska"
        '
        'ZatvoriProgramToolStripMenuItem
        '
        Me.ZatvoriProgramToolStripMenuItem.Image = CType(resources.GetObject("ZatvoriProgramToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZatvoriProgramToolStripMenuItem.Name = "ZatvoriProgramToolStripMenuItem"
        Me.ZatvoriProgramToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ZatvoriProgramToolStripMenuItem.Text = "Kako se koristi DraveTia?"
        '
        'KontaktirajteNasToolStripMenuItem1
        '
        Me.KontaktirajteNasToolStripMenuItem1.Image = CType(resources.GetObject("KontaktirajteNasToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.KontaktirajteNasToolStripMenuItem1.Name = "KontaktirajteNasToolStripMenuItem1"
        Me.KontaktirajteNasToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.KontaktirajteNasToolStripMenuItem1.Text = "Kontakt Centar..."
        '
        'OProgramuToolStripMenuItem
        '
        Me.OProgramuToolStripMenuItem.Image = CType(resources.GetObject("OProgramuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OProgramuToolStripMenuItem.Name = "OProgramuToolStripMenuItem"
        Me.OProgramuToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.OProgramuToolStripMenuItem.Text = "Opsti uslovi koriscenja..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(198, 6)
        '
        'RegistrujToolStripMenuItem
        '
        Me.RegistrujToolStripMenuItem.Image = CType(resources.GetObject("RegistrujToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RegistrujToolStripMenuItem.Name = "RegistrujToolStripMenuItem"
        Me.RegistrujToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.RegistrujToolStripMenuItem.Text = "Registracija Programa..."
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(198, 6)
        '
        'ZatvoriProgramToolStripMenuItem1
        '
        Me.ZatvoriProgramToolStripMenuItem1.Image = CType(resources.GetObject("ZatvoriProgramToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ZatvoriProgramToolStripMenuItem1.Name = "ZatvoriProgramToolStripMenuItem1"
        Me.ZatvoriProgramToolStripMenuItem1.Size = New System.Drawing.Size(201, 22)
        Me.ZatvoriProgramToolStripMenuItem1.Text = "Zatvori Program"
        '
        'PomocnaToolStripMenuItem
        '
        Me.PomocnaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrikaziToolStripMenuItem1, Me.ZatvoriToolStripMenuItem1})
        Me.PomocnaToolStripMenuItem.Name = "PomocnaToolStripMenuItem"
        Me.PomocnaToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.PomocnaToolStripMenuItem.Text = "Pomocna"
        Me.PomocnaToolStripMenuItem.Visible = False
        '
        'PrikaziToolStripMenuItem1
        '
        Me.PrikaziToolStripMenuItem1.Name = "PrikaziToolStripMenuItem1"
        Me.PrikaziToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.PrikaziToolStripMenuItem1.Text = "Prikazi"
        '
        'ZatvoriToolStripMenuItem1
        '
        Me.ZatvoriToolStripMenuItem1.Name = "ZatvoriToolStripMenuItem1"
        Me.ZatvoriToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.ZatvoriToolStripMenuItem1.Text = "Sakrij"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.putanja})
        Me.StatusStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 432)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1061, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'putanja
        '
        Me.putanja.Name = "putanja"
        Me.putanja.Size = New System.Drawing.Size(192, 17)
        Me.putanja.Text = "DraveTia Software - Izrada Krojne Liste"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Enabled = False
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton1, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripLabel1, Me.proba, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip1.Size = New System.Drawing.Size(1061, 39)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton4.Text = "Novi Projekat"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton1.Text = "Kuhinski Elementi"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton5.Text = "Krojna Lista"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton6.Text = "Troskovi"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton2.Text = "Beleske"
        Me.ToolStripButton2.Visible = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton3.Text = "Kalkulator"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton7.Text = "Kontakt Centar"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(64, 36)
        Me.ToolStripButton8.Text = "Kako Se Koristi?"
        Me.ToolStripButton8.ToolTipText = "Kako se koristi DraveTia?"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(82, 36)
        Me.ToolStripLabel1.Text = "Probni period:"
        Me.ToolStripLabel1.Visible = False
        '
        'proba
        '
        Me.proba.Name = "proba"
        Me.proba.Size = New System.Drawing.Size(0, 36)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(10, 36)
        Me.ToolStripLabel2.Text = " "
        Me.ToolStripLabel2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.ToolStrip2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Location = New System.Drawing.Point(817, 31)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(234, 28)
        Me.Panel1.TabIndex = 11
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rtb1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 53)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(232, 0)
        Me.Panel3.TabIndex = 6
        '
        'rtb1
        '
        Me.rtb1.Location = New System.Drawing.Point(3, 3)
        Me.rtb1.Multiline = True
        Me.rtb1.Name = "rtb1"
        Me.rtb1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.rtb1.Size = New System.Drawing.Size(226, 253)
        Me.rtb1.TabIndex = 1
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton12, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton13, Me.ToolStripButton11})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 28)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(232, 25)
        Me.ToolStrip2.TabIndex = 5
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton12.Text = "Otvori Belesku"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton9.Text = "Nova Beleska"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton10.Text = "Sacuvaj Belesku"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton13.Text = "ToolStripButton13"
        Me.ToolStripButton13.ToolTipText = "Obrisi Belesku"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton11.Text = "Stampaj Belesku"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.PictureBox4)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox5)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(232, 28)
        Me.Panel2.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(5, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Beleske"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(136, 3)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(27, 20)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 19
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Right
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(182, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(50, 28)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(67, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(21, 13)
        Me.PictureBox3.TabIndex = 3
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(94, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(21, 13)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(400, 50)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 20
        Me.PictureBox5.TabStop = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Location = New System.Drawing.Point(748, 130)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(234, 314)
        Me.Panel4.TabIndex = 13
        Me.Panel4.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.ToolStrip3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 31)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(232, 281)
        Me.Panel6.TabIndex = 1
        '
        'Panel7
        '
        Me.Panel7.Location = New System.Drawing.Point(3, 24)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(226, 254)
        Me.Panel7.TabIndex = 1
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripistorija, Me.ToolStripocisti, Me.ToolStripSeparator1, Me.ToolStripKonverter, Me.ToolStripKalkulator})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(232, 25)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'ToolStripistorija
        '
        Me.ToolStripistorija.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripistorija.Image = CType(resources.GetObject("ToolStripistorija.Image"), System.Drawing.Image)
        Me.ToolStripistorija.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripistorija.Name = "ToolStripistorija"
        Me.ToolStripistorija.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripistorija.Text = "Istorija Operacija"
        '
        'ToolStripocisti
        '
        Me.ToolStripocisti.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripocisti.Image = CType(resources.GetObject("ToolStripocisti.Image"), System.Drawing.Image)
        Me.ToolStripocisti.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripocisti.Name = "ToolStripocisti"
        Me.ToolStripocisti.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripocisti.Text = "Ocisti Istoriju Operacija"
        Me.ToolStripocisti.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripKonverter
        '
        Me.ToolStripKonverter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripKonverter.Image = CType(resources.GetObject("ToolStripKonverter.Image"), System.Drawing.Image)
        Me.ToolStripKonverter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripKonverter.Name = "ToolStripKonverter"
        Me.ToolStripKonverter.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripKonverter.Text = "Konverter"
        '
        'ToolStripKalkulator
        '
        Me.ToolStripKalkulator.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripKalkulator.Image = CType(resources.GetObject("ToolStripKalkulator.Image"), System.Drawing.Image)
        Me.ToolStripKalkulator.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripKalkulator.Name = "ToolStripKalkulator"
        Me.ToolStripKalkulator.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripKalkulator.Text = "Kalkulator"
        Me.ToolStripKalkulator.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.PictureBox16)
        Me.Panel5.Controls.Add(Me.PictureBox15)
        Me.Panel5.Controls.Add(Me.PictureBox14)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.PictureBox7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(232, 31)
        Me.Panel5.TabIndex = 0
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(124, 3)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 28
        Me.PictureBox16.TabStop = False
        Me.PictureBox16.Visible = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(100, 3)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 27
        Me.PictureBox15.TabStop = False
        Me.PictureBox15.Visible = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(205, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 26
        Me.PictureBox14.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(9, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Kalkulator"
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(-1, -1)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(400, 50)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 24
        Me.PictureBox7.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(727, 36)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 24)
        Me.Button1.TabIndex = 15
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1061, 454)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "DraveTia Software"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
