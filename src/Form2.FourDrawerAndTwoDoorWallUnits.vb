' Three click handlers on Form2 each load one cabinet type into the shared Form10 window and open
' it as an MDI child of Form1. Every handler works in the same order. It sets the picture and
' mask, clears both lists and the ComboBox3 choices, copies values from Form2's own fields,
' enables or hides Form10 controls, moves the TextBox5–TextBox7 fields, and finally shows and
' places the window. PictureBox6 sets up an editable layout with a computed TextBox8, while
' PictureBox14 and PictureBox12 share a layout with most numeric fields locked at zero. Because
' Form10 is reused between clicks, each handler must set every control the others change, or
' values from the previously chosen cabinet remain.
Partial Public Class Form2
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska9 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska11 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska10 As System.Windows.Forms.PictureBox

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

        ' Form10 is the form's default instance, so each click reconfigures and re-shows the same
        ' window instead of creating a new one.
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox6.Image
        Form10.PictureBox1.Location = New System.Drawing.Point(90, 21)
        Form10.PictureBox2.Image = Maska9.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        ' Clearing before adding keeps the list at exactly these three entries, however many times
        ' the picture is clicked.
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False


        Form10.TextBox1.Text = ""
        ' Form2 fields land in differently numbered Form10 fields: TextBox1 goes to TextBox2,
        ' TextBox2 to TextBox3, and ComboBox3 to ComboBox2. The TextBox8 calculation below reads
        ' TextBox2, TextBox4 and ComboBox2, so it depends on these copies.
        Form10.TextBox2.Text = TextBox1.Text
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox2.Text = ComboBox3.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Enabled = True
        ' ComboBox3 is locked at "0" here, while ComboBox6 and ComboBox7 stay editable with "4"
        ' and "Teleskop" preset; the other two handlers lock ComboBox6 and ComboBox7 and unlock
        ' ComboBox3.
        Form10.ComboBox3.Enabled = False
        Form10.ComboBox4.Enabled = False
        Form10.ComboBox5.Enabled = False
        Form10.ComboBox3.Text = "0"
        Form10.ComboBox4.Text = "0"
        Form10.ComboBox5.Text = "0"
        Form10.ComboBox6.Text = "4"
        Form10.ComboBox6.Enabled = True
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True
        Form10.TextBox9.Text = ""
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
        Form10.TextBox18.Location = New System.Drawing.Point(188, 163)
        Form10.TextBox18.Visible = False
        Form10.plus1.Visible = True
        Form10.minus1.Visible = True
        Form10.plus2.Visible = True
        Form10.plus3.Visible = True
        Form10.minus2.Visible = True
        Form10.minus3.Visible = True

        ' TextBox5 to TextBox7 are narrowed to 43 and moved to x 200 with the plus and minus
        ' controls shown. The other handlers widen them to 78 at x 183 and hide those controls, so
        ' position, width and height must all be reset here.
        Form10.TextBox5.Location = New System.Drawing.Point(200, 56)

        Form10.TextBox5.Width = 43
        Form10.TextBox5.Height = 20

        Form10.TextBox6.Location = New System.Drawing.Point(200, 82)

        Form10.TextBox6.Width = 43
        Form10.TextBox6.Height = 20

        Form10.TextBox7.Location = New System.Drawing.Point(200, 108)

        Form10.TextBox7.Width = 43

        Form10.TextBox7.Height = 20

        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True
        ' TextBox6 and TextBox7 are zeroed before the TextBox8 calculation, so leftovers from a
        ' previously loaded cabinet are not subtracted.
        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        ' Runs after TextBox5, TextBox6, TextBox7 and ComboBox2 are set, so it uses this cabinet's
        ' values and not the previous ones. Val reads each field as far as it is a number, with "."
        ' as the decimal separator. Example: 80 - 10 - 2 - 0 - 0 - 0 gives 68.
        Form10.TextBox8.Text = Val(Form10.TextBox2.Text) - Val(Form10.TextBox4.Text) - Val(Form10.ComboBox2.Text) - Val(Form10.TextBox5.Text) - Val(Form10.TextBox6.Text) - Val(Form10.TextBox7.Text)
        Form10.TextBox6.Enabled = True
        Form10.TextBox7.Enabled = True
        ' Disabled so TextBox8 only shows the computed remainder and cannot be typed into.
        Form10.TextBox8.Enabled = False


        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = False


        ' Show comes before Left and Top are set. Left is Form2's left edge plus its width, so
        ' with Form2 at Left 10 and Width 300, Form10 opens at Left 310, with Top 0 at the top.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub
    
    ''' <summary>
    ''' Loads the PictureBox14 cabinet with its door count preset to "2" and every numeric field
    ''' except those set from Form2 fixed at zero.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click


        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox14.Image
        Form10.PictureBox1.Location = New System.Drawing.Point(40, 45)
        Form10.PictureBox2.Image = Maska10.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        ' Unlike the PictureBox6 handler, ComboBox3 here also offers "1/1" and "2/1".
        Form10.ComboBox3.Items.Add("1/1")
        Form10.ComboBox3.Items.Add("2")
        Form10.ComboBox3.Items.Add("2/1")
        Form10.Panel23.Visible = False


        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        ' Only TextBox3, ComboBox1 and TextBox10 are taken from Form2 here. TextBox2 starts empty
        ' and TextBox4 starts at "0".
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = "0"
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        ' ComboBox2 is forced to "0" and locked. TextBox5, TextBox9, ComboBox6, ComboBox7 and
        ' ComboBox14 are also locked with fixed values, so ComboBox3 to ComboBox5 are the only
        ' combo boxes left editable among these.
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
        Form10.ComboBox3.Text = "2"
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
        Form10.TextBox18.Location = New System.Drawing.Point(188, 163)
        Form10.TextBox18.Visible = False
        ' Hidden here and shown again by the PictureBox6 handler, so each handler sets all six
        ' explicitly.
        Form10.plus1.Visible = False
        Form10.minus1.Visible = False
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False

        ' The 78-wide layout at x 183 overwrites the narrower placement that the PictureBox6
        ' handler may have left behind.
        Form10.TextBox5.Location = New System.Drawing.Point(183, 56)

        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20

        Form10.TextBox6.Location = New System.Drawing.Point(183, 82)

        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20

        Form10.TextBox7.Location = New System.Drawing.Point(183, 108)

        Form10.TextBox7.Width = 78

        Form10.TextBox7.Height = 20

        Form10.TextBox6.Text = "0"
        Form10.TextBox7.Text = "0"
        ' TextBox8 is set to "0" directly rather than computed from the other fields as in the
        ' PictureBox6 handler.
        Form10.TextBox8.Text = "0"
        Form10.TextBox6.Enabled = False
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False


        ' The label text, TextBox4 width of 61 and visible Button6 differ from the PictureBox6
        ' handler, which sets them back to its own values.
        Form10.Label11.Text = "Visina Donjeg dela Veseceg (cm)"
        Form10.TextBox4.Width = 61
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = True

        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub

    ''' <summary>
    ''' Identical to the PictureBox14 handler except for the image and mask, the preset ComboBox3
    ''' value "2/1", and an empty TextBox4 instead of "0". Shared settings changed in one of these
    ''' two handlers need the same change in the other.
    ''' </summary>
    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click


        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox12.Image
        Form10.PictureBox1.Location = New System.Drawing.Point(40, 45)
        Form10.PictureBox2.Image = Maska11.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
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
        ' Left empty here, whereas the PictureBox14 handler presets it to "0".
        Form10.TextBox4.Text = ""
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
        ' "2/1" is one of the five entries added just above, so the preset matches a listed
        ' choice.
        Form10.ComboBox3.Text = "2/1"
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
        Form10.TextBox18.Location = New System.Drawing.Point(188, 163)
        Form10.TextBox18.Visible = False
        Form10.plus1.Visible = False
        Form10.minus1.Visible = False
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False

        Form10.TextBox5.Location = New System.Drawing.Point(183, 56)

        Form10.TextBox5.Width = 78
        Form10.TextBox5.Height = 20

        Form10.TextBox6.Location = New System.Drawing.Point(183, 82)

        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20

        Form10.TextBox7.Location = New System.Drawing.Point(183, 108)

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


        ' Same placement as the other handlers: Show first, then Left at Form2's right edge and
        ' Top at 0.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub
End Class
