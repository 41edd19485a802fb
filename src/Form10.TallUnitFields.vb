' Event handlers for one partial piece of Form10 that adjust the form's input fields as the user
' works. Choosing a type in ComboBox9 picks one layout string for ComboBox12 from Form2's
' counters, then sizes Panel19 and shows one, two or three height rows. A count picked in
' ComboBox10 shows or hides the ComboBox11 row and shifts the rows below it. Several fields accept
' only digits, '.' and backspace, and their text is then used directly as numbers by late-bound
' arithmetic. Form20 and Form23 are filled in and opened from here, with Form20 placed relative to
' this form. Three menu items reuse existing button handlers.
Partial Public Class Form10
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        ' Runs on each tick of Timer6. The timer stops only when TextBox7 reads exactly "0". For
        ' example, starting at "1.5" it steps to 1, then 0.5, then "0" over three ticks, and beeps
        ' on the last one.
        If TextBox7.Text = "0" Then
            Timer6.Enabled = False
            Beep()
        ElseIf TextBox8.Enabled = False Then
            ' The text is converted to Double implicitly for the subtraction, so the conversion
            ' follows the current culture's number format.
            TextBox7.Text = TextBox7.Text - 0.5
            ' String + Double converts the string to a number and adds numerically, so "1" becomes
            ' 1.5 rather than "10.5". Val then parses the result back.
            TextBox8.Text = Val(TextBox8.Text + 0.5)
        End If
    End Sub

    Private Sub Form10_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged 'Postavljanje forme u zavisnosti od lokacije glavne forme
        ' Puts Form20's top edge at this form's vertical midpoint and centres it horizontally. For
        ' example, Top 100 and Height 600 give 400, and Left 50, Width 800 with Form20.Width 400
        ' give 250. DodajStavkuToolStripMenuItem_Click repeats this placement before showing
        ' Form20.
        Form20.Top = Me.Top + Me.Height / 2
        Form20.Left = Me.Left + (Me.Width - Form20.Width) / 2
        Form20.TopMost = True
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        ' Any statement that throws, such as a non-numeric text in a conversion below, is skipped
        ' and execution continues with the next statement.
        On Error Resume Next
        ' Recomputes only when PictureBox1 is exactly 102 pixels wide and TextBox18 has a value.
        ' Both sides of And are always evaluated.
        If PictureBox1.Width = 102 And TextBox18.Text <> "" Then
            TextBox5.Enabled = False
            ' Sets the field to 0 first, so it still holds 0 if the calculation on the next line
            ' fails and is skipped by On Error Resume Next.
            TextBox5.Text = 0

            ' Each text is converted to Double and subtracted, then 0.3 is taken off. For example,
            ' 60 - 2 - 1.8 - 10 - 0.3 gives 45.9.
            TextBox5.Text = Val(TextBox2.Text - TextBox4.Text - ComboBox2.Text - TextBox18.Text - 0.3)

            ComboBox3.Text = "0"
            ComboBox4.Text = "0"
            ComboBox5.Text = "0"
        End If
    End Sub

    Private Sub TextBox9_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged

    End Sub

    Private Sub ComboBox9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox9.SelectedIndexChanged
        ' Each branch clears ComboBox12 and then adds a single layout string, so the list holds at
        ' most one entry. The entry is chosen by the matching Form2 counter text.
        If ComboBox9.Text = "Klasicni" Then
            Panel12.Visible = True
            ComboBox12.Items.Clear()
            ' Here every branch sets the full layout itself. If brojac2 holds none of "1" to "5",
            ' only Panel12 is shown and ComboBox12 is left empty, with the rest of the layout
            ' unchanged.
            If Form2.brojac2.Text = "1" Then
                ComboBox12.Items.Add("1/1/1")
                ComboBox12.Text = "1/1/1"
                Panel19.Visible = True
                ' Panel19 is 53 pixels tall for two visible rows (TextBox20 and TextBox21) and 28
                ' pixels for one row. It is 80 pixels in the three-row branch further down.
                Panel19.Height = 53
                Panel20.Visible = True
                Label48.Text = "Visina Donjeg dela od poda (cm)"
                Label49.Text = "Visina Srednjeg dela (cm)"
                Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
                Label48.Visible = True
                Label49.Visible = True
                Label53.Visible = False
                TextBox20.Text = ""
                TextBox20.Visible = True
                TextBox21.Text = ""
                TextBox21.Visible = True
                ' Hidden rows are given "0" rather than left empty. The final lines of this method
                ' still clear all three boxes.
                TextBox22.Text = "0"
                TextBox22.Visible = False
                Label51.Visible = False
                ComboBox11.Visible = False
                ComboBox10.Text = ""
                ' These are the compact positions that are also used when ComboBox10 is "0" or
                ' empty. They match ComboBox11 being hidden and ComboBox10 being cleared just
                ' above.
                Label54.Location = New Point(7, 32)
                ComboBox13.Location = New Point(188, 29)
                Label36.Location = New Point(7, 59)
                ComboBox15.Location = New Point(188, 56)
                Button8.Location = New Point(252, 56)
            ElseIf Form2.brojac2.Text = "2" Then
                ComboBox12.Items.Add("2/1/1")
                ComboBox12.Text = "2/1/1"
                Panel19.Visible = True
                Panel19.Height = 53
                Panel20.Visible = True
                Label48.Text = "Visina Donjeg dela od poda (cm)"
                Label49.Text = "Visina Srednjeg dela (cm)"
                Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
                Label48.Visible = True
                Label49.Visible = True
                Label53.Visible = False
                TextBox20.Text = ""
                TextBox20.Visible = True
                TextBox21.Text = ""
                TextBox21.Visible = True
                TextBox22.Text = "0"
                TextBox22.Visible = False
                Label51.Visible = False
                ComboBox11.Visible = False
                ComboBox10.Text = ""
                Label54.Location = New Point(7, 32)
                ComboBox13.Location = New Point(188, 29)
                Label36.Location = New Point(7, 59)
                ComboBox15.Location = New Point(188, 56)
                Button8.Location = New Point(252, 56)
            ElseIf Form2.brojac2.Text = "3" Then
                ComboBox12.Items.Add("1/0/0")
                ComboBox12.Text = "1/0/0"
                Panel19.Visible = True
                ' The "3" and "4" layouts use only the lower row, so Panel19 shrinks to one row
                ' and TextBox21 is hidden with "0".
                Panel19.Height = 28
                Panel20.Visible = True
                Label48.Text = "Visina Donjeg dela od poda (cm)"
                Label49.Text = "Visina Srednjeg dela (cm)"
                Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
                Label48.Visible = True
                Label49.Visible = False
                Label53.Visible = False
                TextBox20.Text = ""
                TextBox20.Visible = True
                TextBox21.Text = "0"
                TextBox21.Visible = False
                TextBox22.Text = "0"
                TextBox22.Visible = False
                Label51.Visible = False
                ComboBox11.Visible = False
                ComboBox10.Text = ""
                Label54.Location = New Point(7, 32)
                ComboBox13.Location = New Point(188, 29)
                Label36.Location = New Point(7, 59)
                ComboBox15.Location = New Point(188, 56)
                Button8.Location = New Point(252, 56)
            ElseIf Form2.brojac2.Text = "4" Then
                ComboBox12.Items.Add("2/0/0")
                ComboBox12.Text = "2/0/0"
                Panel19.Visible = True
                Panel19.Height = 28
                Panel20.Visible = True
                Label48.Text = "Visina Donjeg dela od poda (cm)"
                Label49.Text = "Visina Srednjeg dela (cm)"
                Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
                Label48.Visible = True
                Label49.Visible = False
                Label53.Visible = False
                TextBox20.Text = ""
                TextBox20.Visible = True
                TextBox21.Text = "0"
                TextBox21.Visible = False
                TextBox22.Text = "0"
                TextBox22.Visible = False
                Label51.Visible = False
                ComboBox11.Visible = False
                ComboBox10.Text = ""
                Label54.Location = New Point(7, 32)
                ComboBox13.Location = New Point(188, 29)
                Label36.Location = New Point(7, 59)
                ComboBox15.Location = New Point(188, 56)
                Button8.Location = New Point(252, 56)
            ElseIf Form2.brojac2.Text = "5" Then
                ComboBox12.Items.Add("2/2/2")
                ComboBox12.Text = "2/2/2"
                Panel19.Visible = True
                Panel19.Height = 53
                Panel20.Visible = True
                Label48.Text = "Visina Donjeg dela od poda (cm)"
                Label49.Text = "Visina Srednjeg dela (cm)"
                Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
                Label48.Visible = True
                Label49.Visible = True
                Label53.Visible = False
                TextBox20.Text = ""
                TextBox20.Visible = True
                TextBox21.Text = ""
                TextBox21.Visible = True
                TextBox22.Text = "0"
                TextBox22.Visible = False
                Label51.Visible = False
                ComboBox11.Visible = False
                ComboBox10.Text = ""
                Label54.Location = New Point(7, 32)
                ComboBox13.Location = New Point(188, 29)
                Label36.Location = New Point(7, 59)
                ComboBox15.Location = New Point(188, 56)
                Button8.Location = New Point(252, 56)
            End If
        ElseIf ComboBox9.Text = "sa Ugradnom Rernom" Then
            Panel12.Visible = True
            ComboBox12.Items.Clear()
            ' In this branch and the next, an unmatched counter value leaves ComboBox12 empty, but
            ' the layout below is applied anyway.
            If Form2.brojac3.Text = "1" Then
                ComboBox12.Items.Add("1/0/1")
                ComboBox12.Text = "1/0/1"
            ElseIf Form2.brojac3.Text = "2" Then
                ComboBox12.Items.Add("2/0/1")
                ComboBox12.Text = "2/0/1"
            ElseIf Form2.brojac3.Text = "3" Then
                ComboBox12.Items.Add("2/0/2")
                ComboBox12.Text = "2/0/2"
            End If
            Panel19.Visible = True
            Panel19.Height = 53
            Panel20.Visible = True
            Label48.Text = "Visina Donjeg dela od poda (cm)"
            Label49.Text = "Visina Otvora za Rernu (cm)"
            Label53.Text = ""
            Label48.Visible = True
            Label49.Visible = True
            Label53.Visible = False
            TextBox20.Text = ""
            TextBox20.Visible = True
            TextBox21.Text = ""
            TextBox21.Visible = True
            TextBox22.Text = "0"
            TextBox22.Visible = False
            Label51.Visible = False
            ComboBox11.Visible = False
            ComboBox10.Text = ""
            Label54.Location = New Point(7, 32)
            ComboBox13.Location = New Point(188, 29)
            Label36.Location = New Point(7, 59)
            ComboBox15.Location = New Point(188, 56)
            Button8.Location = New Point(252, 56)
        ElseIf ComboBox9.Text = "sa Ugradnom Rernom i Mikrotalasnom" Then
            Panel12.Visible = True
            ComboBox12.Items.Clear()
            If Form2.brojac4.Text = "1" Then
                ComboBox12.Items.Add("1/0/1")
                ComboBox12.Text = "1/0/1"
            ElseIf Form2.brojac4.Text = "2" Then
                ComboBox12.Items.Add("2/0/1")
                ComboBox12.Text = "2/0/1"
            ElseIf Form2.brojac4.Text = "3" Then
                ComboBox12.Items.Add("2/0/2")
                ComboBox12.Text = "2/0/2"
            End If
            Panel19.Visible = True
            ' This is the only case where all three rows are visible, so Panel19 grows to 80
            ' pixels and TextBox22 is shown empty.
            Panel19.Height = 80
            Panel20.Visible = True
            Label48.Text = "Visina Donjeg dela od poda (cm)"
            Label49.Text = "Visina Otvora za Rernu (cm)"
            Label53.Text = "Visina Otvora za Mikrotalasnu (cm)"
            Label48.Visible = True
            Label49.Visible = True
            Label53.Visible = True
            TextBox20.Text = ""
            TextBox20.Visible = True
            TextBox21.Text = ""
            TextBox21.Visible = True
            TextBox22.Text = ""
            TextBox22.Visible = True
            Label51.Visible = False
            ComboBox11.Visible = False
            ComboBox10.Text = ""
            Label54.Location = New Point(7, 32)
            ComboBox13.Location = New Point(188, 29)
            Label36.Location = New Point(7, 59)
            ComboBox15.Location = New Point(188, 56)
            Button8.Location = New Point(252, 56)
        End If
        ' This runs for every ComboBox9 value, including unmatched ones. It resets ComboBox13 to
        ' its two options with "Prepusten" selected.
        ComboBox13.Items.Clear()
        ComboBox13.Items.Add("Prepusten")
        ComboBox13.Items.Add("Upusten")
        ComboBox13.Text = "Prepusten"
        TextBox20.Focus()
        ' Focus moves to TextBox20 before the boxes are cleared. All three boxes end up empty
        ' whichever branch ran, which replaces the "0" set for hidden rows.
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
    End Sub

    Private Sub ComboBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox11.KeyPress
        ' Backspace is always allowed. Any other key is suppressed unless it is a digit or '.'.
        ' Several dots can still be typed, and pasted text does not pass through this filter.
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub ComboBox11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox11.SelectedIndexChanged

    End Sub

    Private Sub ComboBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox10.KeyPress
        ' This is the same digit, dot and backspace filter used on ComboBox11.
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub ComboBox10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox10.SelectedIndexChanged
        ' Zero or no count hides the ComboBox11 row and puts the rows below it back in their
        ' compact positions. Panel20 returns to 79 pixels.
        If ComboBox10.Text = "0" Or ComboBox10.Text = "" Then
            Label51.Visible = False
            ComboBox11.Visible = False
            ComboBox11.Text = "0"
            Label54.Location = New Point(7, 32)
            ComboBox13.Location = New Point(188, 29)
            Label36.Location = New Point(7, 59)
            ComboBox15.Location = New Point(188, 56)
            Button8.Location = New Point(252, 56)
            Panel20.Height = 79
        End If
        ' Counts "1" to "5" all give the same layout. ComboBox11 is shown and reset to "0", each
        ' lower row moves down 27 pixels (for example 32 becomes 59), and Panel20 grows by 27 to
        ' 106. Any other text leaves the layout as it was.
        If ComboBox10.Text = "1" Then
            Label51.Visible = True
            ComboBox11.Visible = True
            ComboBox11.Text = "0"
            Label54.Location = New Point(7, 59)
            ComboBox13.Location = New Point(188, 56)
            Label36.Location = New Point(7, 86)
            ComboBox15.Location = New Point(188, 83)
            Button8.Location = New Point(252, 83)
            Panel20.Height = 79 + 27
        End If
        If ComboBox10.Text = "2" Then
            Label51.Visible = True
            ComboBox11.Visible = True
            ComboBox11.Text = "0"
            Label54.Location = New Point(7, 59)
            ComboBox13.Location = New Point(188, 56)
            Label36.Location = New Point(7, 86)
            ComboBox15.Location = New Point(188, 83)
            Button8.Location = New Point(252, 83)
            Panel20.Height = 79 + 27
        End If
        If ComboBox10.Text = "3" Then
            Label51.Visible = True
            ComboBox11.Visible = True
            ComboBox11.Text = "0"
            Label54.Location = New Point(7, 59)
            ComboBox13.Location = New Point(188, 56)
            Label36.Location = New Point(7, 86)
            ComboBox15.Location = New Point(188, 83)
            Button8.Location = New Point(252, 83)
            Panel20.Height = 79 + 27
        End If
        If ComboBox10.Text = "4" Then
            Label51.Visible = True
            ComboBox11.Visible = True
            ComboBox11.Text = "0"
            Label54.Location = New Point(7, 59)
            ComboBox13.Location = New Point(188, 56)
            Label36.Location = New Point(7, 86)
            ComboBox15.Location = New Point(188, 83)
            Button8.Location = New Point(252, 83)
            Panel20.Height = 79 + 27
        End If
        If ComboBox10.Text = "5" Then
            Label51.Visible = True
            ComboBox11.Visible = True
            ComboBox11.Text = "0"
            Label54.Location = New Point(7, 59)
            ComboBox13.Location = New Point(188, 56)
            Label36.Location = New Point(7, 86)
            ComboBox15.Location = New Point(188, 83)
            Button8.Location = New Point(252, 83)
            Panel20.Height = 79 + 27
        End If
    End Sub

    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox20.KeyPress
        ' This is the same numeric key filter, so TextBox20 only takes values its later numeric
        ' use can convert.
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged

    End Sub

    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged

    End Sub

    Private Sub TextBox22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox22.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged

    End Sub

    ''' <summary>
    ''' This filter also blocks '/', so the "x/y/z" values in ComboBox12 can only come from the
    ''' entry added in code, not from typing.
    ''' </summary>
    Private Sub ComboBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox12.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub ComboBox13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox13.Click

    End Sub

    ''' <summary>
    ''' Letters are blocked here, so "Prepusten" and "Upusten" cannot be typed and can only be set
    ''' from code or the list.
    ''' </summary>
    Private Sub ComboBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox13.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) Then
            e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = ".")
        End If
    End Sub

    Private Sub ComboBox13_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox13.MouseDown
        ' Copies the current choice into Form23's two radio buttons. If the text is neither
        ' option, the radio buttons keep their previous state.
        If ComboBox13.Text = "Prepusten" Then
            Form23.RadioButton1.Checked = True
            Form23.RadioButton2.Checked = False
        ElseIf ComboBox13.Text = "Upusten" Then
            Form23.RadioButton2.Checked = True
            Form23.RadioButton1.Checked = False
        End If
        ' Form23.Label3 is set to "10" before the dialog opens.
        Form23.Label3.Text = "10"
        Form26.Show()
        ' Form26 is shown without blocking, then Form23 opens modally. This handler does not
        ' continue until Form23 is closed.
        Form23.ShowDialog()
    End Sub

    Private Sub ObrisiToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrisiToolStripMenuItem.Click
        ' The menu item runs the same logic as Button7 and passes itself as the sender. The next
        ' two menu items do the same for Button2 and Button3.
        Button7_Click(sender, e)
    End Sub

    Private Sub SacuvajToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SacuvajToolStripMenuItem.Click
        Button2_Click(sender, e)
    End Sub

    Private Sub StampajToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StampajToolStripMenuItem.Click
        Button3_Click(sender, e)
    End Sub

    Private Sub DodajStavkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DodajStavkuToolStripMenuItem.Click
        ' Proceeds only when the list has at least one row; no row needs to be selected.
        If ListView1.Items.Count > 0 Then
            ' Clears all eleven of Form20's text boxes so that no values remain from an earlier
            ' use.
            Form20.TextBox1.Text = ""
            Form20.TextBox11.Text = ""
            Form20.TextBox2.Text = ""
            Form20.TextBox3.Text = ""
            Form20.TextBox4.Text = ""
            Form20.TextBox5.Text = ""
            Form20.TextBox6.Text = ""
            Form20.TextBox7.Text = ""
            Form20.TextBox8.Text = ""
            Form20.TextBox9.Text = ""
            Form20.TextBox10.Text = ""
            Form20.Label2.Text = "Dodaj Stavku u Krojnu Listu Pojedinacnog Elementa"
            ' Only Button2 is shown, at a fixed position, and Button1 is hidden. This sets Form20
            ' up for adding an item.
            Form20.Button2.Visible = True
            Form20.Button2.Location = New Point(463, 183)
            Form20.Button1.Visible = False
            ' Copies ListView1 column headers 5, 6, 8 and 9 into Form20's labels, skipping column
            ' 7. ListView1 must have at least ten columns, or the indexing throws.
            Form20.Label7.Text = Me.ListView1.Columns(5).Text
            Form20.Label8.Text = Me.ListView1.Columns(6).Text

            Form20.Label11.Text = Me.ListView1.Columns(8).Text
            Form20.Label10.Text = Me.ListView1.Columns(9).Text
            Form20.Top = Me.Top + Me.Height / 2
            Form20.Left = Me.Left + (Me.Width - Form20.Width) / 2
            ' TopMost keeps Form20 above other windows, because it is opened with Show and this
            ' form stays usable.
            Form20.TopMost = True

            Form20.Show()
            ' The minimize button on this form is turned off once Form20 has been opened.
            Me.MinimizeBox = False
        Else
            MsgBox("Krojna Lista je prazna. Nije moguce izvrsiti Dodavanje Stavki na praznoj listi.", MsgBoxStyle.Exclamation)
        End If
    End Sub
End Class
