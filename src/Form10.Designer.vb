<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form10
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form10))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.kant = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.minus1 = New System.Windows.Forms.Button()
        Me.plus1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.minus2 = New System.Windows.Forms.Button()
        Me.plus2 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.minus3 = New System.Windows.Forms.Button()
        Me.plus3 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.Materijal = New System.Windows.Forms.ColumnHeader()
        Me.Povrsina = New System.Windows.Forms.ColumnHeader()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DodajStavkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IzmeniStavkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrisiStavkuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SacuvajToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StampajToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObrisiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrikaziPodatkeUExceluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SacuvajKaocsvToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.Panel11.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Unesite dimenzije Kuhinjskog Elementa"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.PictureBox1)
        Me.Panel11.Controls.Add(Me.PictureBox3)
        Me.Panel11.Controls.Add(Me.RadioButton1)
        Me.Panel11.Controls.Add(Me.RadioButton2)
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Location = New System.Drawing.Point(5, 30)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(280, 510)
        Me.Panel11.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Panel23)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.TextBox1)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.TextBox2)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.TextBox3)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.TextBox4)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.ComboBox1)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Controls.Add(Me.ComboBox2)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.ComboBox3)
        Me.Panel5.Controls.Add(Me.TextBox18)
        Me.Panel5.Controls.Add(Me.Button10)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.ComboBox4)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.ComboBox5)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.ComboBox14)
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.ComboBox8)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.kant)
        Me.Panel5.Controls.Add(Me.Button4)
        Me.Panel5.Controls.Add(Me.Button2)
        Me.Panel5.Controls.Add(Me.Button3)
        Me.Panel5.Controls.Add(Me.Button7)
        Me.Panel5.Location = New System.Drawing.Point(290, 30)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(275, 510)
        Me.Panel5.TabIndex = 1
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label21)
        Me.Panel15.Controls.Add(Me.TextBox10)
        Me.Panel15.Controls.Add(Me.Label24)
        Me.Panel15.Controls.Add(Me.TextBox11)
        Me.Panel15.Controls.Add(Me.Label25)
        Me.Panel15.Controls.Add(Me.TextBox12)
        Me.Panel15.Controls.Add(Me.Label26)
        Me.Panel15.Controls.Add(Me.TextBox13)
        Me.Panel15.Controls.Add(Me.Label28)
        Me.Panel15.Controls.Add(Me.TextBox14)
        Me.Panel15.Controls.Add(Me.Label29)
        Me.Panel15.Controls.Add(Me.TextBox15)
        Me.Panel15.Controls.Add(Me.Label30)
        Me.Panel15.Controls.Add(Me.TextBox16)
        Me.Panel15.Controls.Add(Me.Label31)
        Me.Panel15.Controls.Add(Me.TextBox17)
        Me.Panel15.Controls.Add(Me.CheckBox13)
        Me.Panel15.Controls.Add(Me.Label33)
        Me.Panel15.Controls.Add(Me.PictureBox2)
        Me.Panel15.Controls.Add(Me.Button1)
        Me.Panel15.Location = New System.Drawing.Point(290, 30)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(275, 510)
        Me.Panel15.TabIndex = 2
        Me.Panel15.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(570, 30)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(320, 510)
        Me.TabControl1.TabIndex = 3
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(40, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(64, 64)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(5, 480)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(120, 480)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Visible = False
        '
        'Panel23
        '
        Me.Panel23.Controls.Add(Me.Panel20)
        Me.Panel23.Controls.Add(Me.Panel19)
        Me.Panel23.Controls.Add(Me.Panel12)
        Me.Panel23.Location = New System.Drawing.Point(0, 132)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(275, 340)
        Me.Panel23.TabIndex = 0
        Me.Panel23.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Sirina Elementa (cm)"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(188, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(224, 6)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "/"
        Me.Label34.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(231, 3)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(35, 20)
        Me.TextBox19.TabIndex = 2
        Me.TextBox19.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Visina Elementa (cm)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(188, 29)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(78, 20)
        Me.TextBox2.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 58)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Dubina Elementa (cm)"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(188, 55)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(78, 20)
        Me.TextBox3.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 84)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Visina Cokle (cm)"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(188, 81)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(78, 20)
        Me.TextBox4.TabIndex = 5
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(250, 80)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(17, 22)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "?"
        Me.Button6.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 110)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Debljina Materijala (cm)"
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"1.6", "1.8"})
        Me.ComboBox1.Location = New System.Drawing.Point(188, 107)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox1.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Debljina Radne Ploce (cm)"
        '
        'ComboBox2
        '
        Me.ComboBox2.Items.AddRange(New Object() {"2.8", "3.8"})
        Me.ComboBox2.Location = New System.Drawing.Point(188, 137)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox2.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Broj Vrata (kom)"
        '
        'ComboBox3
        '
        Me.ComboBox3.Location = New System.Drawing.Point(188, 163)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox3.TabIndex = 9
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(188, 163)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(60, 20)
        Me.TextBox18.TabIndex = 10
        Me.TextBox18.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(250, 162)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(17, 22)
        Me.Button10.TabIndex = 11
        Me.Button10.Text = "?"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Broj Polica (kom)"
        '
        'ComboBox4
        '
        Me.ComboBox4.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox4.Location = New System.Drawing.Point(188, 189)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox4.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Broj Pregrada (kom)"
        '
        'ComboBox5
        '
        Me.ComboBox5.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.ComboBox5.Location = New System.Drawing.Point(188, 215)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox5.TabIndex = 13
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 244)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Vrsta Vrata"
        '
        'ComboBox14
        '
        Me.ComboBox14.Items.AddRange(New Object() {"Prepusten", "Upusten"})
        Me.ComboBox14.Location = New System.Drawing.Point(188, 241)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox14.TabIndex = 14
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(5, 270)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "Broj Nosaca (kom)"
        Me.Label35.Visible = False
        '
        'ComboBox8
        '
        Me.ComboBox8.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox8.Location = New System.Drawing.Point(188, 267)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox8.TabIndex = 15
        Me.ComboBox8.Visible = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.ComboBox6)
        Me.Panel8.Controls.Add(Me.Label15)
        Me.Panel8.Controls.Add(Me.ComboBox7)
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Controls.Add(Me.TextBox5)
        Me.Panel8.Controls.Add(Me.minus1)
        Me.Panel8.Controls.Add(Me.plus1)
        Me.Panel8.Controls.Add(Me.Label17)
        Me.Panel8.Controls.Add(Me.TextBox6)
        Me.Panel8.Controls.Add(Me.minus2)
        Me.Panel8.Controls.Add(Me.plus2)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.TextBox7)
        Me.Panel8.Controls.Add(Me.minus3)
        Me.Panel8.Controls.Add(Me.plus3)
        Me.Panel8.Controls.Add(Me.Label19)
        Me.Panel8.Controls.Add(Me.TextBox8)
        Me.Panel8.Controls.Add(Me.Label20)
        Me.Panel8.Controls.Add(Me.TextBox9)
        Me.Panel8.Location = New System.Drawing.Point(5, 293)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(265, 183)
        Me.Panel8.TabIndex = 16
        '
        'kant
        '
        Me.kant.AutoSize = True
        Me.kant.Location = New System.Drawing.Point(240, 486)
        Me.kant.Name = "kant"
        Me.kant.Text = "0"
        Me.kant.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(5, 481)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 23)
        Me.Button4.TabIndex = 17
        Me.Button4.Text = "Dezeni >>"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(72, 481)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(64, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "Sacuvaj"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(139, 481)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(64, 23)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Stampaj"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(206, 481)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 23)
        Me.Button7.TabIndex = 20
        Me.Button7.Text = "Obrisi"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(0, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Broj Fioka (kom)"
        '
        'ComboBox6
        '
        Me.ComboBox6.Items.AddRange(New Object() {"0", "1", "2", "3", "4"})
        Me.ComboBox6.Location = New System.Drawing.Point(183, 4)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox6.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(0, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Vrsta Klizaca"
        '
        'ComboBox7
        '
        Me.ComboBox7.Items.AddRange(New Object() {"Teleskop", "Klasicni"})
        Me.ComboBox7.Location = New System.Drawing.Point(183, 30)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox7.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(0, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Visina Fioke I (cm)"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(183, 56)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(78, 20)
        Me.TextBox5.TabIndex = 2
        '
        'minus1
        '
        Me.minus1.Location = New System.Drawing.Point(183, 56)
        Me.minus1.Name = "minus1"
        Me.minus1.Size = New System.Drawing.Size(17, 20)
        Me.minus1.TabIndex = 3
        Me.minus1.Text = "-"
        Me.minus1.Visible = False
        '
        'plus1
        '
        Me.plus1.Location = New System.Drawing.Point(244, 56)
        Me.plus1.Name = "plus1"
        Me.plus1.Size = New System.Drawing.Size(17, 20)
        Me.plus1.TabIndex = 4
        Me.plus1.Text = "+"
        Me.plus1.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(0, 85)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Visina Fioke II (cm)"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(183, 82)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(78, 20)
        Me.TextBox6.TabIndex = 5
        '
        'minus2
        '
        Me.minus2.Location = New System.Drawing.Point(183, 82)
        Me.minus2.Name = "minus2"
        Me.minus2.Size = New System.Drawing.Size(17, 20)
        Me.minus2.TabIndex = 6
        Me.minus2.Text = "-"
        Me.minus2.Visible = False
        '
        'plus2
        '
        Me.plus2.Location = New System.Drawing.Point(244, 82)
        Me.plus2.Name = "plus2"
        Me.plus2.Size = New System.Drawing.Size(17, 20)
        Me.plus2.TabIndex = 7
        Me.plus2.Text = "+"
        Me.plus2.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(0, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Visina Fioke III (cm)"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(183, 108)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(78, 20)
        Me.TextBox7.TabIndex = 8
        '
        'minus3
        '
        Me.minus3.Location = New System.Drawing.Point(183, 108)
        Me.minus3.Name = "minus3"
        Me.minus3.Size = New System.Drawing.Size(17, 20)
        Me.minus3.TabIndex = 9
        Me.minus3.Text = "-"
        Me.minus3.Visible = False
        '
        'plus3
        '
        Me.plus3.Location = New System.Drawing.Point(244, 108)
        Me.plus3.Name = "plus3"
        Me.plus3.Size = New System.Drawing.Size(17, 20)
        Me.plus3.TabIndex = 10
        Me.plus3.Text = "+"
        Me.plus3.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(0, 137)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Visina Fioke IV (cm)"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(183, 134)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(78, 20)
        Me.TextBox8.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(0, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Duzina Klizaca (cm)"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(183, 160)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(78, 20)
        Me.TextBox9.TabIndex = 12
        '
        'Panel20
        '
        Me.Panel20.Controls.Add(Me.Label40)
        Me.Panel20.Controls.Add(Me.ComboBox10)
        Me.Panel20.Controls.Add(Me.Label51)
        Me.Panel20.Controls.Add(Me.ComboBox11)
        Me.Panel20.Controls.Add(Me.Label54)
        Me.Panel20.Controls.Add(Me.ComboBox13)
        Me.Panel20.Controls.Add(Me.Label36)
        Me.Panel20.Controls.Add(Me.ComboBox15)
        Me.Panel20.Controls.Add(Me.Button8)
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(0, 135)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(275, 79)
        Me.Panel20.TabIndex = 0
        '
        'Panel19
        '
        Me.Panel19.Controls.Add(Me.Label48)
        Me.Panel19.Controls.Add(Me.TextBox20)
        Me.Panel19.Controls.Add(Me.Label49)
        Me.Panel19.Controls.Add(Me.TextBox21)
        Me.Panel19.Controls.Add(Me.TextBox22)
        Me.Panel19.Controls.Add(Me.Label53)
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(0, 55)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(275, 80)
        Me.Panel19.TabIndex = 1
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label38)
        Me.Panel12.Controls.Add(Me.ComboBox9)
        Me.Panel12.Controls.Add(Me.Label39)
        Me.Panel12.Controls.Add(Me.ComboBox12)
        Me.Panel12.Controls.Add(Me.Button9)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(275, 55)
        Me.Panel12.TabIndex = 2
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(5, 6)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Vrsta Elementa"
        '
        'ComboBox9
        '
        Me.ComboBox9.Location = New System.Drawing.Point(100, 3)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(166, 21)
        Me.ComboBox9.TabIndex = 0
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(5, 32)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Broj Vrata (kom)"
        '
        'ComboBox12
        '
        Me.ComboBox12.Location = New System.Drawing.Point(188, 29)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox12.TabIndex = 1
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(250, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(17, 22)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "?"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(5, 6)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "Visina Donjeg dela od poda (cm)"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(188, 3)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(78, 20)
        Me.TextBox20.TabIndex = 0
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(5, 32)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Visina Srednjeg dela (cm)"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(188, 29)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(78, 20)
        Me.TextBox21.TabIndex = 1
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(5, 58)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(188, 55)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(78, 20)
        Me.TextBox22.TabIndex = 2
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(7, 5)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "Broj Polica (kom)"
        '
        'ComboBox10
        '
        Me.ComboBox10.Location = New System.Drawing.Point(188, 2)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox10.TabIndex = 0
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 32)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "Broj Polica Gornjeg dela (kom)"
        Me.Label51.Visible = False
        '
        'ComboBox11
        '
        Me.ComboBox11.Location = New System.Drawing.Point(188, 29)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox11.TabIndex = 1
        Me.ComboBox11.Visible = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(7, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "Vrsta Vrata"
        '
        'ComboBox13
        '
        Me.ComboBox13.Location = New System.Drawing.Point(188, 29)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(78, 21)
        Me.ComboBox13.TabIndex = 2
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(7, 59)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Dodatni Otvor"
        '
        'ComboBox15
        '
        Me.ComboBox15.Location = New System.Drawing.Point(188, 56)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox15.TabIndex = 3
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(252, 56)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(17, 22)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "?"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(5, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Dezen Elementa"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(150, 3)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(116, 20)
        Me.TextBox10.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(5, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Leva Vrata"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(150, 35)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(116, 20)
        Me.TextBox11.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(5, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Desna Vrata"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(150, 61)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(116, 20)
        Me.TextBox12.TabIndex = 2
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(5, 90)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Gornja Vrata"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(150, 87)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(116, 20)
        Me.TextBox13.TabIndex = 3
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(5, 122)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Fioka I"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(150, 119)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(116, 20)
        Me.TextBox14.TabIndex = 4
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(5, 148)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Fioka II"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(150, 145)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(116, 20)
        Me.TextBox15.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(5, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Fioka III"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(150, 171)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(116, 20)
        Me.TextBox16.TabIndex = 6
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(5, 200)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Fioka IV"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(150, 197)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(116, 20)
        Me.TextBox17.TabIndex = 7
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(5, 224)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 8
        Me.CheckBox13.Text = "CheckBox13"
        Me.CheckBox13.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(5, 247)
        Me.Label33.Name = "Label33"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(5, 270)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(5, 481)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Potvrdi"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.ListView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(312, 484)
        Me.TabPage1.Text = "Krojna Lista"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.ListView2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(312, 484)
        Me.TabPage2.Text = "Materijal"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Krojna Lista"
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.ListView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(3, 25)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(306, 456)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Materijal za Kuhinju"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(250, 6)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "cm/cm²"
        '
        'ListView2
        '
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Materijal, Me.Povrsina})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.GridLines = True
        Me.ListView2.HideSelection = False
        Me.ListView2.Location = New System.Drawing.Point(3, 25)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(306, 456)
        Me.ListView2.TabIndex = 0
        Me.ListView2.UseCompatibleStateImageBehavior = False
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Dimenzije (cm)"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Kom"
        Me.ColumnHeader2.Width = 35
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Materijal"
        Me.ColumnHeader3.Width = 60
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Dezen"
        Me.ColumnHeader4.Width = 60
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "D Kant 0,4"
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "D Kant 2/22"
        Me.ColumnHeader6.Width = 70
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "D Kant 2/42"
        Me.ColumnHeader7.Width = 70
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "K Kant 0,4"
        Me.ColumnHeader8.Width = 70
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "K Kant 2/22"
        Me.ColumnHeader9.Width = 70
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "K Kant 2/42"
        Me.ColumnHeader10.Width = 70
        '
        'Materijal
        '
        Me.Materijal.Text = "Materijal"
        Me.Materijal.Width = 150
        '
        'Povrsina
        '
        Me.Povrsina.Text = "Dimenzije (cm/cm²)"
        Me.Povrsina.Width = 130
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DodajStavkuToolStripMenuItem, Me.IzmeniStavkuToolStripMenuItem, Me.ObrisiStavkuToolStripMenuItem, Me.ToolStripMenuItem2, Me.SacuvajToolStripMenuItem, Me.StampajToolStripMenuItem, Me.ObrisiToolStripMenuItem, Me.ToolStripMenuItem3, Me.PrikaziPodatkeUExceluToolStripMenuItem, Me.SacuvajKaocsvToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(211, 192)
        '
        'DodajStavkuToolStripMenuItem
        '
        Me.DodajStavkuToolStripMenuItem.Name = "DodajStavkuToolStripMenuItem"
        Me.DodajStavkuToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.DodajStavkuToolStripMenuItem.Text = "Dodaj Stavku"
        '
        'IzmeniStavkuToolStripMenuItem
        '
        Me.IzmeniStavkuToolStripMenuItem.Name = "IzmeniStavkuToolStripMenuItem"
        Me.IzmeniStavkuToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.IzmeniStavkuToolStripMenuItem.Text = "Izmeni Stavku"
        '
        'ObrisiStavkuToolStripMenuItem
        '
        Me.ObrisiStavkuToolStripMenuItem.Name = "ObrisiStavkuToolStripMenuItem"
        Me.ObrisiStavkuToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ObrisiStavkuToolStripMenuItem.Text = "Obrisi Stavku"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(207, 6)
        '
        'SacuvajToolStripMenuItem
        '
        Me.SacuvajToolStripMenuItem.Name = "SacuvajToolStripMenuItem"
        Me.SacuvajToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.SacuvajToolStripMenuItem.Text = "Sacuvaj..."
        '
        'StampajToolStripMenuItem
        '
        Me.StampajToolStripMenuItem.Name = "StampajToolStripMenuItem"
        Me.StampajToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.StampajToolStripMenuItem.Text = "Stampaj..."
        '
        'ObrisiToolStripMenuItem
        '
        Me.ObrisiToolStripMenuItem.Name = "ObrisiToolStripMenuItem"
        Me.ObrisiToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.ObrisiToolStripMenuItem.Text = "Obrisi"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(207, 6)
        '
        'PrikaziPodatkeUExceluToolStripMenuItem
        '
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Name = "PrikaziPodatkeUExceluToolStripMenuItem"
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.PrikaziPodatkeUExceluToolStripMenuItem.Text = "Prikazi podatke u Excel-u"
        '
        'SacuvajKaocsvToolStripMenuItem
        '
        Me.SacuvajKaocsvToolStripMenuItem.Name = "SacuvajKaocsvToolStripMenuItem"
        Me.SacuvajKaocsvToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.SacuvajKaocsvToolStripMenuItem.Text = "Sacuvaj kao .csv..."
        '
        'Timer1
        '
        Me.Timer1.Interval = 100
        '
        'Timer2
        '
        Me.Timer2.Interval = 100
        '
        'Timer3
        '
        Me.Timer3.Interval = 100
        '
        'Timer4
        '
        Me.Timer4.Interval = 100
        '
        'Timer5
        '
        Me.Timer5.Interval = 100
        '
        'Timer6
        '
        Me.Timer6.Interval = 100
        '
        'PrintDocument1
        '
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
        'Form10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(895, 545)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form10"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Krojna Lista - Pojedinacni element"
        Me.Panel11.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel5.PerformLayout()
        Me.Panel15.PerformLayout()
        Me.Panel8.PerformLayout()
        Me.Panel20.PerformLayout()
        Me.Panel19.PerformLayout()
        Me.Panel12.PerformLayout()
        Me.TabPage1.PerformLayout()
        Me.TabPage2.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
