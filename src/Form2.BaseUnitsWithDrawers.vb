' Opens the shared Form10 editor as an MDI child of Form1, set up for whichever of three unit
' images on Form2 was clicked. Each handler follows the same steps: copy the clicked image and its
' paired mask, clear Form10's lists and ComboBox3 choices, copy Form2's main fields across, apply
' the variant's defaults, then show Form10 beside Form2. The variants differ mainly in the
' ComboBox6 count (1, 2 or 3), which split fields are editable or computed, and which plus/minus
' buttons appear. Form10 is a single reused instance, so anything left from an earlier opening
' changes only where these handlers set it.
Partial Public Class Form2
    ''' <summary>
    ''' Each thumbnail is paired with a mask image that goes into Form10.PictureBox2: PictureBox8
    ''' with Maska6, PictureBox5 with Maska7, and PictureBox7 with Maska8.
    ''' </summary>
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska8 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska7 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska6 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Single-count variant. ComboBox6 is set to 1, ComboBox3 stays editable at 1, and TextBox6 to
    ''' TextBox8 are all fixed at 0 and disabled, so this variant computes no remaining value.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox8.Click


        ' MdiParent is assigned before Show. The assignment throws unless Form1 is an MDI
        ' container.
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = Me.PictureBox8.Image
        Form10.PictureBox1.Location = New Point(90, 21)
        Form10.PictureBox2.Image = Me.Maska6.Image
        ' Hiding Panel15 and showing Panel5 gives the panel layout that all three handlers use.
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        'Clear insert window
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        ' Returns to the first tab so the reused window does not open on the tab that was selected
        ' last.
        Form10.TabControl1.SelectedIndex = 0
        ' The choices are rebuilt on every opening so repeated clicks do not add duplicate 0, 1
        ' and 2 entries. ComboBox3.Text is set from these choices further down.
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False

        'Get main data
        Form10.TextBox1.Text = ""
        ' Form2's fields map to differently numbered Form10 controls: Me.TextBox1 goes to TextBox2
        ' and Me.ComboBox3 to ComboBox2. The other two handlers subtract both of these, with
        ' TextBox4, in their formulas.
        Form10.TextBox2.Text = Me.TextBox1.Text
        Form10.TextBox3.Text = Me.TextBox2.Text
        Form10.TextBox4.Text = Me.TextBox4.Text
        Form10.ComboBox1.Text = Me.ComboBox1.Text
        Form10.ComboBox2.Text = Me.ComboBox3.Text
        Form10.TextBox10.Text = Me.TextBox5.Text

        'Enable all combo boxes and textboxes for maska staticnog broja vrata
        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
        Form10.ComboBox3.Text = "1"
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""
        Form10.ComboBox6.Text = "1"
        Form10.ComboBox6.Enabled = True
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True
        Form10.TextBox9.Text = ""
        Form10.TextBox5.Text = "0"
        Form10.ComboBox14.Enabled = True

        'Mark all delicate items for number of doors variable
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 78 'Sirina Elementa
        Form10.TextBox19.Visible = False 'Napomena
        Form10.Label34.Visible = False 'Napomena
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False
        Form10.plus1.Visible = True
        Form10.minus1.Visible = True
        Form10.plus2.Visible = False
        Form10.plus3.Visible = False
        Form10.minus2.Visible = False
        Form10.minus3.Visible = False
        Form10.TextBox5.Location = New Point(200, 56)
        Form10.TextBox5.Width = 43
        Form10.TextBox5.Height = 20
        ' Restores TextBox6 to the wide 78-pixel layout at x=183, undoing the narrow layout that
        ' the PictureBox7 handler applies to the same control.
        Form10.TextBox6.Location = New Point(183, 82)
        Form10.TextBox6.Width = 78
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20
        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True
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
        ' Show comes after all setup so the window appears already filled in. The position is set
        ' afterwards and puts Form10's left edge at Form2's right edge, at the top.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub

    ''' <summary>
    ''' Two-count variant. ComboBox6 is set to 2, ComboBox3 to ComboBox5 are locked at 0, and the
    ''' read-only TextBox6 receives the whole remaining value.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox5.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = Me.PictureBox5.Image
        Form10.PictureBox1.Location = New Point(90, 21)
        Form10.PictureBox2.Image = Me.Maska7.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        'Clear insert window
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False

        'Get main data
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = Me.TextBox1.Text
        Form10.TextBox3.Text = Me.TextBox2.Text
        Form10.TextBox4.Text = Me.TextBox4.Text
        Form10.ComboBox1.Text = Me.ComboBox1.Text
        Form10.ComboBox2.Text = Me.ComboBox3.Text
        Form10.TextBox10.Text = Me.TextBox5.Text

        'Enable all combo boxes and textboxes for maska PVC STANGE numero uno
        Form10.ComboBox2.Enabled = True
        ' Locked at 0 here, whereas the PictureBox8 handler leaves ComboBox3 editable at 1.
        Form10.ComboBox3.Enabled = False
        Form10.ComboBox4.Enabled = False
        Form10.ComboBox5.Enabled = False
        Form10.ComboBox3.Text = "0"
        Form10.ComboBox4.Text = "0"
        Form10.ComboBox5.Text = "0"
        Form10.ComboBox6.Text = "2"
        Form10.ComboBox6.Enabled = True
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True
        Form10.TextBox9.Text = ""
        Form10.TextBox5.Text = "0"
        Form10.ComboBox14.Enabled = True

        'Mark all delicate items for number of doors variable
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 78 'Sirina Elementa
        Form10.TextBox19.Visible = False 'Napomena
        Form10.Label34.Visible = False 'Napomena
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False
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
        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True
        ' TextBox6 is read-only and is filled by the formula below. That formula runs after
        ' TextBox5 was reset to 0 and ComboBox2 was copied, so on opening it equals TextBox2 minus
        ' TextBox4 minus ComboBox2.
        Form10.TextBox6.Enabled = False
        ' Val reads each field with "." as the decimal separator whatever the culture, and reads
        ' empty or non-numeric text as far as it is a number (0 if not at all).
        ' Example: 72 - 10 - 1.8 - 0 = 60.2.
        Form10.TextBox6.Text = CStr(Val(Form10.TextBox2.Text) - Val(Form10.TextBox4.Text) - Val(Form10.ComboBox2.Text) - Val(Form10.TextBox5.Text))
        Form10.TextBox7.Text = "0"
        Form10.TextBox8.Text = "0"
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
    ''' Three-count variant. ComboBox6 is set to 3, a second pair of plus/minus buttons is shown,
    ''' and TextBox6 becomes an editable narrow field while TextBox7 holds the remainder.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox7.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = Me.PictureBox7.Image
        Form10.PictureBox1.Location = New Point(90, 21)
        Form10.PictureBox2.Image = Me.Maska8.Image
        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        'Clear insert window
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")
        Form10.ComboBox3.Items.Add("1")
        Form10.ComboBox3.Items.Add("2")
        Form10.Panel23.Visible = False

        'Get main data
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = Me.TextBox1.Text
        Form10.TextBox3.Text = Me.TextBox2.Text
        Form10.TextBox4.Text = Me.TextBox4.Text
        Form10.ComboBox1.Text = Me.ComboBox1.Text
        Form10.ComboBox2.Text = Me.ComboBox3.Text
        Form10.TextBox10.Text = Me.TextBox5.Text

        'Enable all combo boxes and textboxes for maska PVC STANGE numero and two
        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = False
        Form10.ComboBox4.Enabled = False
        Form10.ComboBox5.Enabled = False
        Form10.ComboBox3.Text = "0"
        Form10.ComboBox4.Text = "0"
        Form10.ComboBox5.Text = "0"
        Form10.ComboBox6.Text = "3"
        Form10.ComboBox6.Enabled = True
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True
        Form10.TextBox9.Text = ""
        Form10.TextBox5.Text = "0"
        Form10.ComboBox14.Enabled = True

        'Mark all delicate items for number of doors variable
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 78 'Sirina Elementa
        Form10.TextBox19.Visible = False 'Napomena
        Form10.Label34.Visible = False 'Napomena
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = False
        Form10.plus1.Visible = True
        Form10.minus1.Visible = True
        ' Of the three handlers, only this one shows plus2 and minus2, which go with the second
        ' editable field, TextBox6.
        Form10.plus2.Visible = True
        Form10.plus3.Visible = False
        Form10.minus2.Visible = True
        Form10.minus3.Visible = False
        Form10.TextBox5.Location = New Point(200, 56)
        Form10.TextBox5.Width = 43
        Form10.TextBox5.Height = 20
        ' TextBox6 takes the same narrow 43-pixel width at x=200 as TextBox5, the layout these
        ' handlers give to an editable value.
        Form10.TextBox6.Location = New Point(200, 82)
        Form10.TextBox6.Width = 43
        Form10.TextBox6.Height = 20
        Form10.TextBox7.Location = New Point(183, 108)
        Form10.TextBox7.Width = 78
        Form10.TextBox7.Height = 20
        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True
        Form10.TextBox6.Text = "0"
        ' TextBox5 and TextBox6 were both set to 0 just above, so on opening TextBox7 gets the
        ' whole remainder, for example 80 - 12 - 1.8 - 0 - 0 = 66.2. The handler computes this
        ' value once and does not recompute it when those fields change later.
        Form10.TextBox7.Text = CStr(Val(Form10.TextBox2.Text) - Val(Form10.TextBox4.Text) - Val(Form10.ComboBox2.Text) - Val(Form10.TextBox5.Text) - Val(Form10.TextBox6.Text))
        Form10.TextBox8.Text = "0"
        ' Enabled only after the formula has read its 0, so the user can edit this value while
        ' TextBox7 and TextBox8 stay read-only.
        Form10.TextBox6.Enabled = True
        Form10.TextBox7.Enabled = False
        Form10.TextBox8.Enabled = False
        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20
        Form10.Button6.Visible = False
        Form10.Show()
        ' Same placement as the other variants: directly to the right of Form2, at the top.
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

End Class
