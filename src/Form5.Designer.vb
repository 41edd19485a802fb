<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Osam = New System.Windows.Forms.Panel()
        Me.Osam11 = New System.Windows.Forms.Label()
        Me.Osam1 = New System.Windows.Forms.PictureBox()
        Me.Sedam = New System.Windows.Forms.Panel()
        Me.Sedam11 = New System.Windows.Forms.Label()
        Me.Sedam1 = New System.Windows.Forms.PictureBox()
        Me.Sest = New System.Windows.Forms.Panel()
        Me.Sest11 = New System.Windows.Forms.Label()
        Me.Sest1 = New System.Windows.Forms.PictureBox()
        Me.Pet = New System.Windows.Forms.Panel()
        Me.Pet11 = New System.Windows.Forms.Label()
        Me.Pet1 = New System.Windows.Forms.PictureBox()
        Me.Cetiri = New System.Windows.Forms.Panel()
        Me.Cetiri11 = New System.Windows.Forms.Label()
        Me.Cetiri1 = New System.Windows.Forms.PictureBox()
        Me.Tri = New System.Windows.Forms.Panel()
        Me.Tri11 = New System.Windows.Forms.Label()
        Me.Tri1 = New System.Windows.Forms.PictureBox()
        Me.Dva = New System.Windows.Forms.Panel()
        Me.Dva11 = New System.Windows.Forms.Label()
        Me.Dva1 = New System.Windows.Forms.PictureBox()
        Me.Jedan = New System.Windows.Forms.Panel()
        Me.Jedan11 = New System.Windows.Forms.Label()
        Me.Jedan1 = New System.Windows.Forms.PictureBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Tabkuhinja = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ObrisiIzabraniModelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OcistiSveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Obrisi2DPrikazToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.prevucislika = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Panel5.SuspendLayout()
        Me.Osam.SuspendLayout()
        CType(Me.Osam1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sedam.SuspendLayout()
        CType(Me.Sedam1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sest.SuspendLayout()
        CType(Me.Sest1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Pet.SuspendLayout()
        CType(Me.Pet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cetiri.SuspendLayout()
        CType(Me.Cetiri1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tri.SuspendLayout()
        CType(Me.Tri1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Dva.SuspendLayout()
        CType(Me.Dva1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Jedan.SuspendLayout()
        CType(Me.Jedan1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Tabkuhinja.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.prevucislika, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Osam)
        Me.Panel5.Controls.Add(Me.Sedam)
        Me.Panel5.Controls.Add(Me.Sest)
        Me.Panel5.Controls.Add(Me.Pet)
        Me.Panel5.Controls.Add(Me.Cetiri)
        Me.Panel5.Controls.Add(Me.Tri)
        Me.Panel5.Controls.Add(Me.Dva)
        Me.Panel5.Controls.Add(Me.Jedan)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(180, 601)
        Me.Panel5.TabIndex = 0
        '
        'Osam
        '
        Me.Osam.Controls.Add(Me.Osam11)
        Me.Osam.Controls.Add(Me.Osam1)
        Me.Osam.Dock = System.Windows.Forms.DockStyle.Top
        Me.Osam.Location = New System.Drawing.Point(0, 480)
        Me.Osam.Name = "Osam"
        Me.Osam.Size = New System.Drawing.Size(180, 60)
        Me.Osam.TabIndex = 8
        '
        'Osam11
        '
        Me.Osam11.AutoSize = True
        Me.Osam11.Location = New System.Drawing.Point(48, 23)
        Me.Osam11.Name = "Osam11"
        Me.Osam11.Size = New System.Drawing.Size(110, 13)
        Me.Osam11.TabIndex = 1
        Me.Osam11.Text = "Elektricni Uredjaji"
        '
        'Osam1
        '
        Me.Osam1.Image = CType(resources.GetObject("Osam1.Image"), System.Drawing.Image)
        Me.Osam1.Location = New System.Drawing.Point(8, 14)
        Me.Osam1.Name = "Osam1"
        Me.Osam1.Size = New System.Drawing.Size(32, 32)
        Me.Osam1.TabIndex = 0
        Me.Osam1.TabStop = False
        '
        'Sedam
        '
        Me.Sedam.Controls.Add(Me.Sedam11)
        Me.Sedam.Controls.Add(Me.Sedam1)
        Me.Sedam.Dock = System.Windows.Forms.DockStyle.Top
        Me.Sedam.Location = New System.Drawing.Point(0, 420)
        Me.Sedam.Name = "Sedam"
        Me.Sedam.Size = New System.Drawing.Size(180, 60)
        Me.Sedam.TabIndex = 7
        '
        'Sedam11
        '
        Me.Sedam11.AutoSize = True
        Me.Sedam11.Location = New System.Drawing.Point(48, 23)
        Me.Sedam11.Name = "Sedam11"
        Me.Sedam11.Size = New System.Drawing.Size(110, 13)
        Me.Sedam11.TabIndex = 1
        Me.Sedam11.Text = "Ugaoni Elementi"
        '
        'Sedam1
        '
        Me.Sedam1.Image = CType(resources.GetObject("Sedam1.Image"), System.Drawing.Image)
        Me.Sedam1.Location = New System.Drawing.Point(8, 14)
        Me.Sedam1.Name = "Sedam1"
        Me.Sedam1.Size = New System.Drawing.Size(32, 32)
        Me.Sedam1.TabIndex = 0
        Me.Sedam1.TabStop = False
        '
        'Sest
        '
        Me.Sest.Controls.Add(Me.Sest11)
        Me.Sest.Controls.Add(Me.Sest1)
        Me.Sest.Dock = System.Windows.Forms.DockStyle.Top
        Me.Sest.Location = New System.Drawing.Point(0, 360)
        Me.Sest.Name = "Sest"
        Me.Sest.Size = New System.Drawing.Size(180, 60)
        Me.Sest.TabIndex = 6
        '
        'Sest11
        '
        Me.Sest11.AutoSize = True
        Me.Sest11.Location = New System.Drawing.Point(48, 23)
        Me.Sest11.Name = "Sest11"
        Me.Sest11.Size = New System.Drawing.Size(110, 13)
        Me.Sest11.TabIndex = 1
        Me.Sest11.Text = "Ugradni Elementi"
        '
        'Sest1
        '
        Me.Sest1.Image = CType(resources.GetObject("Sest1.Image"), System.Drawing.Image)
        Me.Sest1.Location = New System.Drawing.Point(8, 14)
        Me.Sest1.Name = "Sest1"
        Me.Sest1.Size = New System.Drawing.Size(32, 32)
        Me.Sest1.TabIndex = 0
        Me.Sest1.TabStop = False
        '
        'Pet
        '
        Me.Pet.Controls.Add(Me.Pet11)
        Me.Pet.Controls.Add(Me.Pet1)
        Me.Pet.Dock = System.Windows.Forms.DockStyle.Top
        Me.Pet.Location = New System.Drawing.Point(0, 300)
        Me.Pet.Name = "Pet"
        Me.Pet.Size = New System.Drawing.Size(180, 60)
        Me.Pet.TabIndex = 5
        '
        'Pet11
        '
        Me.Pet11.AutoSize = True
        Me.Pet11.Location = New System.Drawing.Point(48, 23)
        Me.Pet11.Name = "Pet11"
        Me.Pet11.Size = New System.Drawing.Size(110, 13)
        Me.Pet11.TabIndex = 1
        Me.Pet11.Text = "Vertikalni Elementi"
        '
        'Pet1
        '
        Me.Pet1.Image = CType(resources.GetObject("Pet1.Image"), System.Drawing.Image)
        Me.Pet1.Location = New System.Drawing.Point(8, 14)
        Me.Pet1.Name = "Pet1"
        Me.Pet1.Size = New System.Drawing.Size(32, 32)
        Me.Pet1.TabIndex = 0
        Me.Pet1.TabStop = False
        '
        'Cetiri
        '
        Me.Cetiri.Controls.Add(Me.Cetiri11)
        Me.Cetiri.Controls.Add(Me.Cetiri1)
        Me.Cetiri.Dock = System.Windows.Forms.DockStyle.Top
        Me.Cetiri.Location = New System.Drawing.Point(0, 240)
        Me.Cetiri.Name = "Cetiri"
        Me.Cetiri.Size = New System.Drawing.Size(180, 60)
        Me.Cetiri.TabIndex = 4
        '
        'Cetiri11
        '
        Me.Cetiri11.AutoSize = True
        Me.Cetiri11.Location = New System.Drawing.Point(48, 23)
        Me.Cetiri11.Name = "Cetiri11"
        Me.Cetiri11.Size = New System.Drawing.Size(110, 13)
        Me.Cetiri11.TabIndex = 1
        Me.Cetiri11.Text = "Gornji Siroki Elementi"
        '
        'Cetiri1
        '
        Me.Cetiri1.Image = CType(resources.GetObject("Cetiri1.Image"), System.Drawing.Image)
        Me.Cetiri1.Location = New System.Drawing.Point(8, 14)
        Me.Cetiri1.Name = "Cetiri1"
        Me.Cetiri1.Size = New System.Drawing.Size(32, 32)
        Me.Cetiri1.TabIndex = 0
        Me.Cetiri1.TabStop = False
        '
        'Tri
        '
        Me.Tri.Controls.Add(Me.Tri11)
        Me.Tri.Controls.Add(Me.Tri1)
        Me.Tri.Dock = System.Windows.Forms.DockStyle.Top
        Me.Tri.Location = New System.Drawing.Point(0, 180)
        Me.Tri.Name = "Tri"
        Me.Tri.Size = New System.Drawing.Size(180, 60)
        Me.Tri.TabIndex = 3
        '
        'Tri11
        '
        Me.Tri11.AutoSize = True
        Me.Tri11.Location = New System.Drawing.Point(48, 23)
        Me.Tri11.Name = "Tri11"
        Me.Tri11.Size = New System.Drawing.Size(110, 13)
        Me.Tri11.TabIndex = 1
        Me.Tri11.Text = "Gornji Uski Elementi"
        '
        'Tri1
        '
        Me.Tri1.Image = CType(resources.GetObject("Tri1.Image"), System.Drawing.Image)
        Me.Tri1.Location = New System.Drawing.Point(8, 14)
        Me.Tri1.Name = "Tri1"
        Me.Tri1.Size = New System.Drawing.Size(32, 32)
        Me.Tri1.TabIndex = 0
        Me.Tri1.TabStop = False
        '
        'Dva
        '
        Me.Dva.Controls.Add(Me.Dva11)
        Me.Dva.Controls.Add(Me.Dva1)
        Me.Dva.Dock = System.Windows.Forms.DockStyle.Top
        Me.Dva.Location = New System.Drawing.Point(0, 120)
        Me.Dva.Name = "Dva"
        Me.Dva.Size = New System.Drawing.Size(180, 60)
        Me.Dva.TabIndex = 2
        '
        'Dva11
        '
        Me.Dva11.AutoSize = True
        Me.Dva11.Location = New System.Drawing.Point(48, 23)
        Me.Dva11.Name = "Dva11"
        Me.Dva11.Size = New System.Drawing.Size(110, 13)
        Me.Dva11.TabIndex = 1
        Me.Dva11.Text = "Donji Siroki Elementi"
        '
        'Dva1
        '
        Me.Dva1.Image = CType(resources.GetObject("Dva1.Image"), System.Drawing.Image)
        Me.Dva1.Location = New System.Drawing.Point(8, 14)
        Me.Dva1.Name = "Dva1"
        Me.Dva1.Size = New System.Drawing.Size(32, 32)
        Me.Dva1.TabIndex = 0
        Me.Dva1.TabStop = False
        '
        'Jedan
        '
        Me.Jedan.Controls.Add(Me.Jedan11)
        Me.Jedan.Controls.Add(Me.Jedan1)
        Me.Jedan.Dock = System.Windows.Forms.DockStyle.Top
        Me.Jedan.Location = New System.Drawing.Point(0, 60)
        Me.Jedan.Name = "Jedan"
        Me.Jedan.Size = New System.Drawing.Size(180, 60)
        Me.Jedan.TabIndex = 1
        '
        'Jedan11
        '
        Me.Jedan11.AutoSize = True
        Me.Jedan11.Location = New System.Drawing.Point(48, 23)
        Me.Jedan11.Name = "Jedan11"
        Me.Jedan11.Size = New System.Drawing.Size(110, 13)
        Me.Jedan11.TabIndex = 1
        Me.Jedan11.Text = "Donji Uski Elementi"
        '
        'Jedan1
        '
        Me.Jedan1.Image = CType(resources.GetObject("Jedan1.Image"), System.Drawing.Image)
        Me.Jedan1.Location = New System.Drawing.Point(8, 14)
        Me.Jedan1.Name = "Jedan1"
        Me.Jedan1.Size = New System.Drawing.Size(32, 32)
        Me.Jedan1.TabIndex = 0
        Me.Jedan1.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(180, 60)
        Me.Panel6.TabIndex = 9
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.TabControl1)
        Me.Panel8.Location = New System.Drawing.Point(180, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(256, 591)
        Me.Panel8.TabIndex = 1
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(-2, -23)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(260, 614)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.PictureBox27)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.PictureBox24)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(252, 588)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Donji uski"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(114, 30)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Donji Element sa jednim vratima"
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox27.TabIndex = 2
        Me.PictureBox27.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(130, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 30)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Donji Element sa fiokom i vratima"
        '
        'PictureBox24
        '
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox24.TabIndex = 4
        Me.PictureBox24.TabStop = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 260)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 30)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Donji Element sa dve fioke"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(130, 153)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(130, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 30)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Donji Element sa tri fioke"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 298)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 405)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 30)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Donji Element sa cetiri fioke"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.PictureBox5)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.PictureBox6)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(252, 588)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Donji siroki"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 10
        Me.PictureBox5.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(114, 30)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Donji Element sa dvoja vrata/Sudoper"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 12
        Me.PictureBox6.TabStop = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(130, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 30)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Donji Element sa fiokom i dvoja vrata"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox7.TabIndex = 14
        Me.PictureBox7.TabStop = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(114, 30)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "Donji Element sa dve fioke i dvoja vrata"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.PictureBox9)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.PictureBox28)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.PictureBox29)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.PictureBox30)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.PictureBox23)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(252, 588)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Viseci uski"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 16
        Me.PictureBox9.TabStop = False
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(114, 30)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Viseci Element sa jednim vratima"
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox28.TabIndex = 18
        Me.PictureBox28.TabStop = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(130, 115)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(114, 30)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Viseci Element sa jednim vratima i ladicom"
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox29.TabIndex = 20
        Me.PictureBox29.TabStop = False
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 260)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(114, 30)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Viseci Element sa jednim vratima i otvorenom policom"
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(130, 153)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox30.TabIndex = 22
        Me.PictureBox30.TabStop = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(130, 260)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(114, 30)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Viseci Element bez vrata sa policama"
        '
        'PictureBox23
        '
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(8, 298)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox23.TabIndex = 24
        Me.PictureBox23.TabStop = False
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 405)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(114, 30)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Viseci Element sa jednim vratima"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.PictureBox8)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.PictureBox31)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.PictureBox32)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.PictureBox33)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.PictureBox34)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(252, 588)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Viseci siroki"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 26
        Me.PictureBox8.TabStop = False
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 115)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 30)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Viseci Element sa dvoja vrata"
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox31.TabIndex = 28
        Me.PictureBox31.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(130, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(114, 30)
        Me.Label18.TabIndex = 29
        Me.Label18.Text = "Viseci Element sa dvoja vrata i ladicom"
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox32.TabIndex = 30
        Me.PictureBox32.TabStop = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 260)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(114, 30)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "Viseci Element sa dvoja vrata i otvorenom policom"
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(130, 153)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox33.TabIndex = 32
        Me.PictureBox33.TabStop = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(130, 260)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(114, 30)
        Me.Label20.TabIndex = 33
        Me.Label20.Text = "Viseci Element bez vrata sa policama"
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(8, 298)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox34.TabIndex = 34
        Me.PictureBox34.TabStop = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 405)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(114, 30)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "Viseci Element sa dvoja vrata"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.PictureBox35)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.PictureBox44)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.PictureBox37)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(252, 588)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Ugradni"
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox35.TabIndex = 36
        Me.PictureBox35.TabStop = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 115)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(114, 30)
        Me.Label35.TabIndex = 37
        Me.Label35.Text = "Viseci Element podgradni Aspirator"
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox44.TabIndex = 38
        Me.PictureBox44.TabStop = False
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(130, 115)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(114, 30)
        Me.Label36.TabIndex = 39
        Me.Label36.Text = "Donji Element sa Ugradnom Rernom"
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox37.TabIndex = 40
        Me.PictureBox37.TabStop = False
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 260)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(114, 30)
        Me.Label37.TabIndex = 41
        Me.Label37.Text = "Donji Element Sudomasina"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.PictureBox38)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.PictureBox39)
        Me.TabPage6.Controls.Add(Me.Label32)
        Me.TabPage6.Controls.Add(Me.PictureBox40)
        Me.TabPage6.Controls.Add(Me.Label33)
        Me.TabPage6.Controls.Add(Me.PictureBox41)
        Me.TabPage6.Controls.Add(Me.Label34)
        Me.TabPage6.Controls.Add(Me.PictureBox49)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.PictureBox50)
        Me.TabPage6.Controls.Add(Me.Label39)
        Me.TabPage6.Controls.Add(Me.PictureBox51)
        Me.TabPage6.Controls.Add(Me.Label40)
        Me.TabPage6.Controls.Add(Me.PictureBox52)
        Me.TabPage6.Controls.Add(Me.Label41)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(252, 588)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Ugaoni"
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox38.TabIndex = 42
        Me.PictureBox38.TabStop = False
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 115)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(114, 30)
        Me.Label31.TabIndex = 43
        Me.Label31.Text = "Donji Ugaoni Element 90 stepeni"
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox39.TabIndex = 44
        Me.PictureBox39.TabStop = False
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(130, 115)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(114, 30)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "Donji Ugaoni Element 90 stepeni"
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox40.TabIndex = 46
        Me.PictureBox40.TabStop = False
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 260)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(114, 30)
        Me.Label33.TabIndex = 47
        Me.Label33.Text = "Donji Ugaoni Element"
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(130, 153)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox41.TabIndex = 48
        Me.PictureBox41.TabStop = False
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(130, 260)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(114, 30)
        Me.Label34.TabIndex = 49
        Me.Label34.Text = "Donji Ugaoni Element"
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(8, 298)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox49.TabIndex = 50
        Me.PictureBox49.TabStop = False
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 405)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(114, 30)
        Me.Label38.TabIndex = 51
        Me.Label38.Text = "Viseci Ugaoni Element 90 stepeni"
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.Location = New System.Drawing.Point(130, 298)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox50.TabIndex = 52
        Me.PictureBox50.TabStop = False
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(130, 405)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(114, 30)
        Me.Label39.TabIndex = 53
        Me.Label39.Text = "Viseci Ugaoni Element 90 stepeni"
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(8, 443)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox51.TabIndex = 54
        Me.PictureBox51.TabStop = False
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 550)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(114, 30)
        Me.Label40.TabIndex = 55
        Me.Label40.Text = "Viseci Ugaoni Element"
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(130, 443)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox52.TabIndex = 56
        Me.PictureBox52.TabStop = False
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(130, 550)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(114, 30)
        Me.Label41.TabIndex = 57
        Me.Label41.Text = "Viseci Ugaoni Element"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.PictureBox19)
        Me.TabPage7.Controls.Add(Me.Label22)
        Me.TabPage7.Controls.Add(Me.PictureBox20)
        Me.TabPage7.Controls.Add(Me.Label23)
        Me.TabPage7.Controls.Add(Me.PictureBox22)
        Me.TabPage7.Controls.Add(Me.Label24)
        Me.TabPage7.Controls.Add(Me.PictureBox21)
        Me.TabPage7.Controls.Add(Me.Label25)
        Me.TabPage7.Controls.Add(Me.PictureBox48)
        Me.TabPage7.Controls.Add(Me.Label26)
        Me.TabPage7.Controls.Add(Me.PictureBox36)
        Me.TabPage7.Controls.Add(Me.Label27)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(252, 588)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Visoki"
        '
        'PictureBox19
        '
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox19.TabIndex = 58
        Me.PictureBox19.TabStop = False
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 115)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(114, 30)
        Me.Label22.TabIndex = 59
        Me.Label22.Text = "Vertikalni Element sa Ugradnom Rernom i Mikrotalasnom"
        '
        'PictureBox20
        '
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox20.TabIndex = 60
        Me.PictureBox20.TabStop = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(130, 115)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(114, 30)
        Me.Label23.TabIndex = 61
        Me.Label23.Text = "Vertikalni Element sa Ugradnom Rernom"
        '
        'PictureBox22
        '
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox22.TabIndex = 62
        Me.PictureBox22.TabStop = False
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(8, 260)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(114, 30)
        Me.Label24.TabIndex = 63
        Me.Label24.Text = "Vertikalni Element Klasicni Ugradni Frizider"
        '
        'PictureBox21
        '
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(130, 153)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox21.TabIndex = 64
        Me.PictureBox21.TabStop = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(130, 260)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(114, 30)
        Me.Label25.TabIndex = 65
        Me.Label25.Text = "Vertikalni Element sa policama"
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(8, 298)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox48.TabIndex = 66
        Me.PictureBox48.TabStop = False
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 405)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(114, 30)
        Me.Label26.TabIndex = 67
        Me.Label26.Text = "Vertikalni Element sa dvoja vrata"
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(130, 298)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox36.TabIndex = 68
        Me.PictureBox36.TabStop = False
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(130, 405)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(114, 30)
        Me.Label27.TabIndex = 69
        Me.Label27.Text = "Vertikalni Element Ugradni Frizider"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.PictureBox45)
        Me.TabPage8.Controls.Add(Me.Label28)
        Me.TabPage8.Controls.Add(Me.PictureBox46)
        Me.TabPage8.Controls.Add(Me.Label29)
        Me.TabPage8.Controls.Add(Me.PictureBox47)
        Me.TabPage8.Controls.Add(Me.Label30)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(252, 588)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Elektricni uredjaji"
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox45.TabIndex = 70
        Me.PictureBox45.TabStop = False
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 115)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(114, 30)
        Me.Label28.TabIndex = 71
        Me.Label28.Text = "Frizider"
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(130, 8)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox46.TabIndex = 72
        Me.PictureBox46.TabStop = False
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(130, 115)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(114, 30)
        Me.Label29.TabIndex = 73
        Me.Label29.Text = "Sporet"
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(8, 153)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(114, 105)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox47.TabIndex = 74
        Me.PictureBox47.TabStop = False
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 260)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(114, 30)
        Me.Label30.TabIndex = 75
        Me.Label30.Text = "Sudomasina"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Location = New System.Drawing.Point(440, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(714, 40)
        Me.Panel2.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.Button1)
        Me.Panel4.Location = New System.Drawing.Point(346, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(363, 40)
        Me.Panel4.TabIndex = 0
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(3, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(117, 32)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Sacuvaj"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(243, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 32)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Krojna Lista >>"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(3, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(117, 32)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "<< Dimenzije"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(123, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(117, 32)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Sacuvaj sliku"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(170, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(170, 21)
        Me.ComboBox1.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 16)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Donji Uski Elementi"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "0"
        Me.Label2.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(150, 20)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(13, 13)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "1"
        Me.Label42.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Tabkuhinja)
        Me.TabControl2.Location = New System.Drawing.Point(440, 40)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(715, 548)
        Me.TabControl2.TabIndex = 3
        '
        'Tabkuhinja
        '
        Me.Tabkuhinja.Controls.Add(Me.Panel1)
        Me.Tabkuhinja.AutoScroll = True
        Me.Tabkuhinja.BackColor = System.Drawing.Color.White
        Me.Tabkuhinja.Location = New System.Drawing.Point(4, 22)
        Me.Tabkuhinja.Name = "Tabkuhinja"
        Me.Tabkuhinja.Size = New System.Drawing.Size(707, 522)
        Me.Tabkuhinja.TabIndex = 0
        Me.Tabkuhinja.Text = "Kuhinja"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox10)
        Me.Panel1.Controls.Add(Me.PictureBox11)
        Me.Panel1.Controls.Add(Me.PictureBox12)
        Me.Panel1.Controls.Add(Me.PictureBox17)
        Me.Panel1.Controls.Add(Me.PictureBox26)
        Me.Panel1.Controls.Add(Me.PictureBox43)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.PictureBox16)
        Me.Panel1.Controls.Add(Me.PictureBox18)
        Me.Panel1.Controls.Add(Me.PictureBox25)
        Me.Panel1.Controls.Add(Me.PictureBox42)
        Me.Panel1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Panel1.Location = New System.Drawing.Point(1, 35)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(705, 452)
        Me.Panel1.TabIndex = 0
        '
        'PictureBox4
        '
        Me.PictureBox4.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox4.Location = New System.Drawing.Point(5, 254)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 76
        Me.PictureBox4.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox10.Location = New System.Drawing.Point(105, 254)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 77
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox11.Location = New System.Drawing.Point(205, 254)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 78
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox12.Location = New System.Drawing.Point(305, 254)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 79
        Me.PictureBox12.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox17.Location = New System.Drawing.Point(405, 254)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 80
        Me.PictureBox17.TabStop = False
        '
        'PictureBox26
        '
        Me.PictureBox26.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox26.Location = New System.Drawing.Point(505, 254)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 81
        Me.PictureBox26.TabStop = False
        '
        'PictureBox43
        '
        Me.PictureBox43.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox43.Location = New System.Drawing.Point(605, 254)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox43.TabIndex = 82
        Me.PictureBox43.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox13.Location = New System.Drawing.Point(5, 1)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 83
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox14.Location = New System.Drawing.Point(105, 1)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 84
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox15.Location = New System.Drawing.Point(205, 1)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 85
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox16.Location = New System.Drawing.Point(305, 1)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 86
        Me.PictureBox16.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox18.Location = New System.Drawing.Point(405, 1)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 87
        Me.PictureBox18.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox25.Location = New System.Drawing.Point(505, 1)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 88
        Me.PictureBox25.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.ContextMenuStrip = Me.ContextMenuStrip2
        Me.PictureBox42.Location = New System.Drawing.Point(605, 1)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(100, 197)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox42.TabIndex = 89
        Me.PictureBox42.TabStop = False
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ObrisiIzabraniModelToolStripMenuItem, Me.OcistiSveToolStripMenuItem, Me.Obrisi2DPrikazToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(214, 70)
        '
        'ObrisiIzabraniModelToolStripMenuItem
        '
        Me.ObrisiIzabraniModelToolStripMenuItem.Enabled = False
        Me.ObrisiIzabraniModelToolStripMenuItem.Name = "ObrisiIzabraniModelToolStripMenuItem"
        Me.ObrisiIzabraniModelToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.ObrisiIzabraniModelToolStripMenuItem.Text = "Obrisi izabrani Element"
        '
        'OcistiSveToolStripMenuItem
        '
        Me.OcistiSveToolStripMenuItem.Name = "OcistiSveToolStripMenuItem"
        Me.OcistiSveToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.OcistiSveToolStripMenuItem.Text = "Ocisti sve"
        '
        'Obrisi2DPrikazToolStripMenuItem
        '
        Me.Obrisi2DPrikazToolStripMenuItem.Name = "Obrisi2DPrikazToolStripMenuItem"
        Me.Obrisi2DPrikazToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.Obrisi2DPrikazToolStripMenuItem.Text = "Obrisi 2D prikaz Kuhinje"
        '
        'prevucislika
        '
        Me.prevucislika.Image = CType(resources.GetObject("prevucislika.Image"), System.Drawing.Image)
        Me.prevucislika.Location = New System.Drawing.Point(440, 40)
        Me.prevucislika.Name = "prevucislika"
        Me.prevucislika.Size = New System.Drawing.Size(100, 195)
        Me.prevucislika.TabIndex = 90
        Me.prevucislika.TabStop = False
        Me.prevucislika.Visible = False
        '
        'Form5
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1164, 601)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.prevucislika)
        Me.Name = "Form5"
        Me.Text = "2D Prikaz Kuhinje"
        Me.Panel5.ResumeLayout(False)
        Me.Osam.ResumeLayout(False)
        Me.Osam.PerformLayout()
        CType(Me.Osam1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sedam.ResumeLayout(False)
        Me.Sedam.PerformLayout()
        CType(Me.Sedam1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sest.ResumeLayout(False)
        Me.Sest.PerformLayout()
        CType(Me.Sest1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Pet.ResumeLayout(False)
        Me.Pet.PerformLayout()
        CType(Me.Pet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Cetiri.ResumeLayout(False)
        Me.Cetiri.PerformLayout()
        CType(Me.Cetiri1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tri.ResumeLayout(False)
        Me.Tri.PerformLayout()
        CType(Me.Tri1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Dva.ResumeLayout(False)
        Me.Dva.PerformLayout()
        CType(Me.Dva1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Jedan.ResumeLayout(False)
        Me.Jedan.PerformLayout()
        CType(Me.Jedan1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.Tabkuhinja.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.prevucislika, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ObrisiIzabraniModelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Osam As System.Windows.Forms.Panel
    Friend WithEvents Osam11 As System.Windows.Forms.Label
    Friend WithEvents Osam1 As System.Windows.Forms.PictureBox
    Friend WithEvents Sedam As System.Windows.Forms.Panel
    Friend WithEvents Sedam11 As System.Windows.Forms.Label
    Friend WithEvents Sedam1 As System.Windows.Forms.PictureBox
    Friend WithEvents Sest As System.Windows.Forms.Panel
    Friend WithEvents Sest11 As System.Windows.Forms.Label
    Friend WithEvents Sest1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pet As System.Windows.Forms.Panel
    Friend WithEvents Pet11 As System.Windows.Forms.Label
    Friend WithEvents Pet1 As System.Windows.Forms.PictureBox
    Friend WithEvents Cetiri As System.Windows.Forms.Panel
    Friend WithEvents Cetiri11 As System.Windows.Forms.Label
    Friend WithEvents Cetiri1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tri As System.Windows.Forms.Panel
    Friend WithEvents Tri11 As System.Windows.Forms.Label
    Friend WithEvents Tri1 As System.Windows.Forms.PictureBox
    Friend WithEvents Dva As System.Windows.Forms.Panel
    Friend WithEvents Dva11 As System.Windows.Forms.Label
    Friend WithEvents Dva1 As System.Windows.Forms.PictureBox
    Friend WithEvents Jedan As System.Windows.Forms.Panel
    Friend WithEvents Jedan11 As System.Windows.Forms.Label
    Friend WithEvents Jedan1 As System.Windows.Forms.PictureBox
End Class
