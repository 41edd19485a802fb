Partial Public Class Form5
   Private Sub PictureBox47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox47.Click

   End Sub

   ''' <summary>
   ''' Hover feedback for the three labels Label28 to Label30. Label30 turns gray while the pointer
   ''' moves over PictureBox47, and the other two are set back to black. MouseMove fires again for
   ''' every small movement, so these assignments run many times in a row. Each run leaves the same
   ''' colours, so the repetition changes nothing.
   ''' </summary>
   Private Sub PictureBox47_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox47.MouseMove
      Label30.ForeColor = Color.Gray
      Label29.ForeColor = Color.Black
      Label28.ForeColor = Color.Black
   End Sub

   Private Sub TabPage7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage7.Click

   End Sub

   ''' <summary>
   ''' Moving over the tab page background resets hover states. It returns the six labels Label22 to
   ''' Label27 and all eight menu captions, Jedan11 to Osam11, to black. It does not touch Label28
   ''' to Label30 or the Label31 to Label41 group. Gray set by PictureBox47 or by PictureBox49 to
   ''' PictureBox52 therefore stays until one of that group's own handlers changes it.
   ''' </summary>
   Private Sub TabPage7_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage7.MouseMove
      Label22.ForeColor = Color.Black
      Label23.ForeColor = Color.Black
      Label24.ForeColor = Color.Black
      Label25.ForeColor = Color.Black
      Label26.ForeColor = Color.Black
      Label27.ForeColor = Color.Black
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox19.Click

   End Sub

   ''' <summary>
   ''' This is the first of six handlers that share the Label22 to Label27 group. Each one grays its
   ''' own label and sets the other five black. After any of them runs, exactly one label of the
   ''' group is gray. PictureBox19 drives Label22.
   ''' </summary>
   Private Sub PictureBox19_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox19.MouseMove
      Label22.ForeColor = Color.Gray
      Label23.ForeColor = Color.Black
      Label24.ForeColor = Color.Black
      Label25.ForeColor = Color.Black
      Label26.ForeColor = Color.Black
      Label27.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox20.Click

   End Sub

   ''' <summary>
   ''' PictureBox20 drives Label23. The five black assignments are written out by hand in every
   ''' handler of the group. A label added to the group must be reset in all six handlers and in
   ''' TabPage7_MouseMove, or it can stay gray.
   ''' </summary>
   Private Sub PictureBox20_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox20.MouseMove
      Label23.ForeColor = Color.Gray
      Label22.ForeColor = Color.Black
      Label24.ForeColor = Color.Black
      Label25.ForeColor = Color.Black
      Label26.ForeColor = Color.Black
      Label27.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox22.Click

   End Sub

   ''' <summary>
   ''' PictureBox22 drives Label24. The picture box numbers do not follow label order: PictureBox21,
   ''' handled next, drives Label25.
   ''' </summary>
   Private Sub PictureBox22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseMove
      Label24.ForeColor = Color.Gray
      Label23.ForeColor = Color.Black
      Label22.ForeColor = Color.Black
      Label25.ForeColor = Color.Black
      Label26.ForeColor = Color.Black
      Label27.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox21.Click

   End Sub

   ''' <summary>
   ''' PictureBox21 drives Label25. As in the other handlers of this group, the order of the black
   ''' assignments does not matter, because each one sets a separate label.
   ''' </summary>
   Private Sub PictureBox21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseMove
      Label25.ForeColor = Color.Gray
      Label23.ForeColor = Color.Black
      Label24.ForeColor = Color.Black
      Label22.ForeColor = Color.Black
      Label26.ForeColor = Color.Black
      Label27.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox48.Click

   End Sub

   ''' <summary>
   ''' PictureBox48 drives Label26. Its number is far from the others, so a search by number range
   ''' will not find it with the rest of the group.
   ''' </summary>
   Private Sub PictureBox48_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox48.MouseMove
      Label26.ForeColor = Color.Gray
      Label23.ForeColor = Color.Black
      Label24.ForeColor = Color.Black
      Label25.ForeColor = Color.Black
      Label22.ForeColor = Color.Black
      Label27.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox36.Click

   End Sub

   ''' <summary>
   ''' PictureBox36 drives Label27, the last label of the six-label group.
   ''' </summary>
   Private Sub PictureBox36_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox36.MouseMove
      Label27.ForeColor = Color.Gray
      Label23.ForeColor = Color.Black
      Label24.ForeColor = Color.Black
      Label25.ForeColor = Color.Black
      Label26.ForeColor = Color.Black
      Label22.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox49.Click

   End Sub

   ''' <summary>
   ''' This starts the second hover group of eight labels: Label31 to Label34 and Label38 to
   ''' Label41. PictureBox49 grays Label38 and sets the other seven black. In the handlers shown,
   ''' Label31 to Label34 are only ever set to black.
   ''' </summary>
   Private Sub PictureBox49_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox49.MouseMove
      Label38.ForeColor = Color.Gray
      Label31.ForeColor = Color.Black
      Label33.ForeColor = Color.Black
      Label34.ForeColor = Color.Black
      Label32.ForeColor = Color.Black
      Label39.ForeColor = Color.Black
      Label40.ForeColor = Color.Black
      Label41.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox50.Click

   End Sub

   ''' <summary>
   ''' PictureBox50 grays Label39 and sets the other seven labels of the second group black.
   ''' </summary>
   Private Sub PictureBox50_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox50.MouseMove
      Label39.ForeColor = Color.Gray
      Label31.ForeColor = Color.Black
      Label33.ForeColor = Color.Black
      Label34.ForeColor = Color.Black
      Label32.ForeColor = Color.Black
      Label38.ForeColor = Color.Black
      Label40.ForeColor = Color.Black
      Label41.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox52.Click

   End Sub

   ''' <summary>
   ''' PictureBox52 grays Label41. Its reset list names the same seven labels as the others, in a
   ''' different order. The result is identical because each assignment is independent.
   ''' </summary>
   Private Sub PictureBox52_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox52.MouseMove
      Label41.ForeColor = Color.Gray
      Label32.ForeColor = Color.Black
      Label33.ForeColor = Color.Black
      Label31.ForeColor = Color.Black
      Label38.ForeColor = Color.Black
      Label39.ForeColor = Color.Black
      Label40.ForeColor = Color.Black
      Label34.ForeColor = Color.Black
   End Sub

   Private Sub PictureBox51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox51.Click

   End Sub

   ''' <summary>
   ''' PictureBox51 grays Label40, so the picture box numbers again run out of label order
   ''' (PictureBox52 drives Label41).
   ''' </summary>
   Private Sub PictureBox51_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox51.MouseMove
      Label40.ForeColor = Color.Gray
      Label32.ForeColor = Color.Black
      Label33.ForeColor = Color.Black
      Label31.ForeColor = Color.Black
      Label38.ForeColor = Color.Black
      Label39.ForeColor = Color.Black
      Label34.ForeColor = Color.Black
      Label41.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This menu entry selects a page of TabControl1. It sets the page index, writes the matching
   ''' caption into Label7, and marks itself current by painting its background white while the
   ''' other seven entries turn Gainsboro. Every one of the eight Click handlers assigns all eight
   ''' backgrounds, so exactly one entry is white after any click, whatever the earlier state. Jedan
   ''' shows page 0.
   ''' </summary>
   Private Sub Jedan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jedan.Click
      ' SelectedIndex must be a valid page position in TabControl1. Across the eight entry
      ' handlers, the values 0 to 7 are each used exactly once, so TabControl1 needs at least
      ' eight pages.
      TabControl1.SelectedIndex = 0
      Label7.Text = "Donji Uski Elementi"
      Jedan.BackColor = Color.White
      Dva.BackColor = Color.Gainsboro
      Tri.BackColor = Color.Gainsboro
      Cetiri.BackColor = Color.Gainsboro
      Pet.BackColor = Color.Gainsboro
      Sest.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Osam.BackColor = Color.Gainsboro
   End Sub

   ''' <summary>
   ''' This is the hover highlight for the menu text. The caption label paired with this entry takes
   ''' SystemColors.MenuHighlight, and the seven other caption labels are set black. The highlight
   ''' is separate from the white selection background. One entry can be selected while another is
   ''' highlighted.
   ''' </summary>
   Private Sub Jedan_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Jedan.MouseMove
      Jedan11.ForeColor = SystemColors.MenuHighlight
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Jedan_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Jedan.Paint
   End Sub

   ''' <summary>
   ''' Dva shows page 1. Apart from the index and the caption text, it repeats the Jedan_Click
   ''' pattern, with Dva as the white entry.
   ''' </summary>
   Private Sub Dva_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dva.Click
      TabControl1.SelectedIndex = 1
      Label7.Text = "Donji Siroki Elementi"
      Dva.BackColor = Color.White
      Jedan.BackColor = Color.Gainsboro
      Tri.BackColor = Color.Gainsboro
      Cetiri.BackColor = Color.Gainsboro
      Pet.BackColor = Color.Gainsboro
      Sest.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Osam.BackColor = Color.Gainsboro
   End Sub

   ''' <summary>
   ''' This moves the MenuHighlight colour to Dva11 and clears the seven other captions. At most one
   ''' caption is highlighted at a time.
   ''' </summary>
   Private Sub Dva_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Dva.MouseMove
      Dva11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Dva_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Dva.Paint
   End Sub

   ''' <summary>
   ''' Tri shows page 2. Label7 receives its caption string, so Label7 always names the page the
   ''' last successful menu click opened.
   ''' </summary>
   Private Sub Tri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tri.Click
      TabControl1.SelectedIndex = 2
      Label7.Text = "Gornji Uski Elementi"
      Tri.BackColor = Color.White
      Dva.BackColor = Color.Gainsboro
      Jedan.BackColor = Color.Gainsboro
      Cetiri.BackColor = Color.Gainsboro
      Pet.BackColor = Color.Gainsboro
      Sest.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Osam.BackColor = Color.Gainsboro
   End Sub

   ''' <summary>
   ''' This highlights Tri11. The same assignments appear in Tri1_MouseMove and Tri11_MouseMove, so
   ''' the highlight stays on while the pointer crosses between the entry and its caption label.
   ''' </summary>
   Private Sub Tri_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tri.MouseMove
      Tri11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Tri_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Tri.Paint
   End Sub

   ''' <summary>
   ''' Cetiri shows page 3. This is the last entry whose page index matches its position in the
   ''' menu.
   ''' </summary>
   Private Sub Cetiri_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cetiri.Click
      TabControl1.SelectedIndex = 3
      Label7.Text = "Gornji Siroki Elementi"
      Cetiri.BackColor = Color.White
      Dva.BackColor = Color.Gainsboro
      Tri.BackColor = Color.Gainsboro
      Jedan.BackColor = Color.Gainsboro
      Pet.BackColor = Color.Gainsboro
      Sest.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Osam.BackColor = Color.Gainsboro
   End Sub

   ''' <summary>
   ''' This highlights Cetiri11 and sets the other seven captions black.
   ''' </summary>
   Private Sub Cetiri_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cetiri.MouseMove
      Cetiri11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Cetiri_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Cetiri.Paint
   End Sub

   ''' <summary>
   ''' Pet is fifth in the menu but selects page 6, not 4. From here on, page order in TabControl1
   ''' differs from menu order: Sest selects 4 and Sedam selects 5. Reordering pages in the designer
   ''' means checking every one of these indices.
   ''' </summary>
   Private Sub Pet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pet.Click
      TabControl1.SelectedIndex = 6
      Label7.Text = "Vertikalni Elementi"
      Pet.BackColor = Color.White
      Dva.BackColor = Color.Gainsboro
      Tri.BackColor = Color.Gainsboro
      Cetiri.BackColor = Color.Gainsboro
      Jedan.BackColor = Color.Gainsboro
      Sest.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Osam.BackColor = Color.Gainsboro
   End Sub

   ''' <summary>
   ''' This highlights Pet11 and resets the other seven captions.
   ''' </summary>
   Private Sub Pet_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pet.MouseMove
      Pet11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Pet_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Pet.Paint
   End Sub

   ''' <summary>
   ''' Sest selects page 4, the page that menu order would give to Pet.
   ''' </summary>
   Private Sub Sest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sest.Click
      TabControl1.SelectedIndex = 4
      Label7.Text = "Ugradni Elementi"
      Sest.BackColor = Color.White
      Dva.BackColor = Color.Gainsboro
      Tri.BackColor = Color.Gainsboro
      Cetiri.BackColor = Color.Gainsboro
      Pet.BackColor = Color.Gainsboro
      Jedan.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Osam.BackColor = Color.Gainsboro
   End Sub

   Private Sub Sest_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Sest.Layout
   End Sub

   ''' <summary>
   ''' This highlights Sest11 and resets the other seven captions.
   ''' </summary>
   Private Sub Sest_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Sest.MouseMove
      Sest11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Sest_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Sest.Paint
   End Sub

   ''' <summary>
   ''' Sedam is the only entry with a guard. It reads TextBox1 on the default Form7 instance. When
   ''' that text equals the model string in the comparison, it refuses page 5 and falls back.
   ''' Sedam1_Click and Sedam11_Click forward here, so the guard also applies to those controls.
   ''' </summary>
   Private Sub Sedam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sedam.Click
      ' This is a plain string equality. Any other text, including an empty box or the same words
      ' with extra spaces, goes to the Else branch and opens page 5.
      If Form7.TextBox1.Text = "I Kuhinja" Then
         ' The exclamation-style message box is modal. The fallback on the next line runs only
         ' after the user closes it.
         MsgBox("Ugaoni Kuhinjski Elementi nisu dostupni za izabrani Model Kuhinje." + vbCrLf + "Izabrani model: " & "I Kuhinja", MsgBoxStyle.Exclamation)
         ' After the warning, the code calls Jedan_Click. Page 0 is shown, Label7 gets the Jedan
         ' caption, and Jedan becomes the white entry, so Sedam never shows as selected in this
         ' case. Sedam's sender and e are passed along, but Jedan_Click does not read them.
         Jedan_Click(sender, e)
      Else
         ' Page 5 is selected only when the guard passes. The caption and background updates then
         ' follow the same pattern as the other entries.
         TabControl1.SelectedIndex = 5
         Label7.Text = "Ugaoni Elementi"
         Sedam.BackColor = Color.White
         Dva.BackColor = Color.Gainsboro
         Tri.BackColor = Color.Gainsboro
         Cetiri.BackColor = Color.Gainsboro
         Pet.BackColor = Color.Gainsboro
         Sest.BackColor = Color.Gainsboro
         Jedan.BackColor = Color.Gainsboro
         Osam.BackColor = Color.Gainsboro
      End If

   End Sub

   ''' <summary>
   ''' This highlights Sedam11 even when the guard would refuse the click. Hover feedback does not
   ''' depend on the Form7 text.
   ''' </summary>
   Private Sub Sedam_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Sedam.MouseMove
      Sedam11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Sedam_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Sedam.Paint
   End Sub

   ''' <summary>
   ''' Osam selects page 7, the highest index the menu uses.
   ''' </summary>
   Private Sub Osam_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Osam.Click
      TabControl1.SelectedIndex = 7
      Label7.Text = "Elektricni Uredjaji"
      Osam.BackColor = Color.White
      Dva.BackColor = Color.Gainsboro
      Tri.BackColor = Color.Gainsboro
      Cetiri.BackColor = Color.Gainsboro
      Pet.BackColor = Color.Gainsboro
      Sest.BackColor = Color.Gainsboro
      Sedam.BackColor = Color.Gainsboro
      Jedan.BackColor = Color.Gainsboro
   End Sub

   ''' <summary>
   ''' This highlights Osam11 and sets the other seven captions black.
   ''' </summary>
   Private Sub Osam_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Osam.MouseMove
      Osam11.ForeColor = SystemColors.MenuHighlight
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
   End Sub

   Private Sub Osam_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Osam.Paint
   End Sub

   ''' <summary>
   ''' Panel6 borders the menu. Moving onto it clears every caption highlight, so the highlight goes
   ''' away when the pointer moves off the menu entries onto this panel. Selection backgrounds are
   ''' not touched.
   ''' </summary>
   Private Sub Panel6_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel6.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   Private Sub Panel6_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint
   End Sub

   ''' <summary>
   ''' Panel5 performs the same eight resets as Panel6. The two lists must be kept in step when a
   ''' menu entry is added.
   ''' </summary>
   Private Sub Panel5_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel5.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' Clicking the caption label acts like clicking the entry: it forwards to Jedan_Click. The
   ''' label is passed as sender, which Jedan_Click ignores, so the result is identical.
   ''' </summary>
   Private Sub Jedan11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jedan11.Click
      Jedan_Click(sender, e)
   End Sub

   ''' <summary>
   ''' This repeats Jedan_MouseMove. Moving from the entry onto its caption label keeps the same
   ''' highlight instead of clearing it.
   ''' </summary>
   Private Sub Jedan11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Jedan11.MouseMove
      Jedan11.ForeColor = SystemColors.MenuHighlight
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' Jedan1 is a further control of the first entry. Its click is forwarded the same way and opens
   ''' page 0.
   ''' </summary>
   Private Sub Jedan1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Jedan1.Click
      Jedan_Click(sender, e)
   End Sub

   ''' <summary>
   ''' This uses the same highlight assignments as Jedan_MouseMove, so hovering over Jedan1 also
   ''' lights Jedan11.
   ''' </summary>
   Private Sub Jedan1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Jedan1.MouseMove
      Jedan11.ForeColor = SystemColors.MenuHighlight
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' Hovering over Dva1 lights Dva11, matching Dva_MouseMove.
   ''' </summary>
   Private Sub Dva1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Dva1.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = SystemColors.MenuHighlight
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This forwards to Dva_Click, opening page 1 and marking Dva white.
   ''' </summary>
   Private Sub Dva11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dva11.Click
      Dva_Click(sender, e)
   End Sub

   Private Sub Dva11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Dva11.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = SystemColors.MenuHighlight
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This forwards to Tri_Click. Tri1 and Tri11 both open page 2.
   ''' </summary>
   Private Sub Tri1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tri1.Click
      Tri_Click(sender, e)
   End Sub

   Private Sub Tri1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tri1.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = SystemColors.MenuHighlight
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' A click on the Tri11 caption behaves the same as a click on Tri or Tri1.
   ''' </summary>
   Private Sub Tri11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tri11.Click
      Tri_Click(sender, e)
   End Sub

   Private Sub Tri11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Tri11.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = SystemColors.MenuHighlight
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This forwards to Cetiri_Click, opening page 3.
   ''' </summary>
   Private Sub Cetiri1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cetiri1.Click
      Cetiri_Click(sender, e)
   End Sub

   Private Sub Cetiri1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cetiri1.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = SystemColors.MenuHighlight
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' A click on the Cetiri11 caption also opens page 3 through Cetiri_Click.
   ''' </summary>
   Private Sub Cetiri11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cetiri11.Click
      Cetiri_Click(sender, e)
   End Sub

   Private Sub Cetiri11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Cetiri11.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = SystemColors.MenuHighlight
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This forwards to Pet_Click, so Pet1 opens page 6, not 4, following the index mapping in
   ''' Pet_Click.
   ''' </summary>
   Private Sub Pet1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pet1.Click
      Pet_Click(sender, e)
   End Sub

   Private Sub Pet1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pet1.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = SystemColors.MenuHighlight
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' A click on the Pet11 caption also opens page 6.
   ''' </summary>
   Private Sub Pet11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Pet11.Click
      Pet_Click(sender, e)
   End Sub

   Private Sub Pet11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pet11.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = SystemColors.MenuHighlight
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This forwards to Sest_Click, opening page 4.
   ''' </summary>
   Private Sub Sest1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sest1.Click
      Sest_Click(sender, e)
   End Sub

   Private Sub Sest1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Sest1.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = SystemColors.MenuHighlight
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' A click on the Sest11 caption also opens page 4.
   ''' </summary>
   Private Sub Sest11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sest11.Click
      Sest_Click(sender, e)
   End Sub

   Private Sub Sest11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Sest11.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = SystemColors.MenuHighlight
      Sedam11.ForeColor = Color.Black
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' This forwards to Sedam_Click, so Sedam1 goes through the same Form7 text check and can end on
   ''' page 0 instead of page 5.
   ''' </summary>
   Private Sub Sedam1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sedam1.Click
      Sedam_Click(sender, e)
   End Sub

   ''' <summary>
   ''' This highlights Sedam11 and sets the other seven captions black, matching Sedam_MouseMove.
   ''' </summary>
   Private Sub Sedam1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Sedam1.MouseMove
      Jedan11.ForeColor = Color.Black
      Dva11.ForeColor = Color.Black
      Tri11.ForeColor = Color.Black
      Cetiri11.ForeColor = Color.Black
      Pet11.ForeColor = Color.Black
      Sest11.ForeColor = Color.Black
      Sedam11.ForeColor = SystemColors.MenuHighlight
      Osam11.ForeColor = Color.Black
   End Sub

   ''' <summary>
   ''' A click on the Sedam11 caption also passes through the Form7 check in Sedam_Click before any
   ''' page change.
   ''' </summary>
   Private Sub Sedam11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sedam11.Click
      Sedam_Click(sender, e)
   End Sub

End Class
