<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Maska23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.kantfront = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.brojac = New System.Windows.Forms.Label()
        Me.Maska44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Maska9 = New System.Windows.Forms.PictureBox()
        Me.Maska8 = New System.Windows.Forms.PictureBox()
        Me.Maska7 = New System.Windows.Forms.PictureBox()
        Me.Maska6 = New System.Windows.Forms.PictureBox()
        Me.Maska5 = New System.Windows.Forms.PictureBox()
        Me.Maska4 = New System.Windows.Forms.PictureBox()
        Me.Maska3 = New System.Windows.Forms.PictureBox()
        Me.Maska2 = New System.Windows.Forms.PictureBox()
        Me.Maska1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.Maska14s = New System.Windows.Forms.PictureBox()
        Me.brojac1 = New System.Windows.Forms.Label()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Maska18 = New System.Windows.Forms.PictureBox()
        Me.Maska17 = New System.Windows.Forms.PictureBox()
        Me.Maska16 = New System.Windows.Forms.PictureBox()
        Me.Maska15 = New System.Windows.Forms.PictureBox()
        Me.Maska14 = New System.Windows.Forms.PictureBox()
        Me.Maska13 = New System.Windows.Forms.PictureBox()
        Me.Maska12 = New System.Windows.Forms.PictureBox()
        Me.Maska11 = New System.Windows.Forms.PictureBox()
        Me.Maska10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Maska21e = New System.Windows.Forms.PictureBox()
        Me.Maska21d = New System.Windows.Forms.PictureBox()
        Me.Maska21c = New System.Windows.Forms.PictureBox()
        Me.Maska20e = New System.Windows.Forms.PictureBox()
        Me.Maska20d = New System.Windows.Forms.PictureBox()
        Me.Maska20c = New System.Windows.Forms.PictureBox()
        Me.Maska19j = New System.Windows.Forms.PictureBox()
        Me.Maska19i = New System.Windows.Forms.PictureBox()
        Me.Maska19h = New System.Windows.Forms.PictureBox()
        Me.Maska19g = New System.Windows.Forms.PictureBox()
        Me.Maska19f = New System.Windows.Forms.PictureBox()
        Me.brojac4 = New System.Windows.Forms.Label()
        Me.Maska21b = New System.Windows.Forms.PictureBox()
        Me.Maska21a = New System.Windows.Forms.PictureBox()
        Me.PictureBox71 = New System.Windows.Forms.PictureBox()
        Me.PictureBox70 = New System.Windows.Forms.PictureBox()
        Me.PictureBox69 = New System.Windows.Forms.PictureBox()
        Me.PictureBox63 = New System.Windows.Forms.PictureBox()
        Me.PictureBox64 = New System.Windows.Forms.PictureBox()
        Me.PictureBox65 = New System.Windows.Forms.PictureBox()
        Me.PictureBox66 = New System.Windows.Forms.PictureBox()
        Me.PictureBox67 = New System.Windows.Forms.PictureBox()
        Me.PictureBox68 = New System.Windows.Forms.PictureBox()
        Me.Maska20b = New System.Windows.Forms.PictureBox()
        Me.Maska20a = New System.Windows.Forms.PictureBox()
        Me.PictureBox62 = New System.Windows.Forms.PictureBox()
        Me.PictureBox61 = New System.Windows.Forms.PictureBox()
        Me.brojac3 = New System.Windows.Forms.Label()
        Me.PictureBox60 = New System.Windows.Forms.PictureBox()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.PictureBox59 = New System.Windows.Forms.PictureBox()
        Me.Maska19d = New System.Windows.Forms.PictureBox()
        Me.Maska19c = New System.Windows.Forms.PictureBox()
        Me.Maska19b = New System.Windows.Forms.PictureBox()
        Me.Maska19a = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.brojac2 = New System.Windows.Forms.Label()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Maska21 = New System.Windows.Forms.PictureBox()
        Me.Maska20 = New System.Windows.Forms.PictureBox()
        Me.Maska19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Maska23 = New System.Windows.Forms.PictureBox()
        Me.Maska22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska14s, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Maska21e, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska21d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska21c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska20e, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska20d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska20c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19j, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19i, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19g, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19f, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska21b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska21a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska20b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska20a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Maska23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Maska22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.TabControl1)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(361, 495)
        Me.Panel1.TabIndex = 0
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.kantfront)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.ComboBox4)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.TextBox8)
        Me.Panel3.Controls.Add(Me.TextBox7)
        Me.Panel3.Controls.Add(Me.TextBox6)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.TextBox1)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.ComboBox3)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.TextBox5)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TextBox4)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.ComboBox2)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.ComboBox1)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.TextBox3)
        Me.Panel3.Controls.Add(Me.TextBox2)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Location = New System.Drawing.Point(0, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(361, 445)
        Me.Panel3.TabIndex = 3
        '
        'kantfront
        '
        Me.kantfront.AutoSize = True
        Me.kantfront.Location = New System.Drawing.Point(338, 250)
        Me.kantfront.Name = "kantfront"
        Me.kantfront.Size = New System.Drawing.Size(13, 13)
        Me.kantfront.TabIndex = 39
        Me.kantfront.Text = "0"
        Me.kantfront.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(11, 251)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(130, 13)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "Debljina Kant trake Fronta"
        '
        'ComboBox4
        '
        Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(198, 248)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox4.TabIndex = 10
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 424)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(290, 13)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Polja oznacena zelenom bojom nije neophodno popunjavati."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(11, 407)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 36
        Me.Label13.Text = "Napomena:"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(198, 64)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(135, 20)
        Me.TextBox8.TabIndex = 3
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(198, 38)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(135, 20)
        Me.TextBox7.TabIndex = 2
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(198, 12)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(135, 20)
        Me.TextBox6.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(11, 67)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Kontakt Telefon Kupca"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Green
        Me.Label7.Location = New System.Drawing.Point(11, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(74, 13)
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Adresa Kupca"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(11, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Ime i Prezime Kupca"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(198, 90)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(135, 20)
        Me.TextBox1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 171)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Visina Cokle (cm)"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(198, 221)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox3.TabIndex = 9
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Debljina Radne Ploce (cm)"
        '
        'TextBox5
        '
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(198, 302)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(135, 20)
        Me.TextBox5.TabIndex = 12
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(11, 305)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(126, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Naziv Dezena za Kuhinju"
        '
        'TextBox4
        '
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(198, 168)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(135, 20)
        Me.TextBox4.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(154, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Dubina Visecih Elemenata (cm)"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(198, 275)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox2.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 278)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Materijal za Kuhinju"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(198, 194)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(135, 21)
        Me.ComboBox1.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 197)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Debljina Materijala (cm)"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(198, 142)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(135, 20)
        Me.TextBox3.TabIndex = 6
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(198, 116)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(135, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(168, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Dubina Kuhinjskih Elemenata (cm)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(162, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Visina Kuhinjskih Elemenata (cm)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(198, 345)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(135, 24)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DarkGray
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(361, 37)
        Me.Panel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Unesite trazene podatke"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(3, 43)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(356, 373)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.Visible = False
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.PictureBox34)
        Me.TabPage1.Controls.Add(Me.PictureBox33)
        Me.TabPage1.Controls.Add(Me.brojac)
        Me.TabPage1.Controls.Add(Me.Maska44)
        Me.TabPage1.Controls.Add(Me.PictureBox32)
        Me.TabPage1.Controls.Add(Me.PictureBox31)
        Me.TabPage1.Controls.Add(Me.PictureBox30)
        Me.TabPage1.Controls.Add(Me.PictureBox29)
        Me.TabPage1.Controls.Add(Me.PictureBox28)
        Me.TabPage1.Controls.Add(Me.PictureBox27)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Label22)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Maska9)
        Me.TabPage1.Controls.Add(Me.Maska8)
        Me.TabPage1.Controls.Add(Me.Maska7)
        Me.TabPage1.Controls.Add(Me.Maska6)
        Me.TabPage1.Controls.Add(Me.Maska5)
        Me.TabPage1.Controls.Add(Me.Maska4)
        Me.TabPage1.Controls.Add(Me.Maska3)
        Me.TabPage1.Controls.Add(Me.Maska2)
        Me.TabPage1.Controls.Add(Me.Maska1)
        Me.TabPage1.Controls.Add(Me.PictureBox19)
        Me.TabPage1.Controls.Add(Me.PictureBox8)
        Me.TabPage1.Controls.Add(Me.PictureBox6)
        Me.TabPage1.Controls.Add(Me.PictureBox7)
        Me.TabPage1.Controls.Add(Me.PictureBox5)
        Me.TabPage1.Controls.Add(Me.PictureBox4)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.Controls.Add(Me.PictureBox2)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.TabPage1.Size = New System.Drawing.Size(348, 347)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Donji Elementi"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox34
        '
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(24, 923)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox34.TabIndex = 33
        Me.PictureBox34.TabStop = False
        Me.PictureBox34.Visible = False
        '
        'PictureBox33
        '
        Me.PictureBox33.Image = CType(resources.GetObject("PictureBox33.Image"), System.Drawing.Image)
        Me.PictureBox33.Location = New System.Drawing.Point(24, 892)
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox33.TabIndex = 32
        Me.PictureBox33.TabStop = False
        Me.PictureBox33.Visible = False
        '
        'brojac
        '
        Me.brojac.AutoSize = True
        Me.brojac.Location = New System.Drawing.Point(23, 720)
        Me.brojac.Name = "brojac"
        Me.brojac.Size = New System.Drawing.Size(13, 13)
        Me.brojac.TabIndex = 31
        Me.brojac.Text = "1"
        Me.brojac.Visible = False
        '
        'Maska44
        '
        Me.Maska44.Image = CType(resources.GetObject("Maska44.Image"), System.Drawing.Image)
        Me.Maska44.Location = New System.Drawing.Point(26, 770)
        Me.Maska44.Name = "Maska44"
        Me.Maska44.Size = New System.Drawing.Size(36, 40)
        Me.Maska44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska44.TabIndex = 29
        Me.Maska44.TabStop = False
        Me.Maska44.Visible = False
        '
        'PictureBox32
        '
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(41, 853)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox32.TabIndex = 28
        Me.PictureBox32.TabStop = False
        Me.PictureBox32.Visible = False
        '
        'PictureBox31
        '
        Me.PictureBox31.Image = CType(resources.GetObject("PictureBox31.Image"), System.Drawing.Image)
        Me.PictureBox31.Location = New System.Drawing.Point(299, 853)
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox31.TabIndex = 27
        Me.PictureBox31.TabStop = False
        Me.PictureBox31.Visible = False
        '
        'PictureBox30
        '
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(24, 853)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox30.TabIndex = 26
        Me.PictureBox30.TabStop = False
        Me.PictureBox30.Visible = False
        '
        'PictureBox29
        '
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(282, 853)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox29.TabIndex = 25
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(24, 815)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 24
        Me.PictureBox28.TabStop = False
        '
        'PictureBox27
        '
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(282, 814)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 23
        Me.PictureBox27.TabStop = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(104, 2136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(132, 28)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa cetiri fioke"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(104, 1896)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(132, 28)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa tri fioke"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(104, 1656)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(132, 28)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa dve fioke"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(104, 1416)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(132, 28)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa fiokom i vratima"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(101, 1176)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(132, 28)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa jednim vratima"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(72, 936)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(193, 28)
        Me.Label31.TabIndex = 19
        Me.Label31.Text = "Donji Ugaoni Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "90 stepeni"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(69, 455)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(200, 28)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa fiokom i dvoja vrata"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(68, 215)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(200, 28)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa dvoja vrata/Sudoper"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Maska9
        '
        Me.Maska9.Image = CType(resources.GetObject("Maska9.Image"), System.Drawing.Image)
        Me.Maska9.Location = New System.Drawing.Point(70, 1941)
        Me.Maska9.Name = "Maska9"
        Me.Maska9.Size = New System.Drawing.Size(36, 40)
        Me.Maska9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska9.TabIndex = 17
        Me.Maska9.TabStop = False
        Me.Maska9.Visible = False
        '
        'Maska8
        '
        Me.Maska8.Image = CType(resources.GetObject("Maska8.Image"), System.Drawing.Image)
        Me.Maska8.Location = New System.Drawing.Point(70, 1700)
        Me.Maska8.Name = "Maska8"
        Me.Maska8.Size = New System.Drawing.Size(36, 40)
        Me.Maska8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska8.TabIndex = 16
        Me.Maska8.TabStop = False
        Me.Maska8.Visible = False
        '
        'Maska7
        '
        Me.Maska7.Image = CType(resources.GetObject("Maska7.Image"), System.Drawing.Image)
        Me.Maska7.Location = New System.Drawing.Point(78, 1454)
        Me.Maska7.Name = "Maska7"
        Me.Maska7.Size = New System.Drawing.Size(36, 40)
        Me.Maska7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska7.TabIndex = 15
        Me.Maska7.TabStop = False
        Me.Maska7.Visible = False
        '
        'Maska6
        '
        Me.Maska6.Image = CType(resources.GetObject("Maska6.Image"), System.Drawing.Image)
        Me.Maska6.Location = New System.Drawing.Point(70, 1218)
        Me.Maska6.Name = "Maska6"
        Me.Maska6.Size = New System.Drawing.Size(36, 40)
        Me.Maska6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska6.TabIndex = 14
        Me.Maska6.TabStop = False
        Me.Maska6.Visible = False
        '
        'Maska5
        '
        Me.Maska5.Image = CType(resources.GetObject("Maska5.Image"), System.Drawing.Image)
        Me.Maska5.Location = New System.Drawing.Point(68, 977)
        Me.Maska5.Name = "Maska5"
        Me.Maska5.Size = New System.Drawing.Size(36, 40)
        Me.Maska5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska5.TabIndex = 13
        Me.Maska5.TabStop = False
        Me.Maska5.Visible = False
        '
        'Maska4
        '
        Me.Maska4.Image = CType(resources.GetObject("Maska4.Image"), System.Drawing.Image)
        Me.Maska4.Location = New System.Drawing.Point(26, 736)
        Me.Maska4.Name = "Maska4"
        Me.Maska4.Size = New System.Drawing.Size(36, 40)
        Me.Maska4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska4.TabIndex = 12
        Me.Maska4.TabStop = False
        Me.Maska4.Visible = False
        '
        'Maska3
        '
        Me.Maska3.Image = CType(resources.GetObject("Maska3.Image"), System.Drawing.Image)
        Me.Maska3.Location = New System.Drawing.Point(26, 495)
        Me.Maska3.Name = "Maska3"
        Me.Maska3.Size = New System.Drawing.Size(36, 40)
        Me.Maska3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska3.TabIndex = 11
        Me.Maska3.TabStop = False
        Me.Maska3.Visible = False
        '
        'Maska2
        '
        Me.Maska2.Image = CType(resources.GetObject("Maska2.Image"), System.Drawing.Image)
        Me.Maska2.Location = New System.Drawing.Point(26, 254)
        Me.Maska2.Name = "Maska2"
        Me.Maska2.Size = New System.Drawing.Size(36, 40)
        Me.Maska2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska2.TabIndex = 10
        Me.Maska2.TabStop = False
        Me.Maska2.Visible = False
        '
        'Maska1
        '
        Me.Maska1.Image = CType(resources.GetObject("Maska1.Image"), System.Drawing.Image)
        Me.Maska1.Location = New System.Drawing.Point(26, 12)
        Me.Maska1.Name = "Maska1"
        Me.Maska1.Size = New System.Drawing.Size(36, 40)
        Me.Maska1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska1.TabIndex = 9
        Me.Maska1.TabStop = False
        Me.Maska1.Visible = False
        '
        'PictureBox19
        '
        Me.PictureBox19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(68, 734)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(201, 200)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox19.TabIndex = 8
        Me.PictureBox19.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(120, 1214)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(100, 200)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(120, 1934)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 200)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 6
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(120, 1694)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 200)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 5
        Me.PictureBox7.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(120, 1454)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 200)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(120, 974)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 200)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(68, 493)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(68, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(68, 253)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(69, 695)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(200, 28)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa dve fioke i dvoja vrata"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage3
        '
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.PictureBox41)
        Me.TabPage3.Controls.Add(Me.PictureBox42)
        Me.TabPage3.Controls.Add(Me.Maska14s)
        Me.TabPage3.Controls.Add(Me.brojac1)
        Me.TabPage3.Controls.Add(Me.PictureBox35)
        Me.TabPage3.Controls.Add(Me.PictureBox36)
        Me.TabPage3.Controls.Add(Me.PictureBox37)
        Me.TabPage3.Controls.Add(Me.PictureBox38)
        Me.TabPage3.Controls.Add(Me.PictureBox39)
        Me.TabPage3.Controls.Add(Me.PictureBox40)
        Me.TabPage3.Controls.Add(Me.Label35)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label27)
        Me.TabPage3.Controls.Add(Me.Label26)
        Me.TabPage3.Controls.Add(Me.Label25)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.Maska18)
        Me.TabPage3.Controls.Add(Me.Maska17)
        Me.TabPage3.Controls.Add(Me.Maska16)
        Me.TabPage3.Controls.Add(Me.Maska15)
        Me.TabPage3.Controls.Add(Me.Maska14)
        Me.TabPage3.Controls.Add(Me.Maska13)
        Me.TabPage3.Controls.Add(Me.Maska12)
        Me.TabPage3.Controls.Add(Me.Maska11)
        Me.TabPage3.Controls.Add(Me.Maska10)
        Me.TabPage3.Controls.Add(Me.PictureBox20)
        Me.TabPage3.Controls.Add(Me.PictureBox18)
        Me.TabPage3.Controls.Add(Me.PictureBox17)
        Me.TabPage3.Controls.Add(Me.PictureBox16)
        Me.TabPage3.Controls.Add(Me.PictureBox15)
        Me.TabPage3.Controls.Add(Me.PictureBox11)
        Me.TabPage3.Controls.Add(Me.PictureBox10)
        Me.TabPage3.Controls.Add(Me.PictureBox9)
        Me.TabPage3.Controls.Add(Me.PictureBox12)
        Me.TabPage3.Controls.Add(Me.PictureBox13)
        Me.TabPage3.Controls.Add(Me.PictureBox14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3, 10, 3, 10)
        Me.TabPage3.Size = New System.Drawing.Size(348, 347)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.Text = "Viseci Elementi"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'PictureBox41
        '
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(26, 1113)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox41.TabIndex = 45
        Me.PictureBox41.TabStop = False
        Me.PictureBox41.Visible = False
        '
        'PictureBox42
        '
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(26, 1082)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox42.TabIndex = 44
        Me.PictureBox42.TabStop = False
        Me.PictureBox42.Visible = False
        '
        'Maska14s
        '
        Me.Maska14s.Image = CType(resources.GetObject("Maska14s.Image"), System.Drawing.Image)
        Me.Maska14s.Location = New System.Drawing.Point(275, 963)
        Me.Maska14s.Name = "Maska14s"
        Me.Maska14s.Size = New System.Drawing.Size(36, 40)
        Me.Maska14s.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska14s.TabIndex = 43
        Me.Maska14s.TabStop = False
        Me.Maska14s.Visible = False
        '
        'brojac1
        '
        Me.brojac1.AutoSize = True
        Me.brojac1.Location = New System.Drawing.Point(23, 943)
        Me.brojac1.Name = "brojac1"
        Me.brojac1.Size = New System.Drawing.Size(13, 13)
        Me.brojac1.TabIndex = 42
        Me.brojac1.Text = "1"
        Me.brojac1.Visible = False
        '
        'PictureBox35
        '
        Me.PictureBox35.Image = CType(resources.GetObject("PictureBox35.Image"), System.Drawing.Image)
        Me.PictureBox35.Location = New System.Drawing.Point(37, 1054)
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox35.TabIndex = 41
        Me.PictureBox35.TabStop = False
        Me.PictureBox35.Visible = False
        '
        'PictureBox36
        '
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(295, 1054)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox36.TabIndex = 40
        Me.PictureBox36.TabStop = False
        Me.PictureBox36.Visible = False
        '
        'PictureBox37
        '
        Me.PictureBox37.Image = CType(resources.GetObject("PictureBox37.Image"), System.Drawing.Image)
        Me.PictureBox37.Location = New System.Drawing.Point(20, 1054)
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox37.TabIndex = 39
        Me.PictureBox37.TabStop = False
        Me.PictureBox37.Visible = False
        '
        'PictureBox38
        '
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(278, 1054)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox38.TabIndex = 38
        Me.PictureBox38.TabStop = False
        Me.PictureBox38.Visible = False
        '
        'PictureBox39
        '
        Me.PictureBox39.Image = CType(resources.GetObject("PictureBox39.Image"), System.Drawing.Image)
        Me.PictureBox39.Location = New System.Drawing.Point(20, 1016)
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox39.TabIndex = 37
        Me.PictureBox39.TabStop = False
        '
        'PictureBox40
        '
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(278, 1015)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox40.TabIndex = 36
        Me.PictureBox40.TabStop = False
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(95, 2063)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(151, 28)
        Me.Label35.TabIndex = 35
        Me.Label35.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bez vrata sa policama"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(95, 1873)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(151, 28)
        Me.Label34.TabIndex = 35
        Me.Label34.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bez vrata sa policama"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(70, 1683)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(200, 28)
        Me.Label32.TabIndex = 34
        Me.Label32.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa jednim vratima i otvorenom policom"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(101, 1493)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(132, 28)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa jednim vratima i ladicom"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(101, 1303)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(132, 28)
        Me.Label29.TabIndex = 32
        Me.Label29.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa jednim vratima"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(101, 1115)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(132, 28)
        Me.Label33.TabIndex = 31
        Me.Label33.Text = "Viseci Ugaoni Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "90 stepeni"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(101, 925)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(132, 28)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bez vrata sa policama"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(101, 735)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(132, 28)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bez vrata sa policama"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(68, 545)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 28)
        Me.Label26.TabIndex = 29
        Me.Label26.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa dvoja vrata i otvorenom policom"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(102, 355)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(132, 28)
        Me.Label25.TabIndex = 28
        Me.Label25.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa dvoja vrata i ladicom"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(102, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(132, 28)
        Me.Label24.TabIndex = 27
        Me.Label24.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa dvoja vrata"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Maska18
        '
        Me.Maska18.Image = CType(resources.GetObject("Maska18.Image"), System.Drawing.Image)
        Me.Maska18.Location = New System.Drawing.Point(70, 1722)
        Me.Maska18.Name = "Maska18"
        Me.Maska18.Size = New System.Drawing.Size(36, 40)
        Me.Maska18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska18.TabIndex = 26
        Me.Maska18.TabStop = False
        Me.Maska18.Visible = False
        '
        'Maska17
        '
        Me.Maska17.Image = CType(resources.GetObject("Maska17.Image"), System.Drawing.Image)
        Me.Maska17.Location = New System.Drawing.Point(65, 1533)
        Me.Maska17.Name = "Maska17"
        Me.Maska17.Size = New System.Drawing.Size(36, 40)
        Me.Maska17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska17.TabIndex = 25
        Me.Maska17.TabStop = False
        Me.Maska17.Visible = False
        '
        'Maska16
        '
        Me.Maska16.Image = CType(resources.GetObject("Maska16.Image"), System.Drawing.Image)
        Me.Maska16.Location = New System.Drawing.Point(70, 1342)
        Me.Maska16.Name = "Maska16"
        Me.Maska16.Size = New System.Drawing.Size(36, 40)
        Me.Maska16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska16.TabIndex = 24
        Me.Maska16.TabStop = False
        Me.Maska16.Visible = False
        '
        'Maska15
        '
        Me.Maska15.Image = CType(resources.GetObject("Maska15.Image"), System.Drawing.Image)
        Me.Maska15.Location = New System.Drawing.Point(78, 1153)
        Me.Maska15.Name = "Maska15"
        Me.Maska15.Size = New System.Drawing.Size(36, 40)
        Me.Maska15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska15.TabIndex = 23
        Me.Maska15.TabStop = False
        Me.Maska15.Visible = False
        '
        'Maska14
        '
        Me.Maska14.Image = CType(resources.GetObject("Maska14.Image"), System.Drawing.Image)
        Me.Maska14.Location = New System.Drawing.Point(26, 963)
        Me.Maska14.Name = "Maska14"
        Me.Maska14.Size = New System.Drawing.Size(36, 40)
        Me.Maska14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska14.TabIndex = 22
        Me.Maska14.TabStop = False
        Me.Maska14.Visible = False
        '
        'Maska13
        '
        Me.Maska13.Image = CType(resources.GetObject("Maska13.Image"), System.Drawing.Image)
        Me.Maska13.Location = New System.Drawing.Point(26, 586)
        Me.Maska13.Name = "Maska13"
        Me.Maska13.Size = New System.Drawing.Size(36, 40)
        Me.Maska13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska13.TabIndex = 21
        Me.Maska13.TabStop = False
        Me.Maska13.Visible = False
        '
        'Maska12
        '
        Me.Maska12.Image = CType(resources.GetObject("Maska12.Image"), System.Drawing.Image)
        Me.Maska12.Location = New System.Drawing.Point(26, 392)
        Me.Maska12.Name = "Maska12"
        Me.Maska12.Size = New System.Drawing.Size(36, 40)
        Me.Maska12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska12.TabIndex = 20
        Me.Maska12.TabStop = False
        Me.Maska12.Visible = False
        '
        'Maska11
        '
        Me.Maska11.Image = CType(resources.GetObject("Maska11.Image"), System.Drawing.Image)
        Me.Maska11.Location = New System.Drawing.Point(26, 203)
        Me.Maska11.Name = "Maska11"
        Me.Maska11.Size = New System.Drawing.Size(36, 40)
        Me.Maska11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska11.TabIndex = 19
        Me.Maska11.TabStop = False
        Me.Maska11.Visible = False
        '
        'Maska10
        '
        Me.Maska10.Image = CType(resources.GetObject("Maska10.Image"), System.Drawing.Image)
        Me.Maska10.Location = New System.Drawing.Point(26, 13)
        Me.Maska10.Name = "Maska10"
        Me.Maska10.Size = New System.Drawing.Size(36, 40)
        Me.Maska10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska10.TabIndex = 18
        Me.Maska10.TabStop = False
        Me.Maska10.Visible = False
        '
        'PictureBox20
        '
        Me.PictureBox20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(68, 963)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(201, 150)
        Me.PictureBox20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox20.TabIndex = 15
        Me.PictureBox20.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(120, 1721)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(100, 150)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox18.TabIndex = 14
        Me.PictureBox18.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(120, 1531)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(100, 150)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox17.TabIndex = 13
        Me.PictureBox17.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(120, 1341)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(100, 150)
        Me.PictureBox16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox16.TabIndex = 12
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(68, 773)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox15.TabIndex = 11
        Me.PictureBox15.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(120, 1911)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 150)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 7
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(68, 583)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 10
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(68, 393)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 9
        Me.PictureBox9.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(68, 203)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 8
        Me.PictureBox12.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(120, 1151)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(100, 150)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox13.TabIndex = 5
        Me.PictureBox13.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(68, 13)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(200, 150)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 4
        Me.PictureBox14.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.Maska21e)
        Me.TabPage2.Controls.Add(Me.Maska21d)
        Me.TabPage2.Controls.Add(Me.Maska21c)
        Me.TabPage2.Controls.Add(Me.Maska20e)
        Me.TabPage2.Controls.Add(Me.Maska20d)
        Me.TabPage2.Controls.Add(Me.Maska20c)
        Me.TabPage2.Controls.Add(Me.Maska19j)
        Me.TabPage2.Controls.Add(Me.Maska19i)
        Me.TabPage2.Controls.Add(Me.Maska19h)
        Me.TabPage2.Controls.Add(Me.Maska19g)
        Me.TabPage2.Controls.Add(Me.Maska19f)
        Me.TabPage2.Controls.Add(Me.brojac4)
        Me.TabPage2.Controls.Add(Me.Maska21b)
        Me.TabPage2.Controls.Add(Me.Maska21a)
        Me.TabPage2.Controls.Add(Me.PictureBox71)
        Me.TabPage2.Controls.Add(Me.PictureBox70)
        Me.TabPage2.Controls.Add(Me.PictureBox69)
        Me.TabPage2.Controls.Add(Me.PictureBox63)
        Me.TabPage2.Controls.Add(Me.PictureBox64)
        Me.TabPage2.Controls.Add(Me.PictureBox65)
        Me.TabPage2.Controls.Add(Me.PictureBox66)
        Me.TabPage2.Controls.Add(Me.PictureBox67)
        Me.TabPage2.Controls.Add(Me.PictureBox68)
        Me.TabPage2.Controls.Add(Me.Maska20b)
        Me.TabPage2.Controls.Add(Me.Maska20a)
        Me.TabPage2.Controls.Add(Me.PictureBox62)
        Me.TabPage2.Controls.Add(Me.PictureBox61)
        Me.TabPage2.Controls.Add(Me.brojac3)
        Me.TabPage2.Controls.Add(Me.PictureBox60)
        Me.TabPage2.Controls.Add(Me.PictureBox54)
        Me.TabPage2.Controls.Add(Me.PictureBox55)
        Me.TabPage2.Controls.Add(Me.PictureBox56)
        Me.TabPage2.Controls.Add(Me.PictureBox57)
        Me.TabPage2.Controls.Add(Me.PictureBox58)
        Me.TabPage2.Controls.Add(Me.PictureBox59)
        Me.TabPage2.Controls.Add(Me.Maska19d)
        Me.TabPage2.Controls.Add(Me.Maska19c)
        Me.TabPage2.Controls.Add(Me.Maska19b)
        Me.TabPage2.Controls.Add(Me.Maska19a)
        Me.TabPage2.Controls.Add(Me.PictureBox53)
        Me.TabPage2.Controls.Add(Me.PictureBox52)
        Me.TabPage2.Controls.Add(Me.PictureBox51)
        Me.TabPage2.Controls.Add(Me.PictureBox50)
        Me.TabPage2.Controls.Add(Me.PictureBox49)
        Me.TabPage2.Controls.Add(Me.brojac2)
        Me.TabPage2.Controls.Add(Me.PictureBox43)
        Me.TabPage2.Controls.Add(Me.PictureBox44)
        Me.TabPage2.Controls.Add(Me.PictureBox45)
        Me.TabPage2.Controls.Add(Me.PictureBox46)
        Me.TabPage2.Controls.Add(Me.PictureBox47)
        Me.TabPage2.Controls.Add(Me.PictureBox48)
        Me.TabPage2.Controls.Add(Me.Label38)
        Me.TabPage2.Controls.Add(Me.Label37)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.Maska21)
        Me.TabPage2.Controls.Add(Me.Maska20)
        Me.TabPage2.Controls.Add(Me.Maska19)
        Me.TabPage2.Controls.Add(Me.PictureBox23)
        Me.TabPage2.Controls.Add(Me.PictureBox22)
        Me.TabPage2.Controls.Add(Me.PictureBox21)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(348, 347)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Vertikalni Elementi"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Maska21e
        '
        Me.Maska21e.Image = CType(resources.GetObject("Maska21e.Image"), System.Drawing.Image)
        Me.Maska21e.Location = New System.Drawing.Point(31, 1077)
        Me.Maska21e.Name = "Maska21e"
        Me.Maska21e.Size = New System.Drawing.Size(36, 40)
        Me.Maska21e.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska21e.TabIndex = 88
        Me.Maska21e.TabStop = False
        Me.Maska21e.Visible = False
        '
        'Maska21d
        '
        Me.Maska21d.Image = CType(resources.GetObject("Maska21d.Image"), System.Drawing.Image)
        Me.Maska21d.Location = New System.Drawing.Point(31, 1035)
        Me.Maska21d.Name = "Maska21d"
        Me.Maska21d.Size = New System.Drawing.Size(36, 40)
        Me.Maska21d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska21d.TabIndex = 87
        Me.Maska21d.TabStop = False
        Me.Maska21d.Visible = False
        '
        'Maska21c
        '
        Me.Maska21c.Image = CType(resources.GetObject("Maska21c.Image"), System.Drawing.Image)
        Me.Maska21c.Location = New System.Drawing.Point(31, 994)
        Me.Maska21c.Name = "Maska21c"
        Me.Maska21c.Size = New System.Drawing.Size(36, 40)
        Me.Maska21c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska21c.TabIndex = 86
        Me.Maska21c.TabStop = False
        Me.Maska21c.Visible = False
        '
        'Maska20e
        '
        Me.Maska20e.Image = CType(resources.GetObject("Maska20e.Image"), System.Drawing.Image)
        Me.Maska20e.Location = New System.Drawing.Point(28, 592)
        Me.Maska20e.Name = "Maska20e"
        Me.Maska20e.Size = New System.Drawing.Size(36, 40)
        Me.Maska20e.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska20e.TabIndex = 85
        Me.Maska20e.TabStop = False
        Me.Maska20e.Visible = False
        '
        'Maska20d
        '
        Me.Maska20d.Image = CType(resources.GetObject("Maska20d.Image"), System.Drawing.Image)
        Me.Maska20d.Location = New System.Drawing.Point(28, 546)
        Me.Maska20d.Name = "Maska20d"
        Me.Maska20d.Size = New System.Drawing.Size(36, 40)
        Me.Maska20d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska20d.TabIndex = 84
        Me.Maska20d.TabStop = False
        Me.Maska20d.Visible = False
        '
        'Maska20c
        '
        Me.Maska20c.Image = CType(resources.GetObject("Maska20c.Image"), System.Drawing.Image)
        Me.Maska20c.Location = New System.Drawing.Point(28, 503)
        Me.Maska20c.Name = "Maska20c"
        Me.Maska20c.Size = New System.Drawing.Size(36, 40)
        Me.Maska20c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska20c.TabIndex = 83
        Me.Maska20c.TabStop = False
        Me.Maska20c.Visible = False
        '
        'Maska19j
        '
        Me.Maska19j.Image = CType(resources.GetObject("Maska19j.Image"), System.Drawing.Image)
        Me.Maska19j.Location = New System.Drawing.Point(31, 167)
        Me.Maska19j.Name = "Maska19j"
        Me.Maska19j.Size = New System.Drawing.Size(36, 40)
        Me.Maska19j.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19j.TabIndex = 82
        Me.Maska19j.TabStop = False
        Me.Maska19j.Visible = False
        '
        'Maska19i
        '
        Me.Maska19i.Image = CType(resources.GetObject("Maska19i.Image"), System.Drawing.Image)
        Me.Maska19i.Location = New System.Drawing.Point(31, 128)
        Me.Maska19i.Name = "Maska19i"
        Me.Maska19i.Size = New System.Drawing.Size(36, 40)
        Me.Maska19i.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19i.TabIndex = 81
        Me.Maska19i.TabStop = False
        Me.Maska19i.Visible = False
        '
        'Maska19h
        '
        Me.Maska19h.Image = CType(resources.GetObject("Maska19h.Image"), System.Drawing.Image)
        Me.Maska19h.Location = New System.Drawing.Point(31, 90)
        Me.Maska19h.Name = "Maska19h"
        Me.Maska19h.Size = New System.Drawing.Size(36, 40)
        Me.Maska19h.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19h.TabIndex = 80
        Me.Maska19h.TabStop = False
        Me.Maska19h.Visible = False
        '
        'Maska19g
        '
        Me.Maska19g.Image = CType(resources.GetObject("Maska19g.Image"), System.Drawing.Image)
        Me.Maska19g.Location = New System.Drawing.Point(31, 51)
        Me.Maska19g.Name = "Maska19g"
        Me.Maska19g.Size = New System.Drawing.Size(36, 40)
        Me.Maska19g.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19g.TabIndex = 79
        Me.Maska19g.TabStop = False
        Me.Maska19g.Visible = False
        '
        'Maska19f
        '
        Me.Maska19f.Image = CType(resources.GetObject("Maska19f.Image"), System.Drawing.Image)
        Me.Maska19f.Location = New System.Drawing.Point(31, 12)
        Me.Maska19f.Name = "Maska19f"
        Me.Maska19f.Size = New System.Drawing.Size(36, 40)
        Me.Maska19f.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19f.TabIndex = 78
        Me.Maska19f.TabStop = False
        Me.Maska19f.Visible = False
        '
        'brojac4
        '
        Me.brojac4.AutoSize = True
        Me.brojac4.Location = New System.Drawing.Point(21, 999)
        Me.brojac4.Name = "brojac4"
        Me.brojac4.Size = New System.Drawing.Size(13, 13)
        Me.brojac4.TabIndex = 72
        Me.brojac4.Text = "1"
        Me.brojac4.Visible = False
        '
        'Maska21b
        '
        Me.Maska21b.Image = CType(resources.GetObject("Maska21b.Image"), System.Drawing.Image)
        Me.Maska21b.Location = New System.Drawing.Point(73, 1077)
        Me.Maska21b.Name = "Maska21b"
        Me.Maska21b.Size = New System.Drawing.Size(36, 40)
        Me.Maska21b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska21b.TabIndex = 71
        Me.Maska21b.TabStop = False
        Me.Maska21b.Visible = False
        '
        'Maska21a
        '
        Me.Maska21a.Image = CType(resources.GetObject("Maska21a.Image"), System.Drawing.Image)
        Me.Maska21a.Location = New System.Drawing.Point(73, 1035)
        Me.Maska21a.Name = "Maska21a"
        Me.Maska21a.Size = New System.Drawing.Size(36, 40)
        Me.Maska21a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska21a.TabIndex = 70
        Me.Maska21a.TabStop = False
        Me.Maska21a.Visible = False
        '
        'PictureBox71
        '
        Me.PictureBox71.Image = CType(resources.GetObject("PictureBox71.Image"), System.Drawing.Image)
        Me.PictureBox71.Location = New System.Drawing.Point(267, 994)
        Me.PictureBox71.Name = "PictureBox71"
        Me.PictureBox71.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox71.TabIndex = 69
        Me.PictureBox71.TabStop = False
        Me.PictureBox71.Visible = False
        '
        'PictureBox70
        '
        Me.PictureBox70.Image = CType(resources.GetObject("PictureBox70.Image"), System.Drawing.Image)
        Me.PictureBox70.Location = New System.Drawing.Point(244, 994)
        Me.PictureBox70.Name = "PictureBox70"
        Me.PictureBox70.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox70.TabIndex = 68
        Me.PictureBox70.TabStop = False
        Me.PictureBox70.Visible = False
        '
        'PictureBox69
        '
        Me.PictureBox69.Image = CType(resources.GetObject("PictureBox69.Image"), System.Drawing.Image)
        Me.PictureBox69.Location = New System.Drawing.Point(221, 994)
        Me.PictureBox69.Name = "PictureBox69"
        Me.PictureBox69.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox69.TabIndex = 67
        Me.PictureBox69.TabStop = False
        Me.PictureBox69.Visible = False
        '
        'PictureBox63
        '
        Me.PictureBox63.Image = CType(resources.GetObject("PictureBox63.Image"), System.Drawing.Image)
        Me.PictureBox63.Location = New System.Drawing.Point(37, 1214)
        Me.PictureBox63.Name = "PictureBox63"
        Me.PictureBox63.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox63.TabIndex = 66
        Me.PictureBox63.TabStop = False
        Me.PictureBox63.Visible = False
        '
        'PictureBox64
        '
        Me.PictureBox64.Image = CType(resources.GetObject("PictureBox64.Image"), System.Drawing.Image)
        Me.PictureBox64.Location = New System.Drawing.Point(295, 1214)
        Me.PictureBox64.Name = "PictureBox64"
        Me.PictureBox64.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox64.TabIndex = 65
        Me.PictureBox64.TabStop = False
        Me.PictureBox64.Visible = False
        '
        'PictureBox65
        '
        Me.PictureBox65.Image = CType(resources.GetObject("PictureBox65.Image"), System.Drawing.Image)
        Me.PictureBox65.Location = New System.Drawing.Point(20, 1214)
        Me.PictureBox65.Name = "PictureBox65"
        Me.PictureBox65.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox65.TabIndex = 64
        Me.PictureBox65.TabStop = False
        Me.PictureBox65.Visible = False
        '
        'PictureBox66
        '
        Me.PictureBox66.Image = CType(resources.GetObject("PictureBox66.Image"), System.Drawing.Image)
        Me.PictureBox66.Location = New System.Drawing.Point(278, 1214)
        Me.PictureBox66.Name = "PictureBox66"
        Me.PictureBox66.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox66.TabIndex = 63
        Me.PictureBox66.TabStop = False
        Me.PictureBox66.Visible = False
        '
        'PictureBox67
        '
        Me.PictureBox67.Image = CType(resources.GetObject("PictureBox67.Image"), System.Drawing.Image)
        Me.PictureBox67.Location = New System.Drawing.Point(60, 1177)
        Me.PictureBox67.Name = "PictureBox67"
        Me.PictureBox67.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox67.TabIndex = 62
        Me.PictureBox67.TabStop = False
        '
        'PictureBox68
        '
        Me.PictureBox68.Image = CType(resources.GetObject("PictureBox68.Image"), System.Drawing.Image)
        Me.PictureBox68.Location = New System.Drawing.Point(236, 1177)
        Me.PictureBox68.Name = "PictureBox68"
        Me.PictureBox68.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox68.TabIndex = 61
        Me.PictureBox68.TabStop = False
        '
        'Maska20b
        '
        Me.Maska20b.Image = CType(resources.GetObject("Maska20b.Image"), System.Drawing.Image)
        Me.Maska20b.Location = New System.Drawing.Point(70, 592)
        Me.Maska20b.Name = "Maska20b"
        Me.Maska20b.Size = New System.Drawing.Size(36, 40)
        Me.Maska20b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska20b.TabIndex = 60
        Me.Maska20b.TabStop = False
        Me.Maska20b.Visible = False
        '
        'Maska20a
        '
        Me.Maska20a.Image = CType(resources.GetObject("Maska20a.Image"), System.Drawing.Image)
        Me.Maska20a.Location = New System.Drawing.Point(70, 546)
        Me.Maska20a.Name = "Maska20a"
        Me.Maska20a.Size = New System.Drawing.Size(36, 40)
        Me.Maska20a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska20a.TabIndex = 59
        Me.Maska20a.TabStop = False
        Me.Maska20a.Visible = False
        '
        'PictureBox62
        '
        Me.PictureBox62.Image = CType(resources.GetObject("PictureBox62.Image"), System.Drawing.Image)
        Me.PictureBox62.Location = New System.Drawing.Point(267, 503)
        Me.PictureBox62.Name = "PictureBox62"
        Me.PictureBox62.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox62.TabIndex = 58
        Me.PictureBox62.TabStop = False
        Me.PictureBox62.Visible = False
        '
        'PictureBox61
        '
        Me.PictureBox61.Image = CType(resources.GetObject("PictureBox61.Image"), System.Drawing.Image)
        Me.PictureBox61.Location = New System.Drawing.Point(244, 503)
        Me.PictureBox61.Name = "PictureBox61"
        Me.PictureBox61.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox61.TabIndex = 57
        Me.PictureBox61.TabStop = False
        Me.PictureBox61.Visible = False
        '
        'brojac3
        '
        Me.brojac3.AutoSize = True
        Me.brojac3.Location = New System.Drawing.Point(13, 502)
        Me.brojac3.Name = "brojac3"
        Me.brojac3.Size = New System.Drawing.Size(13, 13)
        Me.brojac3.TabIndex = 56
        Me.brojac3.Text = "1"
        Me.brojac3.Visible = False
        '
        'PictureBox60
        '
        Me.PictureBox60.Image = CType(resources.GetObject("PictureBox60.Image"), System.Drawing.Image)
        Me.PictureBox60.Location = New System.Drawing.Point(221, 503)
        Me.PictureBox60.Name = "PictureBox60"
        Me.PictureBox60.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox60.TabIndex = 55
        Me.PictureBox60.TabStop = False
        Me.PictureBox60.Visible = False
        '
        'PictureBox54
        '
        Me.PictureBox54.Image = CType(resources.GetObject("PictureBox54.Image"), System.Drawing.Image)
        Me.PictureBox54.Location = New System.Drawing.Point(37, 749)
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox54.TabIndex = 54
        Me.PictureBox54.TabStop = False
        Me.PictureBox54.Visible = False
        '
        'PictureBox55
        '
        Me.PictureBox55.Image = CType(resources.GetObject("PictureBox55.Image"), System.Drawing.Image)
        Me.PictureBox55.Location = New System.Drawing.Point(295, 749)
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox55.TabIndex = 53
        Me.PictureBox55.TabStop = False
        Me.PictureBox55.Visible = False
        '
        'PictureBox56
        '
        Me.PictureBox56.Image = CType(resources.GetObject("PictureBox56.Image"), System.Drawing.Image)
        Me.PictureBox56.Location = New System.Drawing.Point(20, 749)
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox56.TabIndex = 52
        Me.PictureBox56.TabStop = False
        Me.PictureBox56.Visible = False
        '
        'PictureBox57
        '
        Me.PictureBox57.Image = CType(resources.GetObject("PictureBox57.Image"), System.Drawing.Image)
        Me.PictureBox57.Location = New System.Drawing.Point(278, 749)
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox57.TabIndex = 51
        Me.PictureBox57.TabStop = False
        Me.PictureBox57.Visible = False
        '
        'PictureBox58
        '
        Me.PictureBox58.Image = CType(resources.GetObject("PictureBox58.Image"), System.Drawing.Image)
        Me.PictureBox58.Location = New System.Drawing.Point(60, 712)
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox58.TabIndex = 50
        Me.PictureBox58.TabStop = False
        '
        'PictureBox59
        '
        Me.PictureBox59.Image = CType(resources.GetObject("PictureBox59.Image"), System.Drawing.Image)
        Me.PictureBox59.Location = New System.Drawing.Point(236, 712)
        Me.PictureBox59.Name = "PictureBox59"
        Me.PictureBox59.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox59.TabIndex = 49
        Me.PictureBox59.TabStop = False
        '
        'Maska19d
        '
        Me.Maska19d.Image = CType(resources.GetObject("Maska19d.Image"), System.Drawing.Image)
        Me.Maska19d.Location = New System.Drawing.Point(73, 167)
        Me.Maska19d.Name = "Maska19d"
        Me.Maska19d.Size = New System.Drawing.Size(36, 40)
        Me.Maska19d.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19d.TabIndex = 48
        Me.Maska19d.TabStop = False
        Me.Maska19d.Visible = False
        '
        'Maska19c
        '
        Me.Maska19c.Image = CType(resources.GetObject("Maska19c.Image"), System.Drawing.Image)
        Me.Maska19c.Location = New System.Drawing.Point(73, 128)
        Me.Maska19c.Name = "Maska19c"
        Me.Maska19c.Size = New System.Drawing.Size(36, 40)
        Me.Maska19c.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19c.TabIndex = 47
        Me.Maska19c.TabStop = False
        Me.Maska19c.Visible = False
        '
        'Maska19b
        '
        Me.Maska19b.Image = CType(resources.GetObject("Maska19b.Image"), System.Drawing.Image)
        Me.Maska19b.Location = New System.Drawing.Point(73, 90)
        Me.Maska19b.Name = "Maska19b"
        Me.Maska19b.Size = New System.Drawing.Size(36, 40)
        Me.Maska19b.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19b.TabIndex = 46
        Me.Maska19b.TabStop = False
        Me.Maska19b.Visible = False
        '
        'Maska19a
        '
        Me.Maska19a.Image = CType(resources.GetObject("Maska19a.Image"), System.Drawing.Image)
        Me.Maska19a.Location = New System.Drawing.Point(73, 51)
        Me.Maska19a.Name = "Maska19a"
        Me.Maska19a.Size = New System.Drawing.Size(36, 40)
        Me.Maska19a.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19a.TabIndex = 45
        Me.Maska19a.TabStop = False
        Me.Maska19a.Visible = False
        '
        'PictureBox53
        '
        Me.PictureBox53.Image = CType(resources.GetObject("PictureBox53.Image"), System.Drawing.Image)
        Me.PictureBox53.Location = New System.Drawing.Point(308, 13)
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox53.TabIndex = 44
        Me.PictureBox53.TabStop = False
        Me.PictureBox53.Visible = False
        '
        'PictureBox52
        '
        Me.PictureBox52.Image = CType(resources.GetObject("PictureBox52.Image"), System.Drawing.Image)
        Me.PictureBox52.Location = New System.Drawing.Point(285, 13)
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox52.TabIndex = 43
        Me.PictureBox52.TabStop = False
        Me.PictureBox52.Visible = False
        '
        'PictureBox51
        '
        Me.PictureBox51.Image = CType(resources.GetObject("PictureBox51.Image"), System.Drawing.Image)
        Me.PictureBox51.Location = New System.Drawing.Point(263, 13)
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox51.TabIndex = 42
        Me.PictureBox51.TabStop = False
        Me.PictureBox51.Visible = False
        '
        'PictureBox50
        '
        Me.PictureBox50.Image = CType(resources.GetObject("PictureBox50.Image"), System.Drawing.Image)
        Me.PictureBox50.Location = New System.Drawing.Point(242, 13)
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox50.TabIndex = 41
        Me.PictureBox50.TabStop = False
        Me.PictureBox50.Visible = False
        '
        'PictureBox49
        '
        Me.PictureBox49.Image = CType(resources.GetObject("PictureBox49.Image"), System.Drawing.Image)
        Me.PictureBox49.Location = New System.Drawing.Point(219, 13)
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.Size = New System.Drawing.Size(17, 45)
        Me.PictureBox49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox49.TabIndex = 40
        Me.PictureBox49.TabStop = False
        Me.PictureBox49.Visible = False
        '
        'brojac2
        '
        Me.brojac2.AutoSize = True
        Me.brojac2.Location = New System.Drawing.Point(6, 16)
        Me.brojac2.Name = "brojac2"
        Me.brojac2.Size = New System.Drawing.Size(13, 13)
        Me.brojac2.TabIndex = 39
        Me.brojac2.Text = "1"
        Me.brojac2.Visible = False
        '
        'PictureBox43
        '
        Me.PictureBox43.Image = CType(resources.GetObject("PictureBox43.Image"), System.Drawing.Image)
        Me.PictureBox43.Location = New System.Drawing.Point(37, 260)
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.Size = New System.Drawing.Size(15, 14)
        Me.PictureBox43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox43.TabIndex = 38
        Me.PictureBox43.TabStop = False
        Me.PictureBox43.Visible = False
        '
        'PictureBox44
        '
        Me.PictureBox44.Image = CType(resources.GetObject("PictureBox44.Image"), System.Drawing.Image)
        Me.PictureBox44.Location = New System.Drawing.Point(295, 260)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox44.TabIndex = 37
        Me.PictureBox44.TabStop = False
        Me.PictureBox44.Visible = False
        '
        'PictureBox45
        '
        Me.PictureBox45.Image = CType(resources.GetObject("PictureBox45.Image"), System.Drawing.Image)
        Me.PictureBox45.Location = New System.Drawing.Point(20, 260)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox45.TabIndex = 36
        Me.PictureBox45.TabStop = False
        Me.PictureBox45.Visible = False
        '
        'PictureBox46
        '
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(278, 260)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(12, 14)
        Me.PictureBox46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox46.TabIndex = 35
        Me.PictureBox46.TabStop = False
        Me.PictureBox46.Visible = False
        '
        'PictureBox47
        '
        Me.PictureBox47.Image = CType(resources.GetObject("PictureBox47.Image"), System.Drawing.Image)
        Me.PictureBox47.Location = New System.Drawing.Point(60, 223)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox47.TabIndex = 34
        Me.PictureBox47.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(236, 223)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox48.TabIndex = 33
        Me.PictureBox48.TabStop = False
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(72, 1447)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(188, 28)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "Vertikalni Element" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa Ugradnom Rernom i Mikrotalasnom"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(100, 956)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(132, 28)
        Me.Label37.TabIndex = 31
        Me.Label37.Text = "Vertikalni Element" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa Ugradnom Rernom"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(100, 465)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(132, 28)
        Me.Label36.TabIndex = 30
        Me.Label36.Text = "Vertikalni Element Klasicni" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ugradni Frizider"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Maska21
        '
        Me.Maska21.Image = CType(resources.GetObject("Maska21.Image"), System.Drawing.Image)
        Me.Maska21.Location = New System.Drawing.Point(73, 994)
        Me.Maska21.Name = "Maska21"
        Me.Maska21.Size = New System.Drawing.Size(36, 40)
        Me.Maska21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska21.TabIndex = 29
        Me.Maska21.TabStop = False
        Me.Maska21.Visible = False
        '
        'Maska20
        '
        Me.Maska20.Image = CType(resources.GetObject("Maska20.Image"), System.Drawing.Image)
        Me.Maska20.Location = New System.Drawing.Point(70, 503)
        Me.Maska20.Name = "Maska20"
        Me.Maska20.Size = New System.Drawing.Size(36, 40)
        Me.Maska20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska20.TabIndex = 28
        Me.Maska20.TabStop = False
        Me.Maska20.Visible = False
        '
        'Maska19
        '
        Me.Maska19.Image = CType(resources.GetObject("Maska19.Image"), System.Drawing.Image)
        Me.Maska19.Location = New System.Drawing.Point(73, 12)
        Me.Maska19.Name = "Maska19"
        Me.Maska19.Size = New System.Drawing.Size(36, 40)
        Me.Maska19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska19.TabIndex = 27
        Me.Maska19.TabStop = False
        Me.Maska19.Visible = False
        '
        'PictureBox23
        '
        Me.PictureBox23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox23.Image = CType(resources.GetObject("PictureBox23.Image"), System.Drawing.Image)
        Me.PictureBox23.Location = New System.Drawing.Point(115, 994)
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.Size = New System.Drawing.Size(100, 451)
        Me.PictureBox23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox23.TabIndex = 10
        Me.PictureBox23.TabStop = False
        '
        'PictureBox22
        '
        Me.PictureBox22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox22.Image = CType(resources.GetObject("PictureBox22.Image"), System.Drawing.Image)
        Me.PictureBox22.Location = New System.Drawing.Point(115, 503)
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.Size = New System.Drawing.Size(100, 451)
        Me.PictureBox22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox22.TabIndex = 9
        Me.PictureBox22.TabStop = False
        '
        'PictureBox21
        '
        Me.PictureBox21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox21.Image = CType(resources.GetObject("PictureBox21.Image"), System.Drawing.Image)
        Me.PictureBox21.Location = New System.Drawing.Point(115, 12)
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.Size = New System.Drawing.Size(100, 451)
        Me.PictureBox21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox21.TabIndex = 8
        Me.PictureBox21.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.Label41)
        Me.TabPage4.Controls.Add(Me.Label40)
        Me.TabPage4.Controls.Add(Me.Label39)
        Me.TabPage4.Controls.Add(Me.Maska23)
        Me.TabPage4.Controls.Add(Me.Maska22)
        Me.TabPage4.Controls.Add(Me.PictureBox26)
        Me.TabPage4.Controls.Add(Me.PictureBox25)
        Me.TabPage4.Controls.Add(Me.PictureBox24)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(348, 347)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Ugradni Elementi"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(97, 642)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(132, 28)
        Me.Label41.TabIndex = 31
        Me.Label41.Text = "Viseci Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "podgradni Aspirator"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(97, 452)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(132, 28)
        Me.Label40.TabIndex = 30
        Me.Label40.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sa Ugradnom Rernom"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(97, 212)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(132, 28)
        Me.Label39.TabIndex = 29
        Me.Label39.Text = "Donji Element " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sudomasina"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Maska23
        '
        Me.Maska23.Image = CType(resources.GetObject("Maska23.Image"), System.Drawing.Image)
        Me.Maska23.Location = New System.Drawing.Point(65, 491)
        Me.Maska23.Name = "Maska23"
        Me.Maska23.Size = New System.Drawing.Size(36, 40)
        Me.Maska23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska23.TabIndex = 28
        Me.Maska23.TabStop = False
        Me.Maska23.Visible = False
        '
        'Maska22
        '
        Me.Maska22.Image = CType(resources.GetObject("Maska22.Image"), System.Drawing.Image)
        Me.Maska22.Location = New System.Drawing.Point(70, 250)
        Me.Maska22.Name = "Maska22"
        Me.Maska22.Size = New System.Drawing.Size(36, 40)
        Me.Maska22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Maska22.TabIndex = 27
        Me.Maska22.TabStop = False
        Me.Maska22.Visible = False
        '
        'PictureBox26
        '
        Me.PictureBox26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(113, 490)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(102, 150)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 11
        Me.PictureBox26.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox25.Image = CType(resources.GetObject("PictureBox25.Image"), System.Drawing.Image)
        Me.PictureBox25.Location = New System.Drawing.Point(113, 250)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(102, 200)
        Me.PictureBox25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox25.TabIndex = 10
        Me.PictureBox25.TabStop = False
        '
        'PictureBox24
        '
        Me.PictureBox24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox24.Image = CType(resources.GetObject("PictureBox24.Image"), System.Drawing.Image)
        Me.PictureBox24.Location = New System.Drawing.Point(113, 10)
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.Size = New System.Drawing.Size(101, 200)
        Me.PictureBox24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox24.TabIndex = 9
        Me.PictureBox24.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(371, 502)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Modeli Elemenata"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska14s, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Maska21e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska21d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska21c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska20e, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska20d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska20c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19j, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19i, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19h, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19g, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19f, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska21b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska21a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska20b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska20a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.Maska23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Maska22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
