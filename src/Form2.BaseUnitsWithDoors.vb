' Three click handlers turn a picture on Form2 into a preset for Form10. Each one makes Form10 an
' MDI child of Form1, copies the clicked picture and a matching Maska image into it, clears its
' lists, carries over shared entries from Form2, sets the preset controls to fixed values, and
' then shows it. The same Form10 is reused on every click, so each handler writes every control
' that any preset changes, and nothing from an earlier preset lingers. The presets differ only in
' the picture's x position, the mask, the ComboBox3 value, and whether ComboBox6, ComboBox7,
' TextBox5, TextBox9 and the plus1/minus1 pair are active.
Partial Public Class Form2
    ''' <summary>
    ''' These are declared WithEvents so the Handles clauses below can attach to PictureBox3 and
    ''' PictureBox4; the Maska boxes are never clicked here and only lend their Image to
    ''' Form10.PictureBox2.
    ''' </summary>
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska1 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska5 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska3 As System.Windows.Forms.PictureBox



    ''' <summary>
    ''' Preset with no drawer inputs: the door count is "2", ComboBox6 and ComboBox7 are locked, and
    ''' TextBox5 through TextBox9 are all fixed at "0" and disabled.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click


        Form10.MdiParent = Form1


        Form10.PictureBox1.Image = PictureBox2.Image
        Form10.PictureBox1.Location = New Point(40, 21)
        Form10.PictureBox2.Image = Maska1.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True

        ' The item list is cleared before "0", "1" and "2" are added again, so repeated clicks
        ' don't pile up duplicates; the Text set further down always picks one of these three.
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False

        Form10.TextBox1.Text = ""
        ' Field names don't line up between the forms: Form2's TextBox1, TextBox2 and ComboBox3
        ' feed Form10's TextBox2, TextBox3 and ComboBox2, and Form2's TextBox5 goes to TextBox10.
        ' Form10's TextBox1 is emptied rather than copied.
        Form10.TextBox2.Text = TextBox1.Text
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox2.Text = ComboBox3.Text

        Form10.TextBox10.Text = TextBox5.Text

        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True

        Form10.ComboBox3.Text = "2"
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""

        ' This type keeps ComboBox6 at "0" and locked; the presets with drawers enable it.
        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False


        ' ComboBox7 is set to "Teleskop" in all three presets; only the PictureBox3 preset leaves
        ' it enabled.
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False

      

        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 78

        Form10.TextBox19.Visible = False
        Form10.Label34.Visible = False
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False


        ' All six plus/minus buttons are hidden here; the PictureBox3 preset is the one that shows
        ' plus1 and minus1.
        Form10.plus1.Visible = False
        Form10.minus1.Visible = False
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False

        ' TextBox5 to TextBox7 are put back at x 183 with width 78 on every click, because the
        ' PictureBox3 preset moves and narrows TextBox5 and that layout would otherwise carry
        ' over.
        Form10.TextBox5.Location = New Point(183, 56)
        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20


        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"

        Form10.TextBox5.Enabled = False
        Form10.TextBox9.Enabled = False
        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False


        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = False

        ' Form10 is shown first and then placed with its left edge at Form2's right edge and Top
        ' at 0; for example, Form2 at Left 10 and Width 300 puts Form10 at Left 310.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0


    End Sub


    ''' <summary>
    ''' Drawer preset: the door count stays "2", but ComboBox6 starts at "2" and is left enabled,
    ''' along with ComboBox7, TextBox5 and TextBox9.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox3.Image
        Form10.PictureBox1.Location = New Point(40, 21)
        Form10.PictureBox2.Image = Maska3.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True

        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False

        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = TextBox1.Text
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox2.Text = ComboBox3.Text

        Form10.TextBox10.Text = TextBox5.Text

        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True

        Form10.ComboBox3.Text = "2"
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""

        Form10.ComboBox6.Text = "2"
        Form10.ComboBox6.Enabled = True


        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True

        ' TextBox9 is left empty instead of "0" and enabled, so it waits for the user's entry;
        ' TextBox5 starts at "0" and is enabled as well.
        Form10.TextBox9.Text = ""
        Form10.TextBox5.Text = "0"
        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True


        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 78

        Form10.TextBox19.Visible = False
        Form10.Label34.Visible = False
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False


        ' plus1 and minus1 are the only plus/minus buttons shown in any of the three presets; the
        ' other four stay hidden.
        Form10.plus1.Visible = True

        Form10.minus1.Visible = True
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False

        ' Like every preset with drawers, this one shows plus1 and minus1 and narrows this box.
        ' At x 200 with width 43 it ends at 243, still inside the 183 to 261 span the other
        ' presets use. That leaves 17 px on the left and 18 px on the right.
        Form10.TextBox5.Location = New Point(200, 56)
        Form10.TextBox5.Width = 43
        Form10.TextBox5.Height = 20
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20


        ' Unlike TextBox5 and TextBox9, TextBox6, TextBox7 and TextBox8 keep the locked "0" they
        ' get in the other presets.
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"

        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False


        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = False


        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub

   
    ''' <summary>
    ''' Single-door preset: it matches the PictureBox2 preset except for the picture offset, the
    ''' Maska5 mask and a door count of "1".
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click

        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox4.Image
        ' The picture sits at x 90 instead of the 40 used by the other two presets.
        Form10.PictureBox1.Location = New Point(90, 21)
        Form10.PictureBox2.Image = Maska5.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True

        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False

        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = TextBox1.Text
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox2.Text = ComboBox3.Text

        Form10.TextBox10.Text = TextBox5.Text

        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True

        Form10.ComboBox3.Text = "1"
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""

        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False

        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False

        ' TextBox9 and TextBox5 get their "0" here but are disabled only further down; nothing in
        ' between touches them, so the end state matches the PictureBox2 preset.
        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"

    
        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 78

        Form10.TextBox19.Visible = False
        Form10.Label34.Visible = False
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False


        Form10.plus1.Visible = False
        Form10.minus1.Visible = False
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False

        Form10.TextBox5.Location = New Point(183, 56)
        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20


     
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False

        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"

        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False

        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = False

        ' The placement matches the other presets, so Form10 opens beside Form2 at Top 0 whichever
        ' picture is clicked.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub
End Class
