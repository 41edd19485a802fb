' Three click handlers turn picture-box thumbnails into launchers for Form10. Each one loads the
' clicked image and a paired Maska image into Form10, clears its lists and rebuilds ComboBox3's
' choices. It resets a fixed set of Form10 controls to set texts, enabled states and positions,
' copies three values across from this form, then shows Form10 beside this window. Form10 is
' reached through its default instance, so the same window and its leftover state are reused on
' every click, which is why each handler writes every value again. The handlers differ only in
' their images, the starting ComboBox3 choice and the initial TextBox4 text, so a change to the
' shared setup must be made in all three.
Partial Public Class Form2
    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can attach the click handlers to these
    ''' boxes.
    ''' </summary>
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The Maska boxes are never clicked here; they only hold the second image handed to
    ''' Form10.PictureBox2.
    ''' </summary>
    Friend WithEvents Maska17 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska16 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska15 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Opens Form10 with this thumbnail paired with Maska15. ComboBox3 starts at "1" and TextBox4
    ''' at "0", where the other two handlers leave TextBox4 empty.
    ''' </summary>
    Private Sub PictureBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        ' MdiParent is assigned before Show so Form10 opens inside Form1's client area, and the
        ' Left and Top set at the end are measured in that area.
        Form10.MdiParent = Form1

        Form10.PictureBox1.Image = PictureBox13.Image 'maske
        Form10.PictureBox1.Location = New Point(90, 45)
        Form10.PictureBox2.Image = Maska15.Image 'vrata
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True ''dugmad
        ' Both lists are cleared because the reused Form10 would otherwise still hold rows from
        ' the element opened before.
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0 ''postavljanje tabcontrola na prvu stranicu
        ' Clearing first keeps repeated clicks from stacking duplicate copies of the five choices.
        ' The list always ends as 0, 1, 1/1, 2, 2/1.
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")
        Form10.Panel23.Visible = False ''nevidljiv deo za izradu visokog isuda
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        ' Only the wall depth, material thickness and decor name carry over from this window; the
        ' other fields below are reset.
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = "0" ''kod ovog elementa nema visine gornjeg dela veseceg (samo visina donjeg dela veseceg)
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        ' ComboBox2 and ComboBox6 are pinned to "0", and ComboBox7 and ComboBox14 to fixed texts,
        ' all disabled. Of the combo boxes switched on here, only ComboBox3, 4 and 5 stay open for
        ' the user.
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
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
        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False
        Form10.ComboBox14.Enabled = False
        Form10.ComboBox14.Text = "Upusten"
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        ' The boxes are resized and moved back to a fixed layout on every call, because the reused
        ' Form10 keeps whatever sizes and positions it last had.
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
        ' TextBox5, 6 and 7 stack in one column at x 183. Their tops of 56, 82 and 108 step by 26
        ' pixels, and at a height of 20 that leaves a 6 pixel gap between boxes.
        Form10.TextBox5.Location = New Point(183, 56)
        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20
        ' TextBox6, 7 and 8 get "0" rather than an empty string before they are disabled, so they
        ' show a number even though the user cannot type in them.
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

        ' Show comes before the move so the position is applied to the visible window.
        Form10.Show()
        ' Left + Width is this form's right edge. Form10 opens flush against it at the top of the
        ' parent area, for example at x 300 when this form sits at 0 and is 300 wide.
        Form10.Left = Left + Width
        Form10.Top = 0
    End Sub
    ''' <summary>
    ''' Same setup as PictureBox13_Click but paired with Maska16. ComboBox3 starts at "1/1", a
    ''' choice that exists only because the list is refilled a few lines below.
    ''' </summary>
    Private Sub PictureBox16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        Form10.MdiParent = Form1

        Form10.PictureBox1.Image = PictureBox16.Image 'maske
        Form10.PictureBox1.Location = New Point(90, 45)
        Form10.PictureBox2.Image = Maska16.Image 'vrata
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True ''dugmad
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0 ''postavljanje tabcontrola na prvu stranicu
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")
        Form10.Panel23.Visible = False ''nevidljiv deo za izradu visokog isuda
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        Form10.TextBox3.Text = TextBox3.Text
        ' TextBox4 starts empty here instead of "0", so the user must enter it before anything
        ' further uses the value.
        Form10.TextBox4.Text = ""
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
        ' "1/1" is set after the items are added, so the text matches an entry in the freshly
        ' built list.
        Form10.ComboBox3.Text = "1/1"
        Form10.ComboBox4.Text = ""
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

        Form10.Show()
        Form10.Left = Left + Width
        Form10.Top = 0
    End Sub
    ''' <summary>
    ''' Same setup as PictureBox13_Click, with this thumbnail, Maska17 and ComboBox3 at "1", except
    ''' that TextBox4 starts empty as in PictureBox16_Click.
    ''' </summary>
    Private Sub PictureBox17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Form10.MdiParent = Form1

        Form10.PictureBox1.Image = PictureBox17.Image 'maske
        Form10.PictureBox1.Location = New Point(90, 45)
        Form10.PictureBox2.Image = Maska17.Image 'vrata
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True ''dugmad
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0 ''postavljanje tabcontrola na prvu stranicu
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")
        Form10.Panel23.Visible = False ''nevidljiv deo za izradu visokog isuda
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        ' As in the other handlers, TextBox3, ComboBox1 and TextBox5 of this form are read at
        ' click time, so edits made afterward here are not seen by the open Form10.
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = ""
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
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
        ' These coordinates and sizes must match those in the other two handlers, or Form10's
        ' layout will change depending on which thumbnail was clicked last.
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

        ' Clicking another thumbnail while Form10 is open rewrites the same window in place and
        ' moves it back beside this form.
        Form10.Show()
        Form10.Left = Left + Width
        Form10.Top = 0
    End Sub

End Class
