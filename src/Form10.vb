' Prepares the form for entering finishes of a kitchen element when Button4 is clicked. It clears
' every entry field, then chooses which door boxes (TextBox11 to TextBox13) and drawer boxes
' (TextBox14 to TextBox17) to show and what their captions (Label24 to Label26, Label28 to
' Label31) say. The choice depends on the element being edited, read from this form's PictureBox1
' size, Label11 and Label8 captions, ComboBox3, ComboBox6, ComboBox9 and TextBox4. It also reads
' Form2's selected tab and its brojac and brojac1 counters. The If blocks are independent and run
' top to bottom, so when several match, the last one decides each control's visibility.
Partial Public Class Form10
    ''' <summary>
    ''' Exact sizes act as layout markers: Height 451 selects the tall element branches and Width
    ''' 201 selects the branches that consult Form2.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Its text is compared with "0" to "4" and read as the drawer count in the plinth and oven
    ''' branches.
    ''' </summary>
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Only the branches keyed on the lower-part height caption of the hanging element compare its
    ''' text with "0".
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Its caption text, not a separate flag, picks the element family (hood, plinth or hanging
    ''' element), so changing this caption elsewhere changes which branch runs here.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds door layout codes compared as strings: "0", "1", "2", "1/1" and "2/1".
    ''' </summary>
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Its caption is checked only by the final oven branch, independently of Label11.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Made visible by the handler while Panel5 is hidden, so the entry controls below live on this
    ''' panel.
    ''' </summary>
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox14 to TextBox17 are drawer entries one to four, paired with Label28 to Label31.
    ''' </summary>
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox11, TextBox12 and TextBox13 are the first, second and third door entries, shown in
    ''' step with Label24, Label25 and Label26.
    ''' </summary>
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holds the tall element variant; only "Klasicni" and the two built-in oven texts are handled.
    ''' </summary>
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Clears text and the checkbox first so values typed for a previous element never carry
        ' into this one. Visibility is not reset here: if no block below matches, each control
        ' keeps the visibility it had after the previous click.
        Label33.Text = "" : Panel5.Visible = False : Panel15.Visible = True : Label1.Text = "Unesite dezene Kuhinjskog Elementa" : TextBox11.Text = "" : TextBox12.Text = "" : TextBox13.Text = "" : TextBox14.Text = "" : TextBox15.Text = "" : TextBox16.Text = "" : TextBox17.Text = "" : CheckBox13.Checked = False

        ' A tall element with the "Klasicni" variant gets three door boxes (lower, middle, upper)
        ' and no drawers. VB's And evaluates both sides, which is harmless here since both are
        ' simple reads.
        If PictureBox1.Height = 451 And ComboBox9.Text = "Klasicni" Then
            Label24.Visible = True : Label24.Text = "Donja Vrata" : Label25.Visible = True : Label25.Text = "Srednja Vrata" : Label26.Visible = True : Label26.Text = "Gornja Vrata" : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = True : Label28.Visible = True : Label28.Text = "Vertikalni Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        ElseIf PictureBox1.Height = 451 And (ComboBox9.Text = "sa Ugradnom Rernom" Or ComboBox9.Text = "sa Ugradnom Rernom i Mikrotalasnom") Then
            Label24.Visible = True : Label24.Text = "Donja Vrata" : Label25.Visible = True : Label25.Text = "Gornja Vrata" : Label26.Visible = False : Label26.Text = "Gornja Vrata" : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False : Label28.Visible = True : Label28.Text = "Vertikalni Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' Form2's counter text is compared with an Integer, so VB converts it to a number; text
        ' that is not numeric raises an InvalidCastException from this handler. Tab 0 reads brojac
        ' and tab 1 reads brojac1.
        If PictureBox1.Width = 201 And Form2.TabControl1.SelectedIndex = 0 And Form2.brojac.Text = 1 Then
            ' A counter of 1 shows two door boxes labelled for elements A and B.
            Label24.Visible = True : Label24.Text = "Vrata Elementa A" : Label25.Visible = True : Label25.Text = "Vrata Elementa B" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False : Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        ElseIf PictureBox1.Width = 201 And Form2.TabControl1.SelectedIndex = 0 And Form2.brojac.Text = 2 Then
            ' A counter of 2 shows only element A's door box. Any other counter value matches no
            ' branch and leaves visibility unchanged.
            Label24.Visible = True : Label24.Text = "Vrata Elementa A" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = False : TextBox13.Visible = False : Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        ElseIf PictureBox1.Width = 201 And Form2.TabControl1.SelectedIndex = 1 And Form2.brojac1.Text = 1 Then
            ' Same layout as the tab 0, counter 1 case, driven by brojac1 instead.
            Label24.Visible = True : Label24.Text = "Vrata Elementa A" : Label25.Visible = True : Label25.Text = "Vrata Elementa B" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False : Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        ElseIf PictureBox1.Width = 201 And Form2.TabControl1.SelectedIndex = 1 And Form2.brojac1.Text = 2 Then
            ' Same as the tab 0, counter 2 case: one door box for element A.
            Label24.Visible = True : Label24.Text = "Vrata Elementa A" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = False : TextBox13.Visible = False : Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' The hood element always gets exactly one door box and no drawers, whatever the combo
        ' boxes hold.
        If Label11.Text = "Visina Aspiratora (cm)" Then
            ' Door captions and boxes are set in the first statement line and drawer captions and
            ' boxes in the second; every later branch follows this split.
            Label24.Visible = True : Label24.Text = "Vrata" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' The plinth family keys on both combos: ComboBox3 is doors, ComboBox6 is drawers. Only
        ' the listed pairs are handled. For example, "1" door with "2" drawers matches nothing and
        ' keeps the prior visibility.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "1" And ComboBox6.Text = "0" Then
            Label24.Visible = True : Label24.Text = "Vrata" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        ' One door and one drawer: TextBox11 and TextBox14 are shown, and Label28 switches from
        ' the no-drawer message to a drawer caption.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "1" And ComboBox6.Text = "1" Then
            Label24.Visible = True : Label24.Text = "Vrata" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = True : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' Two doors, no drawers: TextBox11 and TextBox12 are shown as left and right doors.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "2" And ComboBox6.Text = "0" Then
            Label24.Visible = True : Label24.Text = "Leva Vrata" : Label25.Visible = True : Label25.Text = "Desna Vrata" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        ' Two doors and one drawer: three boxes are visible, TextBox11, TextBox12 and TextBox14.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "2" And ComboBox6.Text = "1" Then
            Label24.Visible = True : Label24.Text = "Leva Vrata" : Label25.Visible = True : Label25.Text = "Desna Vrata" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = True : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        ' Two doors and two drawers: TextBox11, TextBox12, TextBox14 and TextBox15 are shown, with
        ' the drawers captioned left and right.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "2" And ComboBox6.Text = "2" Then
            Label24.Visible = True : Label24.Text = "Leva Vrata" : Label25.Visible = True : Label25.Text = "Desna Vrata" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka Leva" : Label29.Visible = True : Label29.Text = "Fioka Desna" : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = True : TextBox15.Visible = True : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' With no doors, Label24 stays visible to carry a no-doors message while all three door
        ' boxes are hidden.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "0" And ComboBox6.Text = "2" Then
            Label24.Visible = True : Label24.Text = "Element ne sadrzi vrata!" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = False : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka I" : Label29.Visible = True : Label29.Text = "Fioka II" : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = True : TextBox15.Visible = True : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        ' Three drawers: TextBox14 to TextBox16 are shown, and TextBox17 is hidden.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "0" And ComboBox6.Text = "3" Then
            Label24.Visible = True : Label24.Text = "Element ne sadrzi vrata!" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = False : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka I" : Label29.Visible = True : Label29.Text = "Fioka II" : Label30.Visible = True : Label30.Text = "Fioka III" : Label31.Visible = False : TextBox14.Visible = True : TextBox15.Visible = True : TextBox16.Visible = True : TextBox17.Visible = False
        End If
        ' Four drawers is the only case that shows all of TextBox14 to TextBox17.
        If Label11.Text = "Visina Cokle (cm)" And ComboBox3.Text = "0" And ComboBox6.Text = "4" Then
            Label24.Visible = True : Label24.Text = "Element ne sadrzi vrata!" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = False : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka I" : Label29.Visible = True : Label29.Text = "Fioka II" : Label30.Visible = True : Label30.Text = "Fioka III" : Label31.Visible = True : Label31.Text = "Fioka IV" : TextBox14.Visible = True : TextBox15.Visible = True : TextBox16.Visible = True : TextBox17.Visible = True
        End If

        ' A hanging element with no doors and TextBox4 equal to "0" hides every entry box and
        ' shows only the two messages.
        If Label11.Text = "Visina Donjeg dela Veseceg (cm)" And ComboBox3.Text = "0" And TextBox4.Text = "0" Then
            Label24.Visible = True : Label24.Text = "Viseci element ne sadrzi vrata!" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = False : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Viseci element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' The TextBox4 test is true for any text, so this branch matches on the door code "1"
        ' alone and shows a single door box.
        If Label11.Text = "Visina Donjeg dela Veseceg (cm)" And ComboBox3.Text = "1" And (TextBox4.Text = "0" Or TextBox4.Text <> "0") Then
            Label24.Visible = True : Label24.Text = "Vrata" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Viseci element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        ' "1/1" shows upper and lower door boxes but only when TextBox4 is not "0". With "0", no
        ' hanging branch matches this code.
        If Label11.Text = "Visina Donjeg dela Veseceg (cm)" And ComboBox3.Text = "1/1" And TextBox4.Text <> "0" Then
            Label24.Visible = True : Label24.Text = "Gornja Vrata" : Label25.Visible = True : Label25.Text = "Donja Vrata" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Viseci element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' This branch and the next set identical controls, so code "2" gives left and right door
        ' boxes whatever TextBox4 holds.
        If Label11.Text = "Visina Donjeg dela Veseceg (cm)" And ComboBox3.Text = "2" And TextBox4.Text = "0" Then
            Label24.Visible = True : Label24.Text = "Leva Vrata" : Label25.Visible = True : Label25.Text = "Desna Vrata" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Viseci element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        If Label11.Text = "Visina Donjeg dela Veseceg (cm)" And ComboBox3.Text = "2" And TextBox4.Text <> "0" Then
            Label24.Visible = True : Label24.Text = "Leva Vrata" : Label25.Visible = True : Label25.Text = "Desna Vrata" : Label26.Visible = False : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Viseci element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If
        ' "2/1" with TextBox4 not "0" is the only hanging case that uses all three door boxes:
        ' left, right and lower.
        If Label11.Text = "Visina Donjeg dela Veseceg (cm)" And ComboBox3.Text = "2/1" And TextBox4.Text <> "0" Then
            Label24.Visible = True : Label24.Text = "Leva Vrata" : Label25.Visible = True : Label25.Text = "Desna Vrata" : Label26.Visible = True : Label26.Text = "Donja Vrata" : TextBox11.Visible = True : TextBox12.Visible = True : TextBox13.Visible = True
            Label28.Visible = True : Label28.Text = "Viseci element ne sadrzi fioke!" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = False : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

        ' Runs last and is keyed on Label8 rather than Label11. When it matches, it hides every
        ' door box and shows one drawer box, overriding any earlier block that set those same
        ' controls.
        If Label8.Text = "Visina Ugradne Rerne (cm)" And ComboBox3.Text = "0" And ComboBox6.Text = "1" Then
            Label24.Visible = True : Label24.Text = "Element ne sadrzi vrata!" : Label25.Visible = False : Label26.Visible = False : TextBox11.Visible = False : TextBox12.Visible = False : TextBox13.Visible = False
            Label28.Visible = True : Label28.Text = "Fioka" : Label29.Visible = False : Label30.Visible = False : Label31.Visible = False : TextBox14.Visible = True : TextBox15.Visible = False : TextBox16.Visible = False : TextBox17.Visible = False
        End If

    End Sub
End Class
