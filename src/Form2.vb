' The load handler sizes Form2's panels to the window height, fills four combo boxes with fixed
' options and copies values from Form7's text boxes into this form once. Clicking PictureBox1
' sends those values into Form10, together with PictureBox1's and Maska2's images. It also clears
' Form10's lists, resets many of its inputs to fixed defaults, hides or repositions some controls,
' and shows Form10 inside Form1 to the right of this form. Form10 is the language's default
' instance, so every click reuses the same window, and disposing Form2 closes it.
Partial Public Class Form2
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Maska2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Maska20a As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox62 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox61 As System.Windows.Forms.PictureBox
    Friend WithEvents brojac3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox60 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska21b As System.Windows.Forms.PictureBox
    Friend WithEvents Maska21a As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox63 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox64 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox68 As System.Windows.Forms.PictureBox
    Friend WithEvents brojac4 As System.Windows.Forms.Label
    Friend WithEvents Maska19j As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19i As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19h As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19g As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19f As System.Windows.Forms.PictureBox
    Friend WithEvents Maska21e As System.Windows.Forms.PictureBox
    Friend WithEvents Maska21d As System.Windows.Forms.PictureBox
    Friend WithEvents Maska21c As System.Windows.Forms.PictureBox
    Friend WithEvents Maska20e As System.Windows.Forms.PictureBox
    Friend WithEvents Maska20d As System.Windows.Forms.PictureBox
    Friend WithEvents Maska20c As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents kantfront As System.Windows.Forms.Label

    ''' <summary>
    ''' Closing Form10 here means the window opened by PictureBox1_Click does not stay open after
    ''' this form is disposed.
    ''' </summary>
    Private Sub Form2_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Form10.Close()

    End Sub

    Private Sub Form2_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Heights come from the form's height at load time. For example, a 600-pixel form gives
        ' Panel1 562; with Panel2 at 100, Panel3 becomes 457 and TabControl1 452. Nothing here
        ' runs again on resize.
        Panel1.Height = Me.Height - 38
        Panel3.Height = Panel1.Height - Panel2.Height - 5

        TabControl1.Height = Panel1.Height - Panel2.Height - 10

        ' Label14 sits 55 pixels above Panel3's bottom, and Label13 sits 5 pixels above Label14.
        ' This must come after Panel3's height is set, because Bottom depends on it.
        Label14.Top = Panel3.Bottom - Label14.Height - 55
        Label13.Top = Label14.Top - Label13.Height - 5

        ' The items are appended in code, so each list offers only these fixed choices. The Text
        ' assignments below can still show a value taken from Form7 that is not one of them.
        ComboBox1.Items.Add("1.6")
        ComboBox1.Items.Add("1.8")
        ComboBox2.Items.Add("MDF")
        ComboBox2.Items.Add("Iverica")
        ComboBox3.Items.Add("2.8")
        ComboBox3.Items.Add("3.8")
        ComboBox4.Items.Add("ABS 1 mm")
        ComboBox4.Items.Add("ABS 2 mm")

        ' Values are read from Form7 only at load, so later edits in Form7 do not reach this form.
        ' TextBox3 and TextBox6 to TextBox8 are filled here, but the click handler never passes
        ' them on.
        TextBox6.Text = Form7.TextBox12.Text
        TextBox7.Text = Form7.TextBox13.Text
        TextBox8.Text = Form7.TextBox14.Text


        TextBox1.Text = Form7.TextBox2.Text
        TextBox2.Text = Form7.TextBox3.Text
        TextBox3.Text = Form7.TextBox9.Text
        TextBox4.Text = Form7.TextBox8.Text
        ComboBox1.Text = Form7.TextBox5.Text
        ComboBox3.Text = Form7.TextBox4.Text
        ComboBox4.Text = Form7.TextBox22.Text
        ComboBox2.Text = Form7.TextBox6.Text
        TextBox5.Text = Form7.TextBox10.Text


    End Sub

    ''' <summary>
    ''' Each click fully reconfigures the same Form10 instance, overwriting whatever an earlier
    ''' click or other use left in its fields.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Setting MdiParent before Show makes Form10 open inside Form1. This assignment throws if
        ' Form1 is not an MDI container.
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox1.Image
        Form10.PictureBox1.Location = New Point(40, 21)
        Form10.PictureBox2.Image = Maska2.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        ' Both lists are emptied and the first tab is selected, so no rows from a previous session
        ' remain visible.
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        ' ComboBox3 is cleared before its choices 0, 1 and 2 are added, so repeated clicks do not
        ' pile up duplicates. "2" is preselected further down.
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False
        Form10.TextBox1.Text = ""
        ' The copy does not follow matching names. TextBox1 goes to TextBox2, TextBox2 to
        ' TextBox3, ComboBox3 to ComboBox2 and TextBox5 to TextBox10, while Form10.TextBox1 was
        ' blanked just above.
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
        ' Fixed defaults are written after the controls are enabled, so each click starts Form10
        ' from the same values: 2, two empty boxes, 1 and "Teleskop".
        Form10.ComboBox3.Text = "2"
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""

        Form10.ComboBox6.Text = "1"
        Form10.ComboBox6.Enabled = True

        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True

        Form10.TextBox9.Text = ""
        Form10.TextBox5.Text = "0"
        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True

        Form10.ComboBox14.Enabled = True

        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True

        ' Widths and locations are set to fixed pixel values every time, so this layout holds
        ' whatever Form10 looked like before.
        Form10.TextBox1.Width = 78
        Form10.TextBox19.Visible = False


        Form10.Label34.Visible = False

        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True

        Form10.Label8.Text = "Broj Vrata (kom)"

        Form10.ComboBox3.Visible = True

        ' TextBox18 is moved and then hidden, so its position only matters if other code makes it
        ' visible again.
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False

        ' Only the first plus and minus pair stays visible; the second and third pairs are hidden
        ' for this configuration.
        Form10.plus1.Visible = True
        Form10.minus1.Visible = True

        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False

        Form10.TextBox5.Location = New Point(200, 56)

        Form10.TextBox5.Width = 43
        Form10.TextBox5.Height = 20

        Form10.TextBox6.Location = New Point(183, 82)

        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20

        Form10.TextBox7.Location = New Point(183, 108)

        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20

        ' These three fields are forced to "0" and disabled, so the user cannot change them in
        ' this configuration.
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"

        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False
        ' The label texts set here replace whatever captions Form10 showed before.
        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20
        Form10.Button6.Visible = False

        ' Show comes before positioning. Left becomes this form's right edge: a form at Left 10
        ' with Width 400 places Form10 at 410, with Top at 0.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0


    End Sub

End Class
