' Two click handlers set up the shared default instance of Form10 as an MDI child of Form1 for one
' of two element kinds, and the remaining handlers give mouse-over feedback on two tab pages. Each
' click handler clears Form10's lists and rewrites many of its labels, field values, enabled
' flags, positions and sizes. It copies a few of Form2's own inputs across, then shows Form10 and
' places it against Form2's right edge. The hover handlers come in two groups, one per tab page.
' Moving over a picture turns its paired label gray and every other label of that group black.
' Moving over the page background turns the whole group black again and copies two images into two
' display pictures.
Partial Public Class Form2
    ''' <summary>
    ''' Sets up Form10 for the element shown in PictureBox26. Form10 is used through its default
    ''' instance, so it can still hold values from an earlier setup. That is why this handler writes
    ''' every field it relies on rather than only the ones that differ from the designer defaults.
    ''' </summary>
    Private Sub PictureBox26_Click(sender As Object, e As EventArgs) Handles PictureBox26.Click
        ' MdiParent is assigned before Show so that Form10 opens inside Form1; Windows Forms
        ' throws if Form1 is not an MDI container.
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox26.Image
        Form10.PictureBox1.Location = New Point(90, 45)
        ' The second picture gets Maska23's image here; the PictureBox24 handler sets it to
        ' Nothing instead, so the two setups never share an overlay.
        Form10.PictureBox2.Image = Maska23.Image

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        ' Emptying both lists and selecting the first tab means nothing entered during a previous
        ' opening of Form10 is carried into this one.
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0

        ' ComboBox3's choices are cut down to the single entry "1", which matches the Text it is
        ' given a few lines below.
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("1")

        Form10.Panel23.Visible = False

        ' Only TextBox3, ComboBox1 and TextBox10 are filled from Form2 (from TextBox3, ComboBox1
        ' and TextBox5); TextBox1, TextBox2 and TextBox4 start empty.
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = ""
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        ' ComboBox2 is fixed at "0" and locked, whereas the PictureBox24 setup copies a value into
        ' it and leaves it editable.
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
        ' These fields get fixed values and are disabled, so the user sees them but cannot change
        ' them for this element kind.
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
        ' Width, visibility and location are stated outright rather than relying on designer
        ' values, so the layout comes out the same whatever state Form10 was left in.
        Form10.TextBox1.Width = 78
        Form10.TextBox19.Visible = False
        Form10.Label34.Visible = False

        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        ' TextBox18 is moved to its slot but kept hidden, so it already sits in the right place if
        ' other code makes it visible.
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False
        Form10.plus1.Visible = False
        Form10.minus1.Visible = False
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False
        ' TextBox5, TextBox6 and TextBox7 are stacked in one column at x = 183, each 78 by 20
        ' pixels. Their tops are 26 pixels apart: 56, 82, 108.
        Form10.TextBox5.Location = New Point(183, 56)
        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20
        ' Together with TextBox5 and TextBox9 above, all five numeric boxes start at "0" and are
        ' disabled.
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"
        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False

        Form10.Label11.Text = "Visina Aspiratora (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20
        Form10.Button6.Visible = False
        ' Show comes before the position is set. Left = Me.Left + Me.Width puts Form10 flush
        ' against Form2's right edge; for example, Form2 at Left 10 with Width 400 gives Form10 a
        ' Left of 410. Top 0 is the top of Form1's client area, because Form10 is an MDI child
        ' there.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub
    ''' <summary>
    ''' Same sequence as the PictureBox26 handler, but for the element shown in PictureBox24. It
    ''' places the main picture 24 pixels higher (y = 21), shows no overlay image and copies more of
    ''' Form2's inputs. It also leaves ComboBox2 editable while locking ComboBox4 and ComboBox5.
    ''' </summary>
    Private Sub PictureBox24_Click(sender As Object, e As EventArgs) Handles PictureBox24.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox24.Image
        Form10.PictureBox1.Location = New Point(90, 21)
        Form10.PictureBox2.Image = Nothing

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0

        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("1")

        Form10.Panel23.Visible = False

        Form10.TextBox1.Text = ""
        ' Form2's TextBox1, TextBox2 and TextBox4 feed Form10's TextBox2, TextBox3 and TextBox4.
        ' ComboBox1 is copied straight across and ComboBox3 feeds ComboBox2.
        Form10.TextBox2.Text = TextBox1.Text
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox2.Text = ComboBox3.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = False
        Form10.ComboBox5.Enabled = False

        Form10.ComboBox3.Text = "1"
        ' ComboBox4 and ComboBox5 are set to "0" here; the other setup leaves them blank and
        ' enabled.
        Form10.ComboBox4.Text = "0"
        Form10.ComboBox5.Text = "0"
        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = False
        Form10.TextBox1.Width = 78
        Form10.TextBox19.Visible = False
        Form10.Label34.Visible = False


        ' Label2 and Label11 are renamed in each setup, so Form10's caption text depends on which
        ' picture was clicked last.
        Form10.Label2.Text = "Sirina Sudomasine (cm)"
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
        ' All five numeric boxes are zeroed and disabled in one block here.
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
        ' Form10 is shown and placed the same way as in the PictureBox26 handler: flush against
        ' Form2's right edge at the top of Form1's client area.
        Form10.Button6.Visible = False
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

    ''' <summary>
    ''' MouseMove fires over and over while the pointer travels across the page, so this reset runs
    ''' on every movement, not once on entry. Child pictures raise their own MouseMove instead of
    ''' this one. So this handler runs only over bare page area, and leaving a picture onto the
    ''' background clears its highlight.
    ''' </summary>
    Private Sub TabPage1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseMove
        ' All nine labels of the first group are set black, so no label stays gray once the
        ' pointer is off every picture.
        Label15.ForeColor = Color.Black
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black

        ' PictureBox27 and PictureBox28 are given the images of PictureBox31 and PictureBox32
        ' whenever the pointer is over the page background.
        PictureBox27.Image = PictureBox31.Image
        PictureBox28.Image = PictureBox32.Image
    End Sub

    ''' <summary>
    ''' First-group pairs: PictureBox2→Label15, 1→16, 3→18, 19→31, 4→19, 8→20, 5→21, 7→22, 6→23.
    ''' Each handler grays its own label and blackens the other eight. That way at most one label is
    ''' gray, even when the pointer moves straight from one picture to the next. A new pair must be
    ''' added to every handler in the group and to TabPage1_MouseMove.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        Label15.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label16 for PictureBox1 and blackens the other eight labels of the first group.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    PictureBox1.MouseMove
        Label16.ForeColor = Color.Gray
        Label15.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label18 for PictureBox3; the rest of the group is set black as in every handler of
    ''' this set.
    ''' </summary>
    Private Sub PictureBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove
        Label18.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' PictureBox19 pairs with Label31, the one label of the first group outside the 15–23 run.
    ''' </summary>
    Private Sub PictureBox19_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseMove
        Label31.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Grays Label19 for PictureBox4 and blackens the rest of the group.
    ''' </summary>
    Private Sub PictureBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox4.MouseMove
        Label19.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label20 for PictureBox8 and blackens the rest of the group.
    ''' </summary>
    Private Sub PictureBox8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseMove
        Label20.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label21 for PictureBox5 and blackens the rest of the group.
    ''' </summary>
    Private Sub PictureBox5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove
        Label21.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label23.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Grays Label22 for PictureBox7 and blackens the rest of the group.
    ''' </summary>
    Private Sub PictureBox7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove
        Label22.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label23.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label23 for PictureBox6 and blackens the rest of the group.
    ''' </summary>
    Private Sub PictureBox6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove
        Label23.ForeColor = Color.Gray
        Label16.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black
        Label22.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Reset for the second tab page. It covers eleven labels (24 to 35, except 31, which belongs
    ''' to the first group) and copies PictureBox35 and PictureBox36 into PictureBox39 and
    ''' PictureBox40.
    ''' </summary>
    Private Sub TabPage3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage3.MouseMove
        Label24.ForeColor = Color.Black
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
        PictureBox39.Image = PictureBox35.Image
        PictureBox40.Image = PictureBox36.Image
    End Sub

    ''' <summary>
    ''' Second-group pairs: PictureBox14→Label24, 12→25, 9→26, 10→27, 15→28, 20→33, 13→29, 16→30,
    ''' 17→32. Each handler blackens the other ten labels of the group, including Label34 and
    ''' Label35.
    ''' </summary>
    Private Sub PictureBox14_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox14.MouseMove
        Label24.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label25 for PictureBox12 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox12.MouseMove
        Label25.ForeColor = Color.Gray
        Label24.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label26 for PictureBox9 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseMove
        Label26.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label27 for PictureBox10 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox10.MouseMove
        Label27.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label28 for PictureBox15 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox15_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox15.MouseMove
        Label28.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' PictureBox20 pairs with Label33, which sits between Label28 and Label29 in the order these
    ''' handlers use.
    ''' </summary>
    Private Sub PictureBox20_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseMove
        Label33.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label29 for PictureBox13 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox13_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox13.MouseMove
        Label29.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label30 for PictureBox16 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox16_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox16.MouseMove
        Label30.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Grays Label32 for PictureBox17 and blackens the other ten labels of the second group.
    ''' </summary>
    Private Sub PictureBox17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox17.MouseMove
        Label32.ForeColor = Color.Gray
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label35.ForeColor = Color.Black
    End Sub
End Class
