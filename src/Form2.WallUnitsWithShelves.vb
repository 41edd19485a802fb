' Three click handlers on Form2's picture boxes each open and preset the shared default instance
' of Form10 for one wall-unit variant, then place it beside Form2 inside Form1. Each handler
' copies its own picture and a mask image into Form10, clears Form10's two list views and fills
' ComboBox3 with a fixed option list. It also carries TextBox3, ComboBox1 and TextBox5 from Form2
' into Form10, and locks or hides the fields the variant does not use. Because Form10 is one
' default instance, whatever an earlier click left in it survives, so each handler writes every
' value it relies on rather than assuming a fresh form. The three handlers differ only in the
' source images, the starting text of TextBox4 and the preset values of ComboBox3 and ComboBox4.
Partial Public Class Form2
    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below attach to these picture boxes; Maska12 and
    ''' Maska13 are read here only for their images, which become the image of Form10's PictureBox2.
    ''' </summary>
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska13 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska12 As System.Windows.Forms.PictureBox

    Private Sub PictureBox9_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox9.Click
        ' Form10 names the project's default form instance, so this handler and the other two all
        ' reconfigure the same window; setting MdiParent to Form1 before Show makes it open as a
        ' child of Form1.
        Form10.MdiParent = Form1

        Form10.PictureBox1.Image = PictureBox9.Image
        Form10.PictureBox1.Location = New Point(40, 45)
        Form10.PictureBox2.Image = Maska12.Image

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True

        ' Clearing both list views drops entries left from any earlier use of the shared instance.
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()


        Form10.TabControl1.SelectedIndex = 0 'za jednostruka vrata nema teleskopa, dvostruka ima

        ' Items.Add appends, so without this Clear each click would grow the list; a second click
        ' would show the five options twice, ten entries in all.
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")

        Form10.Panel23.Visible = False


        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        ' Form10's TextBox10 receives Form2's TextBox5, while Form10's own TextBox5 is forced to
        ' "0" and disabled below; the same name on the two forms refers to different fields.
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = ""
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text

        ' ComboBox2 is pinned to "0" and disabled, while ComboBox3 to ComboBox5 stay editable;
        ' this variant starts with ComboBox3 at "2" and ComboBox4 empty.
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True

        Form10.ComboBox3.Text = "2"
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""

        ' ComboBox6, ComboBox7, TextBox9, TextBox5 and ComboBox14 each get a fixed text and are
        ' disabled, so the user cannot change these values for this variant.
        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False
        Form10.ComboBox14.Enabled = False
        Form10.ComboBox14.Text = "Upusten"
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False

        Form10.TextBox1.Width = 78

        Form10.TextBox19.Visible = False

        Form10.Label34.Visible = False

        Form10.Label2.Text = "Sirina Elementa (cm)"

        Form10.Button10.Visible = True

        Form10.Label8.Text = "Broj Vrata (kom)"

        Form10.ComboBox3.Visible = True

        ' TextBox18 is moved and then hidden, so its position is already set if it is shown again
        ' later.
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False
        Form10.plus1.Visible = False
        Form10.minus1.Visible = False
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False
        ' TextBox5 to TextBox7 are reset to one column at x 183, each 78 by 20 pixels, spaced 26
        ' pixels apart at y 56, 82 and 108, so their layout does not depend on previous use of the
        ' form.
        Form10.TextBox5.Location = New Point(183, 56)
        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"
        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False

        Form10.Label11.Text = "Visina Donjeg dela Veseceg (cm)"
        Form10.TextBox4.Width = 61
        Form10.TextBox4.Height = 20


        Form10.Button6.Visible = True


        ' Left and Top are assigned after Show, so these coordinates are the ones that stand once
        ' the form is displayed.
        Form10.Show()

        ' Form10's left edge is placed at Form2's right edge; with Form2 at Left 10 and Width 400,
        ' Form10 opens at Left 410 and Top 0.
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

    ''' <summary>
    ''' Same setup as PictureBox9_Click except where noted: PictureBox10's image is shown with the
    ''' Maska13 mask instead of Maska12.
    ''' </summary>
    Private Sub PictureBox10_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox10.Click
        Form10.MdiParent = Form1

        Form10.PictureBox1.Image = PictureBox10.Image
        Form10.PictureBox1.Location = New Point(40, 45)
        Form10.PictureBox2.Image = Maska13.Image

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True

        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()


        Form10.TabControl1.SelectedIndex = 0 'za jednostruka vrata nema teleskopa, dvostruka ima

        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")

        Form10.Panel23.Visible = False


        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        Form10.TextBox3.Text = TextBox3.Text
        ' Unlike the PictureBox9 variant, TextBox4 starts at "0" rather than empty.
        Form10.TextBox4.Text = "0"
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text

        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True

        ' This variant starts with ComboBox3 at "0" and ComboBox4 at "1", where the PictureBox9
        ' variant used "2" and an empty ComboBox4.
        Form10.ComboBox3.Text = "0"
        Form10.ComboBox4.Text = "1"
        Form10.ComboBox5.Text = ""

        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False
        Form10.ComboBox14.Enabled = False
        Form10.ComboBox14.Text = "Upusten"
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False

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
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"
        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False

        Form10.Label11.Text = "Visina Donjeg dela Veseceg (cm)"
        Form10.TextBox4.Width = 61
        Form10.TextBox4.Height = 20


        Form10.Button6.Visible = True


        ' Showing before positioning keeps this window's placement the same as in the other
        ' handlers, at Form2's right edge with Top 0.
        Form10.Show()

        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

    ''' <summary>
    ''' Same setup as PictureBox10_Click, including the Maska13 mask and TextBox4 at "0"; only the
    ''' picture and the ComboBox4 preset differ.
    ''' </summary>
    Private Sub PictureBox15_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox15.Click
        Form10.MdiParent = Form1

        Form10.PictureBox1.Image = PictureBox15.Image
        Form10.PictureBox1.Location = New Point(40, 45)
        Form10.PictureBox2.Image = Maska13.Image

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True

        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()


        Form10.TabControl1.SelectedIndex = 0 'za jednostruka vrata nema teleskopa, dvostruka ima

        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")

        Form10.Panel23.Visible = False


        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = "0"
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text

        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True

        ' ComboBox4 starts at "2" here instead of "1", while ComboBox3 stays at "0".
        Form10.ComboBox3.Text = "0"
        Form10.ComboBox4.Text = "2"
        Form10.ComboBox5.Text = ""

        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False
        Form10.ComboBox14.Enabled = False
        Form10.ComboBox14.Text = "Upusten"
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False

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
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"
        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False

        Form10.Label11.Text = "Visina Donjeg dela Veseceg (cm)"
        Form10.TextBox4.Width = 61
        Form10.TextBox4.Height = 20


        Form10.Button6.Visible = True


        ' As in the other handlers, Show comes before Left and Top are set, so the form ends up
        ' beside Form2 at the top of Form1's client area.
        Form10.Show()

        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

End Class
