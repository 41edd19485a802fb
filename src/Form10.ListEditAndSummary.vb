' Manages a single element's cut list in ListView1 and the windows opened from it. It edits or
' deletes selected rows, swaps the preview image in PictureBox2 according to ComboBox9, ComboBox15
' and counters read from Form2, and opens Form22, Form23 and Form24 modally after showing Form26.
' When a tab other than the first is clicked, it rebuilds a material summary in ListView2 from
' every ListView1 row. Rows are expected to hold "A x B" dimensions in subitem 0, a quantity in
' subitem 1 and a material name in subitem 2. Subitems 4 to 9 hold edge-band multipliers paired as
' (4,7), (5,8) and (6,9).
Partial Public Class Form10
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBox1, TextBox2 and TextBox3 supply the width, height and depth rows of the ListView2
    ''' summary.
    ''' </summary>
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Set back to "Krojna Lista" when the first tab is clicked.
    ''' </summary>
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' Column headers 5, 6, 8 and 9 are copied into Form20's labels when editing, and headers 5 and
    ''' 6 also name two summary rows, so renaming a column changes both places.
    ''' </summary>
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Only its visibility is read here, to choose which Form24 handler Button10 calls.
    ''' </summary>
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Shows an image taken from one of Form2's picture controls, chosen in
    ''' ComboBox15_SelectedIndexChanged; it keeps its previous image when no combination matches.
    ''' </summary>
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives the summary title when the summary tab is clicked.
    ''' </summary>
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Its text, "Prepusten" or "Upusten", preselects Form23's radio buttons when the box is
    ''' pressed.
    ''' </summary>
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' When visible and not "0", the summary shows the width as TextBox1 and TextBox19 joined with
    ''' " / ".
    ''' </summary>
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Copies the first selected row into Form20's fields and shows Form20 non-modally as the edit
    ''' variant of its entry window; with no selection, only the warning is shown.
    ''' </summary>
    Private Sub IzmeniStavkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IzmeniStavkuToolStripMenuItem.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim lvi As ListViewItem = ListView1.SelectedItems(0)
            Dim tempList1 As String()
            Dim strDimenzije1 As String = lvi.SubItems(0).Text
            ' Splits on lowercase "x" only, so "60 cm x 30 cm" gives "60" and "30" after " cm" is
            ' removed and the parts are trimmed, while "60X30" gives one part and shows the format
            ' warning. After the warning, the other fields are still copied and the form is still
            ' shown.
            tempList1 = strDimenzije1.Split(New Char() {"x"c})
            If tempList1.Length = 2 Then
                Form20.TextBox1.Text = tempList1(0).Replace(" cm", "").Trim()
                Form20.TextBox11.Text = tempList1(1).Replace(" cm", "").Trim()
            Else
                MessageBox.Show("Dimenzije nisu ispisane u formatu (broj x broj).")
            End If
            Form20.TextBox2.Text = lvi.SubItems(1).Text
            Form20.TextBox3.Text = lvi.SubItems(2).Text
            Form20.TextBox4.Text = lvi.SubItems(3).Text
            Form20.TextBox5.Text = lvi.SubItems(4).Text
            Form20.TextBox6.Text = lvi.SubItems(5).Text
            Form20.TextBox7.Text = lvi.SubItems(6).Text
            Form20.TextBox8.Text = lvi.SubItems(7).Text
            Form20.TextBox9.Text = lvi.SubItems(8).Text
            Form20.TextBox10.Text = lvi.SubItems(9).Text
            ' Form20's header text and the swap from Button2 to Button1 are what mark this opening
            ' as an edit rather than a new entry.
            Form20.Label2.Text = "Izmeni Stavku u Krojnoj Listi Pojedinacnog Elementa"
            Form20.Button2.Visible = False
            Form20.Button1.Visible = True
            ' Form20's four edge-band labels take the same captions as the cut-list columns they
            ' edit.
            Form20.Label7.Text = ListView1.Columns(5).Text
            Form20.Label8.Text = ListView1.Columns(6).Text
            Form20.Label11.Text = ListView1.Columns(8).Text
            Form20.Label10.Text = ListView1.Columns(9).Text
            ' Places Form20's top at this form's vertical midpoint and centres it horizontally.
            ' For example, Left 100, Width 800 and a Form20 width of 400 give Left 300, and Top 50
            ' with Height 600 gives Top 350. The Double results are converted to Integer on
            ' assignment.
            Form20.Top = Me.Top + Me.Height / 2
            Form20.Left = Me.Left + (Me.Width - Form20.Width) / 2
            ' Form20 is opened with Show, not ShowDialog, so TopMost keeps it above this
            ' still-active form.
            Form20.TopMost = True
            Form20.Show()
            ' The minimize box is turned off while Form20 is open; nothing in this handler turns
            ' it back on.
            Me.MinimizeBox = False
        Else
            MsgBox("Krojna Lista je prazna. Nije moguce izvrsiti Izmenu Stavki.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Removes every selected row, but only after the user answers Yes; DefaultButton2 makes No the
    ''' default, so pressing Enter cancels.
    ''' </summary>
    Private Sub ObrisiStavkuToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ObrisiStavkuToolStripMenuItem.Click
        If ListView1.SelectedItems.Count > 0 Then
            If MsgBox("Da li ste sigurni da zelite da obrisete Stavku iz Krojne Liste Pojedinacnog Elementa?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                For Each itm As ListViewItem In ListView1.SelectedItems
                    ListView1.Items.Remove(itm)
                    ListView1.Focus()
                Next
            End If
        Else
            MsgBox("Krojna Lista je prazna. Nije moguce izvrsiti Brisanje Stavki.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub PrintPreviewDialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewDialog1.Load

    End Sub

    ''' <summary>
    ''' Picks the preview image from three inputs. ComboBox9 selects the group, Form2's brojac2,
    ''' brojac3 or brojac4 selects the variant (1 to 5 for "Klasicni", 1 to 3 for the others), and
    ''' ComboBox15 "Da" or "Ne" selects between two images. For example, "Klasicni" with brojac2 "2"
    ''' and "Ne" selects Form2.Maska19a.
    ''' </summary>
    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        If ComboBox9.Text = "Klasicni" Then
            ' The counter text is compared to a number, so under late-bound conversion it must
            ' hold numeric text.
            If (Form2.brojac2.Text = 1) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska19f.Image
            ElseIf (Form2.brojac2.Text = 1) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska19.Image
            End If
            If (Form2.brojac2.Text = 2) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska19g.Image
            ElseIf (Form2.brojac2.Text = 2) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska19a.Image
            End If
            If (Form2.brojac2.Text = 3) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska19h.Image
            ElseIf (Form2.brojac2.Text = 3) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska19b.Image
            End If
            If (Form2.brojac2.Text = 4) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska19i.Image
            ElseIf (Form2.brojac2.Text = 4) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska19c.Image
            End If
            If (Form2.brojac2.Text = 5) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska19j.Image
            ElseIf (Form2.brojac2.Text = 5) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska19d.Image
            End If
        ElseIf ComboBox9.Text = "sa Ugradnom Rernom" Then
            If (Form2.brojac3.Text = 1) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska20c.Image
            ElseIf (Form2.brojac3.Text = 1) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska20.Image
            End If
            If (Form2.brojac3.Text = 2) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska20d.Image
            ElseIf (Form2.brojac3.Text = 2) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska20a.Image
            End If
            If (Form2.brojac3.Text = 3) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska20e.Image
            ElseIf (Form2.brojac3.Text = 3) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska20b.Image
            End If
        ElseIf ComboBox9.Text = "sa Ugradnom Rernom i Mikrotalasnom" Then
            If (Form2.brojac4.Text = 1) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska21c.Image
            ElseIf (Form2.brojac4.Text = 1) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska21.Image
            End If
            If (Form2.brojac4.Text = 2) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska21d.Image
            ElseIf (Form2.brojac4.Text = 2) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska21a.Image
            End If
            If (Form2.brojac4.Text = 3) And (ComboBox15.Text = "Da") Then
                PictureBox2.Image = Form2.Maska21e.Image
            ElseIf (Form2.brojac4.Text = 3) And (ComboBox15.Text = "Ne") Then
                PictureBox2.Image = Form2.Maska21b.Image
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors ComboBox15 into Form22's radio buttons ("Da" checks RadioButton1, anything else
    ''' RadioButton2), shows Form26 non-modally, then blocks on Form22 until it closes.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        If ComboBox15.Text = "Da" Then
            Form22.RadioButton2.Checked = False
            Form22.RadioButton1.Checked = True
        Else
            Form22.RadioButton1.Checked = False
            Form22.RadioButton2.Checked = True
        End If
        Form26.Show()
        Form22.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on mouse down rather than on selection change. Any text other than the two known values
    ''' leaves Form23's radio buttons as they were, and Form23's Label3 is set to "10" every time.
    ''' </summary>
    Private Sub ComboBox14_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ComboBox14.MouseDown
        If ComboBox14.Text = "Prepusten" Then
            Form23.RadioButton1.Checked = True
            Form23.RadioButton2.Checked = False
        ElseIf ComboBox14.Text = "Upusten" Then
            Form23.RadioButton2.Checked = True
            Form23.RadioButton1.Checked = False
        End If
        Form23.Label3.Text = "10"
        Form26.Show()
        Form23.ShowDialog()
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Calls one of Form24's click handlers directly, passing this form's sender and event
    ''' arguments, to prepare Form24 before showing it modally. Which handler runs depends on
    ''' whether Button6 is visible.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Button6.Visible = False Then
            Form24.Label2_Click(sender, e)
        ElseIf Button6.Visible = True Then
            Form24.Label3_Click(sender, e)
        End If
        Form26.Show()
        Form24.ShowDialog()
    End Sub

    ''' <summary>
    ''' Always prepares Form24 through its Label4_Click handler before showing it modally.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Form24.Label4_Click(sender, e)
        Form26.Show()
        Form24.ShowDialog()
    End Sub

    Private Sub Panel8_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel8.Paint

    End Sub

    ''' <summary>
    ''' A click on the tab strip either resets the title for the first tab or rebuilds the whole
    ''' summary, so the summary reflects ListView1 as it is at the time of the click.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        If TabControl1.SelectedIndex = 0 Then
            Label13.Text = "Krojna Lista"
        Else
            ' Clearing first means each rebuild starts empty and old totals never accumulate.
            ListView2.Items.Clear()
            ListView2.Columns(1).Text = "Dimenzije (cm/cm²)"
            Label12.Text = "Materijal za Kuhinju"
            Label37.Text = "cm/cm²"
            ' With an empty cut list, only the header texts change and ListView2 stays empty.
            If ListView1.Items.Count > 0 Then
                ' ucklop3, ucklop4 and ucklop5 sum area times quantity for "Lesonit", "Lesonit
                ' 5mm" and every other material. suma1 to suma3, suma4 to suma6 and suma7 to suma9
                ' sum edge lengths for the pairs (4,7), (5,8) and (6,9), and suma47, suma48 and
                ' suma49 hold each pair's total.
                Dim ucklop3 As Double = 0
                Dim ucklop4 As Double = 0
                Dim ucklop5 As Double = 0
                Dim suma1 As Double = 0
                Dim suma2 As Double = 0
                Dim suma3 As Double = 0
                Dim suma4 As Double = 0
                Dim suma5 As Double = 0
                Dim suma6 As Double = 0
                Dim suma7 As Double = 0
                Dim suma8 As Double = 0
                Dim suma9 As Double = 0
                Dim suma47 As Double = 0
                Dim suma48 As Double = 0
                Dim suma49 As Double = 0
                For Each item As ListViewItem In ListView1.Items
                    Dim Broj As String
                    Dim Materijal As String
                    Broj = item.SubItems(0).Text
                    Materijal = item.SubItems(2).Text
                    Dim usplR As String = item.SubItems(4).Text
                    Dim usplR2 As String = item.SubItems(7).Text
                    Dim usplDi As String = item.SubItems(5).Text
                    Dim usplDi2 As String = item.SubItems(8).Text
                    Dim usplDu As String = item.SubItems(6).Text
                    Dim usplDu2 As String = item.SubItems(9).Text
                    Dim tempList As String()

                    ' The dimension text is parsed again here, removing "cm" without the leading
                    ' space. A row that does not split into exactly two parts adds nothing, not
                    ' even edge lengths.
                    tempList = Broj.Split(New Char() {"x"c})
                    If tempList.Length = 2 Then
                        Dim val1Str As String = tempList(0).Replace("cm", "").Trim()
                        Dim val2Str As String = tempList(1).Replace("cm", "").Trim()
                        Dim val1 As Double
                        Dim val2 As Double
                        ' For example, "60 x 30" with quantity 2 and material "Iverica" adds 3600
                        ' to ucklop5. If parsing fails, the value stays 0, and because of AndAlso
                        ' a failed val1 leaves val2 unparsed at 0, so the area is skipped and the
                        ' edge terms below add 0.
                        If Double.TryParse(val1Str, val1) AndAlso Double.TryParse(val2Str, val2) Then
                            If Materijal = "Lesonit" Then
                                ucklop3 = ucklop3 + val1 * val2 * CDbl(item.SubItems(1).Text)
                            ElseIf Materijal = "Lesonit 5mm" Then
                                ucklop4 = ucklop4 + val1 * val2 * CDbl(item.SubItems(1).Text)
                            Else
                                ucklop5 = ucklop5 + val1 * val2 * CDbl(item.SubItems(1).Text)
                            End If
                        End If
                        ' A value only in the first column of a pair multiplies the longer side,
                        ' and a value only in the second column also multiplies the longer side.
                        ' With both, the first multiplies the longer side and the second the
                        ' shorter. For example, 60 x 30, quantity 1, "2" and "1" adds 60·2 + 30·1
                        ' = 150 to suma3, while "2" and an empty second column adds 120 to suma1.
                        ' Non-empty multipliers and the quantity go through CDbl and must be
                        ' numeric.
                        If (usplR <> "") And (usplR2 = "") Then
                            If val1 >= val2 Then
                                suma1 = suma1 + val1 * CDbl(usplR) * CDbl(item.SubItems(1).Text)
                            Else
                                suma1 = suma1 + val2 * CDbl(usplR) * CDbl(item.SubItems(1).Text)
                            End If
                        ElseIf usplR = "" And (usplR2 <> "") Then
                            If val1 >= val2 Then
                                suma2 = suma2 + val1 * CDbl(usplR2) * CDbl(item.SubItems(1).Text)
                            Else
                                suma2 = suma2 + val2 * CDbl(usplR2) * CDbl(item.SubItems(1).Text)
                            End If
                        ElseIf usplR <> "" And (usplR2 <> "") Then
                            If val1 >= val2 Then
                                suma3 = suma3 + val1 * CDbl(usplR) * CDbl(item.SubItems(1).Text) + val2 * CDbl(usplR2) * CDbl(item.SubItems(1).Text)
                            Else
                                suma3 = suma3 + val2 * CDbl(usplR) * CDbl(item.SubItems(1).Text) + val1 * CDbl(usplR2) * CDbl(item.SubItems(1).Text)

                            End If
                        End If
                        ' Recomputed on every row, so after the loop it holds the pair's total.
                        suma47 = suma1 + suma2 + suma3
                        ' Same longer-side and shorter-side rule as above, for the pair of
                        ' subitems 5 and 8.
                        If (usplDi <> "") And (usplDi2 = "") Then
                            If val1 >= val2 Then
                                suma4 = suma4 + val1 * CDbl(usplDi) * CDbl(item.SubItems(1).Text)
                            Else
                                suma4 = suma4 + val2 * CDbl(usplDi) * CDbl(item.SubItems(1).Text)
                            End If
                        ElseIf usplDi = "" And (usplDi2 <> "") Then
                            If val1 >= val2 Then
                                suma5 = suma5 + val1 * CDbl(usplDi2) * CDbl(item.SubItems(1).Text)
                            Else
                                suma5 = suma5 + val2 * CDbl(usplDi2) * CDbl(item.SubItems(1).Text)
                            End If
                        ElseIf (usplDi <> "") And (usplDi2 <> "") Then
                            If val1 >= val2 Then
                                suma6 = suma6 + val1 * CDbl(usplDi) * CDbl(item.SubItems(1).Text) + val2 * CDbl(usplDi2) * CDbl(item.SubItems(1).Text)
                            Else
                                suma6 = suma6 + val2 * CDbl(usplDi) * CDbl(item.SubItems(1).Text) + val1 * CDbl(usplDi2) * CDbl(item.SubItems(1).Text)
                            End If
                        End If
                        suma48 = suma4 + suma5 + suma6

                        ' Same rule again, for the pair of subitems 6 and 9.
                        If (usplDu <> "") And (usplDu2 = "") Then
                            If val1 >= val2 Then
                                suma7 = suma7 + val1 * CDbl(usplDu) * CDbl(item.SubItems(1).Text)
                            Else
                                suma7 = suma7 + val2 * CDbl(usplDu) * CDbl(item.SubItems(1).Text)
                            End If
                        ElseIf usplDu = "" And (usplDu2 <> "") Then
                            If val1 >= val2 Then
                                suma8 = suma8 + val1 * CDbl(usplDu2) * CDbl(item.SubItems(1).Text)
                            Else
                                suma8 = suma8 + val2 * CDbl(usplDu2) * CDbl(item.SubItems(1).Text)
                            End If
                        ElseIf (usplDu <> "") And (usplDu2 <> "") Then
                            If val1 >= val2 Then
                                suma9 = suma9 + val1 * CDbl(usplDu) * CDbl(item.SubItems(1).Text) + val2 * CDbl(usplDu2) * CDbl(item.SubItems(1).Text)
                            Else
                                suma9 = suma9 + val2 * CDbl(usplDu) * CDbl(item.SubItems(1).Text) + val1 * CDbl(usplDu2) * CDbl(item.SubItems(1).Text)
                            End If
                        End If
                        suma49 = suma7 + suma8 + suma9
                    End If
                Next
                ' ListView2 was cleared above, so this block runs on every rebuild that has rows.
                If ListView2.Items.Count = 0 Then
                    ' A hidden or "0" TextBox19 gives a single width; otherwise the width row
                    ' reads, for example, "80 / 40" under the label "Sirina Elementa A/B".
                    If TextBox19.Visible = False Or TextBox19.Text = "0" Then
                        Dim itm37 As ListViewItem
                        itm37 = ListView2.Items.Add("Sirina Elementa")
                        itm37.SubItems.Add(TextBox1.Text)
                        itm37 = Nothing
                        Dim itm38 As ListViewItem
                        itm38 = ListView2.Items.Add("Visina Elementa")
                        itm38.SubItems.Add(TextBox2.Text)
                        itm38 = Nothing
                        Dim itm39 As ListViewItem
                        itm39 = ListView2.Items.Add("Dubina Elementa")
                        itm39.SubItems.Add(TextBox3.Text)
                        itm39 = Nothing
                    Else
                        Dim itm37 As ListViewItem
                        itm37 = ListView2.Items.Add("Sirina Elementa A/B")
                        itm37.SubItems.Add(TextBox1.Text + " / " + TextBox19.Text)
                        itm37 = Nothing
                        Dim itm38 As ListViewItem
                        itm38 = ListView2.Items.Add("Visina Elementa")
                        itm38.SubItems.Add(TextBox2.Text)
                        itm38 = Nothing
                        Dim itm39 As ListViewItem
                        itm39 = ListView2.Items.Add("Dubina Elementa")
                        itm39.SubItems.Add(TextBox3.Text)
                        itm39 = Nothing
                    End If
                    ' "Povrsina Elementa" holds only the area of materials other than the two
                    ' Lesonit names. All totals are written as unrounded doubles through ToString,
                    ' so decimals follow the current culture.
                    Dim itm40 As ListViewItem
                    itm40 = ListView2.Items.Add("Povrsina Elementa")
                    itm40.SubItems.Add(ucklop5.ToString())
                    itm40 = Nothing
                    Dim itm37b As ListViewItem
                    itm37b = ListView2.Items.Add("Povrsina Lesonita")
                    itm37b.SubItems.Add(ucklop3.ToString())
                    itm37b = Nothing
                    Dim itm37c As ListViewItem
                    itm37c = ListView2.Items.Add("Povrsina Lesonita-5mm")
                    itm37c.SubItems.Add(ucklop4.ToString())
                    itm37c = Nothing
                    Dim itm38b As ListViewItem
                    itm38b = ListView2.Items.Add("Duzina Kant Trake 0,4")
                    itm38b.SubItems.Add(suma47.ToString())
                    itm38b = Nothing
                    ' These two rows use ListView1's column headers 5 and 6 as names, so they
                    ' match the cut-list columns whose values they total.
                    Dim itm39b As ListViewItem
                    itm39b = ListView2.Items.Add(ListView1.Columns(5).Text)
                    itm39b.SubItems.Add(suma48.ToString())
                    itm39b = Nothing
                    Dim itm40b As ListViewItem
                    itm40b = ListView2.Items.Add(ListView1.Columns(6).Text)
                    itm40b.SubItems.Add(suma49.ToString())
                    itm40b = Nothing
                End If
            End If
        End If
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub
End Class
