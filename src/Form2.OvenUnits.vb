' Three click handlers on picture tiles each set up the shared Form10 editor for one kind of unit,
' then show it as an MDI child of Form1 just to the right of this form. Each handler copies the
' clicked tile's image and a mask image into Form10, clears its two list views and selects the
' first tab. It also copies dimension values from this form's controls and resets the Form10
' controls it uses. Form10 is one default instance reused by all three handlers, so anything a
' handler does not set stays as the last handler left it. PictureBox22 and PictureBox23 use almost
' the same layout with Panel23 shown, while PictureBox25 hides Panel23 and sets up the drawer and
' height fields instead.
Partial Public Class Form2
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska21 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska20 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska22 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska20b As System.Windows.Forms.PictureBox

    Private Sub PictureBox22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click

        ' The parent is assigned on each click before Show, so Form10 always opens inside Form1.
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox22.Image
        Form10.PictureBox1.Location = New Point(90, 21)

        ' Clearing before adding keeps exactly two entries in ComboBox15 however many times a tile
        ' is clicked, with "Ne" preselected.
        Form10.ComboBox15.Items.Clear()
        Form10.ComboBox15.Items.Add("Da")
        Form10.ComboBox15.Items.Add("Ne")
        Form10.ComboBox15.Text = "Ne"


        'vraca na velicinu prozora za vanjske dimenzije (69 barem za 2.1) (92 barem za 2.2)
        Form10.Panel20.Height = 79
        Form10.Panel23.Height = 340

        ' brojac3 holds the mask variant as text, and Visual Basic converts it to a number for the
        ' comparison; any value other than 1, 2 or 3 leaves PictureBox2 showing whatever image it
        ' had before.
        If brojac3.Text = 1 Then

            Form10.PictureBox2.Image = Maska20.Image

        ElseIf brojac3.Text = 2 Then

            Form10.PictureBox2.Image = Maska20a.Image

        ElseIf brojac3.Text = 3 Then

            Form10.PictureBox2.Image = Maska20b.Image

        End If

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        ' Both list views are emptied so that entries from a previously opened unit do not carry
        ' over into this one.
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()

        Form10.TabControl1.SelectedIndex = 0

        'MASKA 20
        'VRACA OSTALE MASKE NA PREZENTABILNE VRIJESTNOSTI
        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.Label34.Visible = False
        Form10.TextBox19.Visible = False

        ' These width and label values undo layout changes that other setups may have made to the
        ' same Form10 controls.
        Form10.TextBox1.Width = 78
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""


        ' Depth, plinth height and the TextBox5 value are carried over from this form, while the
        ' width is left empty for entry.
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox3.Text = ""
        Form10.ComboBox6.Text = ""

        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = False

        ' Form10's TextBox10 takes this form's TextBox5, while its TextBox20 and TextBox21 start
        ' empty.
        Form10.TextBox10.Text = TextBox5.Text
        Form10.TextBox20.Text = ""
        Form10.TextBox21.Text = ""

        ' This handler starts TextBox22 at "0", whereas the PictureBox23 handler leaves it empty.
        Form10.TextBox22.Text = "0"


        ' Panel23 must be moved and shown again here, because the PictureBox25 handler hides it on
        ' the same Form10 instance.
        Form10.Panel23.Location = New Point(0, 132)
        Form10.Panel23.Visible = True
        ' ComboBox9 offers only one entry, which is also selected, so the unit type cannot be
        ' changed from the list.
        Form10.ComboBox9.Items.Clear()
        Form10.ComboBox9.Items.Add("sa Ugradnom Rernom")
        Form10.ComboBox9.Text = "sa Ugradnom Rernom"
        Form10.ComboBox10.Items.Clear()
        ' ComboBox10 and ComboBox11 are cleared and then filled with "0" to "5", so each always
        ' holds six choices.
        Form10.ComboBox10.Items.Add("0")
        Form10.ComboBox10.Items.Add("1")
        Form10.ComboBox10.Items.Add("2")
        Form10.ComboBox10.Items.Add("3")
        Form10.ComboBox10.Items.Add("4")
        Form10.ComboBox10.Items.Add("5")

        Form10.ComboBox11.Items.Clear()
        Form10.ComboBox11.Items.Add("0")
        Form10.ComboBox11.Items.Add("1")
        Form10.ComboBox11.Items.Add("2")
        Form10.ComboBox11.Items.Add("3")
        Form10.ComboBox11.Items.Add("4")
        Form10.ComboBox11.Items.Add("5")

        ' The position is set after Show: for example, with this form at Left 100 and Width 400,
        ' Form10 opens at Left 500 and Top 0 within the MDI client area.
        Form10.Show()
        Form10.Left = Left + Width
        Form10.Top = 0


    End Sub
    ''' <summary>
    ''' Mirrors the PictureBox22 handler. The differences are the mask counter (brojac4), the single
    ''' ComboBox9 entry and an empty TextBox22.
    ''' </summary>
    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click


        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox23.Image
        Form10.PictureBox1.Location = New Point(90, 21)

        'vraca na velicinu prozora za vanjske dimenzije (69 barem za 2.1) (92 barem za 2.2)
        Form10.ComboBox15.Items.Clear()
        Form10.ComboBox15.Items.Add("Da")
        Form10.ComboBox15.Items.Add("Ne")
        Form10.ComboBox15.Text = "Ne"

        Form10.Panel20.Height = 79
        Form10.Panel23.Height = 340


        ' As with brojac3, a value outside 1 to 3 keeps the previous mask image in Form10.
        If brojac4.Text = 1 Then

            Form10.PictureBox2.Image = Maska21.Image

        ElseIf brojac4.Text = 2 Then

            Form10.PictureBox2.Image = Maska21a.Image

        ElseIf brojac4.Text = 3 Then

            Form10.PictureBox2.Image = Maska21b.Image

        End If

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()

        Form10.TabControl1.SelectedIndex = 0

        'MASKA 21
        'VRACA OSTALE MASKE NA PREZENTABILNE VRIJESTNOSTI
        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.Label34.Visible = False
        Form10.TextBox19.Visible = False

        Form10.TextBox1.Width = 78
        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""


        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.ComboBox3.Text = ""
        Form10.ComboBox6.Text = ""

        Form10.Label11.Text = "Visina Cokle (cm)"
        Form10.TextBox4.Width = 78
        Form10.TextBox4.Height = 20

        Form10.Button6.Visible = False


        Form10.TextBox10.Text = TextBox5.Text
        Form10.TextBox20.Text = ""
        Form10.TextBox21.Text = ""

        Form10.TextBox22.Text = ""


        Form10.Panel23.Location = New Point(0, 132)
        Form10.Panel23.Visible = True
        Form10.ComboBox9.Items.Clear()
        ' The only entry is also selected at once, so ComboBox9 shows this unit type on opening.
        Form10.ComboBox9.Items.Add("sa Ugradnom Rernom i Mikrotalasnom")

        Form10.ComboBox9.Text = "sa Ugradnom Rernom i Mikrotalasnom"

        Form10.ComboBox10.Items.Clear()
        Form10.ComboBox10.Items.Add("0")
        Form10.ComboBox10.Items.Add("1")
        Form10.ComboBox10.Items.Add("2")
        Form10.ComboBox10.Items.Add("3")
        Form10.ComboBox10.Items.Add("4")
        Form10.ComboBox10.Items.Add("5")

        Form10.ComboBox11.Items.Clear()
        Form10.ComboBox11.Items.Add("0")
        Form10.ComboBox11.Items.Add("1")
        Form10.ComboBox11.Items.Add("2")
        Form10.ComboBox11.Items.Add("3")
        Form10.ComboBox11.Items.Add("4")
        Form10.ComboBox11.Items.Add("5")

        Form10.Show()
        Form10.Left = Left + Width
        Form10.Top = 0

    End Sub


    ''' <summary>
    ''' This setup uses no mask counter and always shows Maska22. It hides Panel23 and lays out the
    ''' drawer and height inputs itself.
    ''' </summary>
    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click

        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox25.Image

        Form10.PictureBox1.Location = New Point(90, 21)

        Form10.PictureBox2.Image = Maska22.Image

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()

        Form10.TabControl1.SelectedIndex = 0

        'MASKA 22
        'VRACA OSTALE MASKE NA PREZENTABILNE VRIJESTNOSTI
        Form10.ComboBox3.Items.Clear()
        Form10.ComboBox3.Items.Add("0")

        Form10.Panel23.Visible = False

        Form10.TextBox1.Text = ""
        ' Unlike the other two handlers, which clear Form10's TextBox2, this one fills it from
        ' this form's TextBox1.
        Form10.TextBox2.Text = TextBox1.Text
        Form10.TextBox3.Text = TextBox2.Text
        Form10.TextBox4.Text = TextBox4.Text
        Form10.ComboBox1.Text = ComboBox1.Text

        ' ComboBox2 takes this form's ComboBox3 and is the only one of ComboBox2 to ComboBox5 left
        ' enabled. The other three are fixed at "0".
        Form10.ComboBox2.Text = ComboBox3.Text

        Form10.TextBox10.Text = TextBox5.Text

        Form10.ComboBox2.Enabled = True
        Form10.ComboBox3.Enabled = False
        Form10.ComboBox4.Enabled = False
        Form10.ComboBox5.Enabled = False

        Form10.ComboBox3.Text = "0"
        Form10.ComboBox4.Text = "0"
        Form10.ComboBox5.Text = "0"

        'broj ladica/pol
        Form10.ComboBox6.Text = "1"

        'vrsta ladice
        Form10.ComboBox6.Enabled = True
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = True

        'pecenica ladice
        Form10.TextBox9.Text = ""
        ' Form10's own TextBox5 is cleared here; it is a different control from this form's
        ' TextBox5, whose value was already copied into TextBox10.
        Form10.TextBox5.Text = ""


        Form10.ComboBox14.Enabled = True

        'kosu
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False

        'kosu kut
        Form10.ComboBox14.Enabled = True

        'povecava prozor bojanje
        Form10.Button10.Visible = False

        Form10.TextBox1.Width = 78
        Form10.TextBox19.Visible = False
        Form10.Label34.Visible = False

        Form10.Label2.Text = "Sirina Elementa (cm)"
        Form10.Label8.Text = "Visina Ugradne Rerne (cm)"

        ' TextBox18 is placed at a fixed point and emptied, so the height is typed in rather than
        ' picked from ComboBox3.
        Form10.ComboBox3.Visible = False
        Form10.TextBox18.Location = New Point(188, 163)
        Form10.TextBox18.Visible = True
        Form10.TextBox18.Text = ""

        ' All plus and minus buttons are hidden, and TextBox5 to TextBox7 are set to one size at X
        ' 183, stacked 26 pixels apart (56, 82, 108).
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

        Form10.TextBox9.Enabled = True
        Form10.TextBox5.Enabled = True
        ' TextBox6 to TextBox8 are fixed at "0" and disabled, which leaves TextBox5 and TextBox9
        ' as the only editable fields in this group.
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

        ' Form10 opens in the same place as in the other handlers, directly to the right of this
        ' form and at the top.
        Form10.Show()
        Form10.Left = Left + Width
        Form10.Top = 0


    End Sub

End Class
