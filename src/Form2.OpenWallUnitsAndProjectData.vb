' Collects the kitchen project data on Form2 and opens the shared Form10 editor for a chosen
' element. Button1 checks the project fields in a fixed order, then hides Panel3, shows
' TabControl1 and copies kantfront into Form10.kant. Each picture click fills Form10 from scratch:
' it resets lists, combo items, texts, enabled states, positions and sizes, copies a few project
' values from Form2, then shows Form10 as an MDI child of Form1 next to Form2. The two picture
' handlers are identical except for the image shown and the value put in ComboBox4. ComboBox2
' drives TextBox5, which Button1 requires.
Partial Public Class Form2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents Maska18 As System.Windows.Forms.PictureBox

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click

        ' Form10 is used through its default instance, so it keeps its state between openings;
        ' anything not set in this handler carries over from the previous time it was shown.
        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox18.Image
        Form10.PictureBox1.Location = New Point(90, 45)
        ' PictureBox2 takes its image from Maska18 in both picture handlers, whichever element
        ' picture was clicked.
        Form10.PictureBox2.Image = Maska18.Image

        Form10.Panel15.Visible = False
        Form10.Panel5.Visible = True
        ' Both lists and the ComboBox3 items are cleared before anything is added, so clicking
        ' again does not duplicate entries. ComboBox3 always ends up with exactly five choices: 0,
        ' 1, 1/1, 2 and 2/1.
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
        ' Values cross forms under different names: Form2.TextBox3 goes to Form10.TextBox3 and
        ' Form2.ComboBox1 to Form10.ComboBox1, but Form2.TextBox5 (the decor name) goes to
        ' Form10.TextBox10, while Form10.TextBox5 is set to "0" further down.
        Form10.TextBox3.Text = TextBox3.Text
        Form10.TextBox4.Text = "0"
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        ' ComboBox2, ComboBox6, ComboBox7 and ComboBox14 get fixed values and are disabled, while
        ' ComboBox3 to ComboBox5 stay editable and start from the values set here.
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
        Form10.ComboBox3.Text = "0"
        ' This is the only value that differs from PictureBox11_Click, which puts "2" here
        ' instead.
        Form10.ComboBox4.Text = "1"
        Form10.ComboBox5.Text = ""
        Form10.ComboBox6.Text = "0"
        Form10.ComboBox6.Enabled = False
        Form10.ComboBox7.Text = "Teleskop"
        Form10.ComboBox7.Enabled = False
        ' TextBox5 to TextBox9 are all set to "0" and then disabled, so the user cannot change
        ' them for this element.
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

        ' Show is called before Left and Top are set, so the position set here replaces any
        ' placement applied when the form is shown. With Form2 at Left 20 and Width 400, Form10
        ' opens at Left 420, Top 0, inside Form1's client area.
        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub

    ''' <summary>
    ''' Same setup as PictureBox18_Click, except that the PictureBox11 image is used and ComboBox4
    ''' is set to "2". A change to one handler has to be repeated in the other.
    ''' </summary>
    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click

        Form10.MdiParent = Form1
        Form10.PictureBox1.Image = PictureBox11.Image
        Form10.PictureBox1.Location = New Point(90, 45)
        Form10.PictureBox2.Image = Maska18.Image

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
        Form10.TextBox4.Text = "0"
        Form10.ComboBox1.Text = ComboBox1.Text
        Form10.TextBox10.Text = TextBox5.Text
        Form10.ComboBox2.Text = "0"
        Form10.ComboBox2.Enabled = False
        Form10.ComboBox3.Enabled = True
        Form10.ComboBox4.Enabled = True
        Form10.ComboBox5.Enabled = True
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

        Form10.Show()
        Form10.Left = Me.Left + Me.Width
        Form10.Top = 0

    End Sub

    ''' <summary>
    ''' Checks the required project fields in the order shown and stops at the first empty one,
    ''' showing a warning and moving focus to it. Only emptiness is tested, so text such as "." or
    ''' "0" passes; the content is limited only by the KeyPress filters.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If TextBox1.Text = "" Then
            MsgBox("Unesite Visinu Kuhinjskih Elemenata!", MsgBoxStyle.Exclamation)
            TextBox1.Focus()
            Exit Sub
        End If
        If TextBox2.Text = "" Then
            MsgBox("Unesite Dubinu Kuhinjskih Elemenata!", MsgBoxStyle.Exclamation)
            TextBox2.Focus()
            Exit Sub
        End If
        If TextBox3.Text = "" Then
            MsgBox("Unesite Dubinu Visecih Elemenata!", MsgBoxStyle.Exclamation)
            TextBox3.Focus()
            Exit Sub
        End If
        If TextBox4.Text = "" Then
            MsgBox("Unesite Visinu Cokle!", MsgBoxStyle.Exclamation)
            TextBox4.Focus()
            Exit Sub
        End If
        If ComboBox1.Text = "" Then
            MsgBox("Izaberite Debljinu Materijala!", MsgBoxStyle.Exclamation)
            ComboBox1.Focus()
            Exit Sub
        End If
        If ComboBox3.Text = "" Then
            MsgBox("Izaberite Debljinu Radne Ploce!", MsgBoxStyle.Exclamation)
            ComboBox3.Focus()
            Exit Sub
        End If
        If ComboBox4.Text = "" Then
            MsgBox("Izaberite Debljinu Kant trake Fronta!", MsgBoxStyle.Exclamation)
            ComboBox4.Focus()
            Exit Sub
        End If
        ' If ComboBox2 holds anything other than MDF, its change handler has emptied TextBox5, so
        ' the next check then asks for a decor name to be typed.
        If ComboBox2.Text = "" Then
            MsgBox("Izaberite Materijal za izradu Kuhinje!", MsgBoxStyle.Exclamation)
            ComboBox2.Focus()
            Exit Sub
        End If
        If TextBox5.Text = "" Then
            MsgBox("Unesite naziv dezena za Kuhinjske elemente!", MsgBoxStyle.Exclamation)
            TextBox5.Focus()
            Exit Sub
        End If

        ' Reached only after every check has passed: Panel3 is hidden and TabControl1 is shown in
        ' its place, with Label1 asking the user to pick an element.
        Label1.Text = "Izaberite model Kuhinjskog Elementa za obradu:"
        Panel3.Visible = False
        TabControl1.Visible = True

        ' Form10.kant is written only here and not by the picture handlers, so Form10 keeps the
        ' kantfront value from the last Button1 click that passed all the checks.
        Form10.kant.Text = kantfront.Text

    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged

        ' Only the text MDF fills TextBox5; any other selection clears it, including a decor name
        ' that was typed earlier.
        If ComboBox2.Text = "MDF" Then
            TextBox5.Text = "MDF"
        Else
            TextBox5.Text = ""
        End If

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Accepts only digits, '.' and Backspace, so '.' is the only decimal separator that can be
        ' typed. The same filter is used on TextBox2, TextBox3, TextBox4, ComboBox1 and ComboBox3.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back))

    End Sub

    ''' <summary>
    ''' This handler and the other empty ones do nothing. Input is limited by the KeyPress handlers
    ''' and checked only in Button1_Click.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress

        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back))

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress

        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back))

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress

        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back))

    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress

        ' On ComboBox1 and ComboBox3 the filter applies only to typed keys; choosing an item from
        ' the drop-down list is not affected.
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back))

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub ComboBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox3.KeyPress

        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back))

    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged

    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

End Class
