' Three click handlers turn a picked unit picture on this form into a freshly prepared Form10
' editor. Each works on the single default Form10 instance: it makes that instance an MDI child of
' Form1, copies the clicked image into its PictureBox1, and picks an overlay for its PictureBox2
' from the text of a counter label. It then resets and relabels many of Form10's controls and
' copies values from this form's text boxes and ComboBox1. Because the same instance is reused on
' every click, each handler must overwrite what the previous open left behind, and any control a
' handler skips keeps its old state. Form10 is shown first and only then moved beside this form.
Partial Public Class Form2
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska4 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska14 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19 As System.Windows.Forms.PictureBox
    Friend WithEvents brojac As System.Windows.Forms.Label
    Friend WithEvents Maska44 As System.Windows.Forms.PictureBox
    Friend WithEvents brojac1 As System.Windows.Forms.Label
    Friend WithEvents Maska14s As System.Windows.Forms.PictureBox
    Friend WithEvents brojac2 As System.Windows.Forms.Label
    Friend WithEvents Maska19d As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19c As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19b As System.Windows.Forms.PictureBox
    Friend WithEvents Maska19a As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Fills Form10 from this form's TextBox1, TextBox2, TextBox4, TextBox5, ComboBox1 and
    ''' ComboBox3, and keeps Form10's ComboBox2 editable and ComboBox8 visible with "2".
    ''' </summary>
    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox19.Image
        Form10.PictureBox1.Location = New Point(40, 21)
        ' Only the exact texts "1" and "2" are handled. With "1", ComboBox3 gets the single choice
        ' "1A/1B" and TextBox19 is emptied. With "2", it gets "1A" and TextBox19 becomes "0". Any
        ' other text leaves PictureBox2, ComboBox3's list and TextBox19 as an earlier open set
        ' them.
        If brojac.Text = "1" Then
            Form10.PictureBox2.Image = Maska4.Image
            Form10.ComboBox3.Items.Clear()
            Form10.ComboBox3.Items.Add("1A/1B")
            Form10.ComboBox3.Text = "1A/1B"
            Form10.TextBox19.Text = ""
        ElseIf brojac.Text = "2" Then
            Form10.PictureBox2.Image = Maska44.Image
            Form10.ComboBox3.Items.Clear()
            Form10.ComboBox3.Items.Add("1A")
            Form10.ComboBox3.Text = "1A"
            Form10.TextBox19.Text = "0"
        End If

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.Panel23.Visible = False
        Form10.TextBox1.Text = ""
        ' Form10's TextBox2, TextBox3 and TextBox4 take this form's TextBox1, TextBox2 and
        ' TextBox4, so the editor's fields are shifted by one against this form's and this form's
        ' TextBox3 is not used here.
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
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""
        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        ' TextBox9 and TextBox5 are emptied and disabled here, but further down both are set to
        ' "0", so "0" is what the editor ends up showing.
        Form10.TextBox9.Text = ""
        Form10.TextBox5.Text = ""
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False
        Form10.ComboBox14.Enabled = True
        Form10.Label35.Visible = True
        Form10.ComboBox8.Visible = True
        Form10.ComboBox8.Text = "2"
        Form10.ComboBox14.Enabled = True
        Form10.TextBox1.Width = 35
        Form10.TextBox19.Visible = True
        Form10.Label34.Visible = True
        Form10.Label2.Text = "Sirina Elementa A/B (cm)"
        Form10.Button10.Visible = True
        Form10.Label8.Text = "Broj Vrata (kom)"
        Form10.ComboBox3.Visible = True

        ' TextBox18 and the plus/minus buttons are hidden, and TextBox5 to TextBox7 are put back
        ' at x 183 with y 56, 82 and 108 (26 pixels apart) and 78 by 20 in size. This undoes any
        ' other layout left on the reused instance.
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

        ' Button6 stays hidden for this unit; of the three handlers, only the PictureBox20 one
        ' shows it.
        Form10.Button6.Visible = False
        Form10.Show()
        ' The editor's left edge is placed at this form's right edge. For example, Left 10 and
        ' Width 400 here put Form10 at Left 410, Top 0.
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

    ''' <summary>
    ''' Follows the PictureBox19 steps with brojac1 and the Maska14/Maska14s pair, but places the
    ''' picture lower at (40, 45). It empties TextBox2, fixes TextBox4 and a disabled ComboBox2 at
    ''' "0", hides ComboBox8 and its label, and shows Button6.
    ''' </summary>
    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox20.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox20.Image
        Form10.PictureBox1.Location = New Point(40, 45)
        If brojac1.Text = "1" Then
            Form10.PictureBox2.Image = Maska14.Image
            Form10.ComboBox3.Items.Clear()
            Form10.ComboBox3.Items.Add("1A/1B")
            Form10.ComboBox3.Text = "1A/1B"
            Form10.TextBox19.Text = ""
        ElseIf brojac1.Text = "2" Then
            Form10.PictureBox2.Image = Maska14s.Image
            Form10.ComboBox3.Items.Clear()
            Form10.ComboBox3.Items.Add("1A")
            Form10.ComboBox3.Text = "1A"
            Form10.TextBox19.Text = "0"
        End If

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        Form10.Panel23.Visible = False
        Form10.TextBox1.Text = ""
        Form10.TextBox2.Text = ""
        ' As for the other wall cabinets, the editor's TextBox3 takes this form's TextBox3 (the
        ' wall depth), not TextBox2.
        Form10.TextBox3.Text = TextBox3.Text
        ' TextBox4 is set to "0" here and again below. Its label becomes "Visina Donjeg dela
        ' Veseceg (cm)" and it is narrowed to 61 pixels instead of the 78 used by the other two
        ' handlers.
        Form10.TextBox4.Text = "0"
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
        Form10.ComboBox4.Text = ""
        Form10.ComboBox5.Text = ""
        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        Form10.TextBox9.Text = "0"
        Form10.TextBox5.Text = "0"
        Form10.TextBox4.Text = "0"
        Form10.TextBox9.Enabled = False
        Form10.TextBox5.Enabled = False
        ' ComboBox14 is disabled with its text fixed to "Upusten", so the user can't change it for
        ' this unit. The other two handlers enable it again but do not reset its text.
        Form10.ComboBox14.Enabled = False
        Form10.ComboBox14.Text = "Upusten"
        Form10.Label35.Visible = False
        Form10.ComboBox8.Visible = False
        Form10.TextBox1.Width = 35
        Form10.TextBox19.Visible = True
        Form10.Label34.Visible = True
        Form10.Label2.Text = "Sirina Elementa A/B (cm)"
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
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub

    ''' <summary>
    ''' Prepares Form10 in a single-element layout. TextBox1 widens to 78, Label34 and TextBox19 are
    ''' hidden, and Label2 loses the "A/B". Panel23 is sized to 340, moved to (0, 132) and shown
    ''' with its own choice lists.
    ''' </summary>
    Private Sub PictureBox21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox21.Click
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox21.Image
        Form10.PictureBox1.Location = New Point(90, 21)

        ' ComboBox15 is cleared before "Da" and "Ne" are added, so repeated clicks on the reused
        ' form don't pile up duplicate items. "Ne" is the starting choice. ComboBox9, ComboBox10
        ' and ComboBox11 are rebuilt the same way below.
        Form10.ComboBox15.Items.Clear()
        Form10.ComboBox15.Items.Add("Da")
        Form10.ComboBox15.Items.Add("Ne")
        Form10.ComboBox15.Text = "Ne"

        Form10.Panel20.Height = 79
        Form10.Panel23.Height = 340

        ' Unlike the string tests in the other handlers, the label text is compared with Integers,
        ' so Visual Basic converts it to a number. The values 1 to 5 pick Maska19, Maska19a,
        ' Maska19b, Maska19c and Maska19d in that order. Any other number leaves PictureBox2
        ' unchanged, and text that can't be converted makes the comparison throw.
        If brojac2.Text = 1 Then
            Form10.PictureBox2.Image = Maska19.Image
        ElseIf brojac2.Text = 2 Then
            Form10.PictureBox2.Image = Maska19a.Image
        ElseIf brojac2.Text = 3 Then
            Form10.PictureBox2.Image = Maska19b.Image
        ElseIf brojac2.Text = 4 Then
            Form10.PictureBox2.Image = Maska19c.Image
        ElseIf brojac2.Text = 5 Then
            Form10.PictureBox2.Image = Maska19d.Image
        End If

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        Form10.ListView1.Items.Clear()
        Form10.ListView2.Items.Clear()
        Form10.TabControl1.SelectedIndex = 0
        ' ComboBox14 is enabled but its text is not set, so after a PictureBox20 open it still
        ' reads "Upusten".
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
        ' ComboBox3 and ComboBox6 are only blanked, not refilled, so ComboBox3 keeps whatever
        ' items it already has. ComboBox2, ComboBox4, ComboBox5, ComboBox7, TextBox5 to TextBox9
        ' and the plus/minus buttons are not touched by this handler, so they keep their previous
        ' state.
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
        Form10.ComboBox9.Items.Add("Klasicni")
        Form10.ComboBox9.Text = "Klasicni"

        Form10.ComboBox10.Items.Clear()
        ' ComboBox10 and ComboBox11 each get the six choices "0" to "5". Neither handler line sets
        ' their text.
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
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0
    End Sub
End Class
