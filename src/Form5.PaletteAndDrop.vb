' Handles the element palette on this form, which does three things. Switching tabs writes a fixed
' category title into ComboBox1. Dropping anything onto certain picture boxes deletes a numbered
' set of element files under the folder held in Form7's TextBox11, then writes "0" into Label42.
' Moving the mouse recolours captions, and the only state involved is the label colours: the
' caption of the picture under the pointer turns Gray and its neighbours turn Black, while each
' tab page's own MouseMove turns them all Black again. No handler calls another, so the order of
' effects follows the order of UI events.
Partial Public Class Form5
    ''' <summary>
    ''' Maps the zero-based tab position to a fixed title, so the combo names the category of the
    ''' visible tab. For example, selecting the page at index 2 sets "Viseci Kuhinjski Elementi -
    ''' Uski". Any index outside 0 to 7, such as -1 when no page is selected, matches no branch and
    ''' leaves the combo text as it was. Because the chain keys on position rather than on the page
    ''' object, adding or reordering tab pages means editing these branches.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedIndex = 0 Then
            ComboBox1.Text = "Donji Kuhinjski Elementi - Uski"
        ElseIf TabControl1.SelectedIndex = 1 Then
            ComboBox1.Text = "Donji Kuhinjski Elementi - Siroki"
        ElseIf TabControl1.SelectedIndex = 2 Then
            ComboBox1.Text = "Viseci Kuhinjski Elementi - Uski"
        ElseIf TabControl1.SelectedIndex = 3 Then
            ComboBox1.Text = "Viseci Kuhinjski Elementi - Siroki"
        ElseIf TabControl1.SelectedIndex = 4 Then
            ComboBox1.Text = "Ugradni Kuhinjski Elementi"
        ElseIf TabControl1.SelectedIndex = 5 Then
            ComboBox1.Text = "Ugaoni Kuhinjski Elementi"
        ElseIf TabControl1.SelectedIndex = 6 Then
            ComboBox1.Text = "Visoki Kuhinjski Elementi"
        ElseIf TabControl1.SelectedIndex = 7 Then
            ComboBox1.Text = "Elektricni uredjaji"
        End If
    End Sub

    ''' <summary>
    ''' Drop target for slot 1. The dropped data in e is never read, so any drop the control accepts
    ''' clears this slot's files. The root folder is whatever Form7.TextBox11 holds at the time of
    ''' the drop, read through the Form7 default instance. With "C:\Data" there, the check looks for
    ''' "C:\Data\Elementi\PD_el_1.klf".
    ''' </summary>
    Private Sub PictureBox4_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox4.DragDrop
        ' Only the PD_el file gates the clear. If it is absent nothing is deleted, even when the
        ' KL_el or EL files with the same number still exist.
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_1.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_1.klf")
            ' File.Delete does not throw for a file that does not exist, so a missing KL_el or EL
            ' file still lets the handler reach the Label42 reset. A locked or protected file
            ' throws instead, which stops the remaining deletes and skips the reset.
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_1.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_1.bmp")
            ' Every slot handler writes the same "0" here, so Label42 ends up the same no matter
            ' which slot was cleared.
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Same three-file clear as slot 1, applied to slot 2: PictureBox10 pairs with PD_el_2, KL_el_2
    ''' and EL_2.
    ''' </summary>
    Private Sub PictureBox10_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox10.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_2.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_2.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_2.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_2.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' PictureBox11 clears slot 3 by the same check-then-delete sequence.
    ''' </summary>
    Private Sub PictureBox11_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox11.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_3.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_3.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_3.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_3.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' PictureBox12 clears slot 4 by the same check-then-delete sequence.
    ''' </summary>
    Private Sub PictureBox12_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox12.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_4.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_4.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_4.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_4.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Does nothing, so e.Effect is left untouched while a drag moves over PictureBox17.
    ''' </summary>
    Private Sub PictureBox17_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox17.DragOver

    End Sub

    ''' <summary>
    ''' PictureBox26 clears slot 6. The slot number cannot be read from the control's name; for
    ''' instance PictureBox17, further down, serves slot 5. The pairing therefore has to be checked
    ''' handler by handler.
    ''' </summary>
    Private Sub PictureBox26_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox26.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_6.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_6.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_6.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_6.bmp")
            Label42.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' PictureBox13 clears slot 8, using the same gate on its PD_el file.
    ''' </summary>
    Private Sub PictureBox13_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox13.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_8.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_8.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_8.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_8.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' PictureBox14 clears slot 9.
    ''' </summary>
    Private Sub PictureBox14_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox14.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_9.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_9.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_9.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_9.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' PictureBox15 clears slot 10. The number appears in all four paths, so renumbering a slot
    ''' means changing each of them together.
    ''' </summary>
    Private Sub PictureBox15_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox15.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_10.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_10.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_10.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_10.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' PictureBox16 clears slot 11.
    ''' </summary>
    Private Sub PictureBox16_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox16.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_11.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_11.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_11.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_11.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' PictureBox18 clears slot 12.
    ''' </summary>
    Private Sub PictureBox18_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox18.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_12.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_12.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_12.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_12.bmp")
            Label42.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' PictureBox25 clears slot 13.
    ''' </summary>
    Private Sub PictureBox25_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox25.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_13.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_13.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_13.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_13.bmp")
            Label42.Text = "0"
        End If
    End Sub
    ''' <summary>
    ''' PictureBox42 clears slot 14, the highest number handled in this file.
    ''' </summary>
    Private Sub PictureBox42_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox42.DragDrop
        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_14.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_14.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_14.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_14.bmp")
            Label42.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Clicking a slot picture does nothing in this file; only a drop changes the slot's files.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click

    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click

    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click

    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click

    End Sub

    ''' <summary>
    ''' Slot 5's clear sits here, after PictureBox17's Click and DragOver handlers. It uses the same
    ''' PD_el gate, the same three deletes and the same Label42 reset as the other slots.
    ''' </summary>
    Private Sub PictureBox17_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox17.DragDrop

        If File.Exists(Form7.TextBox11.Text & "\Elementi\PD_el_5.klf") Then
            File.Delete(Form7.TextBox11.Text & "\Elementi\PD_el_5.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\KL_el_5.klf")
            File.Delete(Form7.TextBox11.Text & "\Elementi\EL_5.bmp")
            Label42.Text = "0"
        End If

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    ''' <summary>
    ''' Left empty. The hover colouring relies on MouseMove, which fires on every pointer movement,
    ''' rather than on MouseHover, which fires only after the pointer rests.
    ''' </summary>
    Private Sub TabPage1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.MouseHover

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    Private Sub PictureBox2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseHover

    End Sub

    ''' <summary>
    ''' Highlights Label3 in Gray and sets the other captions of this group (Label4, Label5, Label6,
    ''' Label8) to Black. Moving straight from one picture to another therefore clears the previous
    ''' highlight without the pointer having to pass over the tab page. The handler runs on every
    ''' movement inside the picture and reapplies the same colours each time.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove

        Label3.ForeColor = Color.Gray
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label8.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Fires only while the pointer is over the bare page, outside its child pictures, so it undoes
    ''' any Gray caption by returning all five to Black. It also blacks the eight labels Jedan11 to
    ''' Osam11. Each tab-page MouseMove in this file resets those eight the same way, and no other
    ''' code here changes them.
    ''' </summary>
    Private Sub TabPage1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage1.MouseMove

        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label8.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click

    End Sub

    ''' <summary>
    ''' PictureBox27 puts the Gray highlight on Label4 and blacks the other four captions of the
    ''' TabPage1 group.
    ''' </summary>
    Private Sub PictureBox27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseMove

        Label4.ForeColor = Color.Gray
        Label3.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label8.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click

    End Sub

    ''' <summary>
    ''' PictureBox24 puts the highlight on Label5, following the same one-Gray, rest-Black rule.
    ''' </summary>
    Private Sub PictureBox24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseMove

        Label5.ForeColor = Color.Gray
        Label4.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label8.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click

    End Sub

    ''' <summary>
    ''' PictureBox3 puts the highlight on Label6, following the same rule.
    ''' </summary>
    Private Sub PictureBox3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox3.MouseMove

        Label6.ForeColor = Color.Gray
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label8.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' PictureBox1 puts the highlight on Label8, the last of the five TabPage1 captions.
    ''' </summary>
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        Label8.ForeColor = Color.Gray
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label6.ForeColor = Color.Black
        Label3.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click

    End Sub

    ''' <summary>
    ''' Starts the three-caption group reset by TabPage2. PictureBox5 grays Label9 and blacks
    ''' Label10 and Label11.
    ''' </summary>
    Private Sub PictureBox5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox5.MouseMove

        Label9.ForeColor = Color.Gray
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox6.Click

    End Sub

    ''' <summary>
    ''' PictureBox6 grays Label10 and blacks the two other captions of its group.
    ''' </summary>
    Private Sub PictureBox6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox6.MouseMove

        Label10.ForeColor = Color.Gray
        Label9.ForeColor = Color.Black
        Label11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click

    End Sub

    ''' <summary>
    ''' PictureBox7 grays Label11 and blacks Label9 and Label10.
    ''' </summary>
    Private Sub PictureBox7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove

        Label11.ForeColor = Color.Gray
        Label10.ForeColor = Color.Black
        Label9.ForeColor = Color.Black

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    ''' <summary>
    ''' Clears the Label9 to Label11 highlight once the pointer is on the bare page. It also resets
    ''' the shared Jedan11 to Osam11 labels, as every tab-page handler here does.
    ''' </summary>
    Private Sub TabPage2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove

        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click

    End Sub

    ''' <summary>
    ''' Starts the five-caption group Label12 to Label16, which is reset by TabPage3. PictureBox9
    ''' grays Label12.
    ''' </summary>
    Private Sub PictureBox9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseMove

        Label12.ForeColor = Color.Gray
        Label13.ForeColor = Color.Black
        Label14.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label16.ForeColor = Color.Black

    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    ''' <summary>
    ''' Returns Label12 to Label16 and the shared eight labels to Black when the pointer leaves the
    ''' pictures for the page surface.
    ''' </summary>
    Private Sub TabPage3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage3.MouseMove

        Label12.ForeColor = Color.Black
        Label13.ForeColor = Color.Black
        Label14.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label16.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox28.Click

    End Sub

    ''' <summary>
    ''' PictureBox28 grays Label13 and blacks the four other captions of its group.
    ''' </summary>
    Private Sub PictureBox28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseMove

        Label13.ForeColor = Color.Gray
        Label12.ForeColor = Color.Black
        Label14.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label16.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click

    End Sub

    ''' <summary>
    ''' PictureBox29 grays Label14.
    ''' </summary>
    Private Sub PictureBox29_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox29.MouseMove

        Label14.ForeColor = Color.Gray
        Label13.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label16.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click

    End Sub

    ''' <summary>
    ''' PictureBox30 grays Label15.
    ''' </summary>
    Private Sub PictureBox30_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox30.MouseMove

        Label15.ForeColor = Color.Gray
        Label13.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label14.ForeColor = Color.Black
        Label16.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click

    End Sub

    ''' <summary>
    ''' PictureBox23 grays Label16. This completes the mapping of five pictures to five captions for
    ''' this group.
    ''' </summary>
    Private Sub PictureBox23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseMove

        Label16.ForeColor = Color.Gray
        Label13.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label15.ForeColor = Color.Black
        Label14.ForeColor = Color.Black

    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' Resets the Label17 to Label21 group and the shared eight labels whenever the pointer moves
    ''' over the bare TabPage4 surface.
    ''' </summary>
    Private Sub TabPage4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage4.MouseMove

        Label17.ForeColor = Color.Black
        Label18.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click

    End Sub

    ''' <summary>
    ''' PictureBox8 grays Label17 and blacks Label18 to Label21.
    ''' </summary>
    Private Sub PictureBox8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseMove

        Label17.ForeColor = Color.Gray
        Label18.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox31.Click

    End Sub

    ''' <summary>
    ''' PictureBox31 grays Label18 and blacks the rest of its group.
    ''' </summary>
    Private Sub PictureBox31_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox31.MouseMove

        Label18.ForeColor = Color.Gray
        Label17.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox32.Click

    End Sub

    ''' <summary>
    ''' PictureBox32 grays Label19.
    ''' </summary>
    Private Sub PictureBox32_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox32.MouseMove

        Label19.ForeColor = Color.Gray
        Label18.ForeColor = Color.Black
        Label17.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label21.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox33.Click

    End Sub

    ''' <summary>
    ''' PictureBox33 grays Label20.
    ''' </summary>
    Private Sub PictureBox33_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox33.MouseMove

        Label20.ForeColor = Color.Gray
        Label18.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label17.ForeColor = Color.Black
        Label21.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox34.Click

    End Sub

    ''' <summary>
    ''' PictureBox34 grays Label21, the last caption of the TabPage4 group.
    ''' </summary>
    Private Sub PictureBox34_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox34.MouseMove

        Label21.ForeColor = Color.Gray
        Label18.ForeColor = Color.Black
        Label19.ForeColor = Color.Black
        Label20.ForeColor = Color.Black
        Label17.ForeColor = Color.Black

    End Sub

    Private Sub TabPage5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage5.Click

    End Sub

    ''' <summary>
    ''' Resets the three-caption group Label35 to Label37 together with the shared eight labels.
    ''' </summary>
    Private Sub TabPage5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage5.MouseMove

        Label35.ForeColor = Color.Black
        Label36.ForeColor = Color.Black
        Label37.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox35.Click

    End Sub

    ''' <summary>
    ''' PictureBox35 grays Label35 and blacks Label36 and Label37.
    ''' </summary>
    Private Sub PictureBox35_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox35.MouseMove

        Label35.ForeColor = Color.Gray
        Label36.ForeColor = Color.Black
        Label37.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox44.Click

    End Sub

    ''' <summary>
    ''' PictureBox44 grays Label36 and blacks the other two captions.
    ''' </summary>
    Private Sub PictureBox44_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox44.MouseMove

        Label36.ForeColor = Color.Gray
        Label35.ForeColor = Color.Black
        Label37.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click

    End Sub

    ''' <summary>
    ''' PictureBox37 grays Label37 and blacks Label35 and Label36.
    ''' </summary>
    Private Sub PictureBox37_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox37.MouseMove

        Label37.ForeColor = Color.Gray
        Label36.ForeColor = Color.Black
        Label35.ForeColor = Color.Black

    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click

    End Sub

    ''' <summary>
    ''' Resets eight captions, Label31 to Label34 and Label38 to Label41, plus the shared eight
    ''' labels, when the pointer is on the bare TabPage6 surface.
    ''' </summary>
    Private Sub TabPage6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage6.MouseMove

        Label31.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label38.ForeColor = Color.Black
        Label39.ForeColor = Color.Black
        Label40.ForeColor = Color.Black
        Label41.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox38.Click

    End Sub

    ''' <summary>
    ''' PictureBox38 grays Label31 and blacks Label32 to Label34, Label38 and Label39. Label40 and
    ''' Label41 keep their current colour here; only PictureBox41's handler and the tab page reset
    ''' them.
    ''' </summary>
    Private Sub PictureBox38_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox38.MouseMove

        Label31.ForeColor = Color.Gray
        Label32.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label38.ForeColor = Color.Black
        Label39.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox39.Click

    End Sub

    ''' <summary>
    ''' PictureBox39 grays Label32 and blacks the same five other captions as the handler above.
    ''' </summary>
    Private Sub PictureBox39_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseMove

        Label32.ForeColor = Color.Gray
        Label31.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label38.ForeColor = Color.Black
        Label39.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox40.Click

    End Sub

    ''' <summary>
    ''' PictureBox40 grays Label33. It touches the same six captions as the two handlers above.
    ''' </summary>
    Private Sub PictureBox40_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseMove

        Label33.ForeColor = Color.Gray
        Label32.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label38.ForeColor = Color.Black
        Label39.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox41.Click

    End Sub

    ''' <summary>
    ''' PictureBox41 grays Label34. It is the only picture handler in this group that also blacks
    ''' Label40 and Label41.
    ''' </summary>
    Private Sub PictureBox41_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox41.MouseMove

        Label34.ForeColor = Color.Gray
        Label32.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label31.ForeColor = Color.Black
        Label38.ForeColor = Color.Black
        Label39.ForeColor = Color.Black
        Label40.ForeColor = Color.Black
        Label41.ForeColor = Color.Black

    End Sub

    Private Sub TabPage8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage8.Click

    End Sub

    ''' <summary>
    ''' Resets the three-caption group Label28 to Label30 and the shared eight labels for TabPage8.
    ''' </summary>
    Private Sub TabPage8_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage8.MouseMove

        Label28.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black

        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox45.Click

    End Sub

    ''' <summary>
    ''' PictureBox45 grays Label28 and blacks Label29 and Label30.
    ''' </summary>
    Private Sub PictureBox45_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox45.MouseMove

        Label28.ForeColor = Color.Gray
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black

    End Sub

    Private Sub PictureBox46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox46.Click

    End Sub

    ''' <summary>
    ''' PictureBox46 grays Label29 and blacks Label28 and Label30.
    ''' </summary>
    Private Sub PictureBox46_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox46.MouseMove

        Label29.ForeColor = Color.Gray
        Label28.ForeColor = Color.Black
        Label30.ForeColor = Color.Black

    End Sub

End Class
