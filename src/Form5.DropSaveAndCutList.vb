' Lays out two rows of seven picture slots in Panel1, takes dropped images into them, saves the
' panel as a PNG and copies the slot images to Form6. The bottom row (PictureBox4, 10, 11, 12, 17,
' 26, 43) sits on Panel1's bottom edge and is chained left to right from x = 5. Each top box (13,
' 14, 15, 16, 18, 25, 42) is placed above its bottom partner. Panel1 is widened to the larger row
' sum plus 5. The drop, resize and double-click handlers each repeat part of this layout, so a
' change to the slot set must be made in each of them.
Partial Public Class Form5
    ''' <summary>
    ''' Form5_Resize stretches this panel to the form's width and right-aligns Panel4 inside it.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Button1_Click_1 resets its filter, file name and starting folder every time it shows the
    ''' dialog, so values set in the designer are overwritten.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' Form5_Resize centres Panel1 vertically using this page's height.
    ''' </summary>
    Friend WithEvents Tabkuhinja As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Runs when an image is dropped on a slot. It takes the dragged bitmap and empties the drag
    ''' source on a move. It then re-lays both rows and sets which buttons and Form1 menu items are
    ''' enabled, depending on whether Form7.TextBox11 is empty.
    ''' </summary>
    Private Sub PBs_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Dim Target As PictureBox
        Dim zbirSirinaDonjih As Integer
        Dim zbirSirina As Integer
        Target = DirectCast(sender, PictureBox)
        ' The dropped data is read in the Bitmap format, so a drag that carries no bitmap leaves
        ' the target's image Nothing.
        Target.Image = DirectCast(e.Data.GetData(DataFormats.Bitmap), Image)
        ' The source is cleared only on a move onto a different box, so dropping a box on itself
        ' keeps its image. A copy leaves both boxes with the image.
        If e.Effect = DragDropEffects.Move And Target IsNot Source Then
            Source.Image = Nothing
        End If
        ' Each bottom box's Top is set so its lower edge sits one pixel above Panel1's bottom. For
        ' example, with Panel1 at 452 high, a 300-high box gets Top = 452 - 300 - 1 = 151.
        Label42.Text = "0"
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        ' Each box starts where the previous one ends. With widths 100, 120 and 100, the Lefts are
        ' 5, 105 and 225.
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width

        '--------------------------------------------------------------------------
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width

        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width

        '--------------------------------------------------------------------------
        If PictureBox4.Height = 450 Then
            PictureBox13.Image = Nothing
            PictureBox4.BringToFront()
        End If
        If PictureBox10.Height = 450 Then
            PictureBox14.Image = Nothing
            PictureBox10.BringToFront()
        End If
        If PictureBox11.Height = 450 Then
            PictureBox15.Image = Nothing
            PictureBox11.BringToFront()
        End If
        If PictureBox12.Height = 450 Then
            PictureBox16.Image = Nothing
            PictureBox12.BringToFront()
        End If
        If PictureBox17.Height = 450 Then
            PictureBox18.Image = Nothing
            PictureBox17.BringToFront()
        End If
        If PictureBox26.Height = 450 Then
            PictureBox25.Image = Nothing
            PictureBox26.BringToFront()
        End If
        If PictureBox43.Height = 450 Then
            PictureBox42.Image = Nothing
            PictureBox43.BringToFront()
        End If

        ' Both sums add the same 5-pixel start offset. Because the top widths were just copied
        ' from the bottom row, the two sums normally match here.
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5

        ' Panel1 takes the wider row. On a tie it takes the top-row sum, which is the same value.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
        '--------------------------------------------------------------------------
        If Form7.TextBox11.Text = "" Then
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
            Form1.SacuvajModelToolStripMenuItem.Enabled = True
            Form1.ObrisiModelToolStripMenuItem.Enabled = True
            Button3.Visible = False
            Button1.Visible = True
            Button2.Visible = False
            Button1.Location = New Point(243, 3)
            OcistiSveToolStripMenuItem.Enabled = True
            Obrisi2DPrikazToolStripMenuItem.Enabled = True

        Else
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = True
            Form1.SacuvajModelToolStripMenuItem.Enabled = True
            Form1.ObrisiModelToolStripMenuItem.Enabled = True
            Button3.Visible = True
            Button1.Visible = True
            Button2.Visible = True
            Button1.Location = New Point(123, 3)
            OcistiSveToolStripMenuItem.Enabled = True
            Obrisi2DPrikazToolStripMenuItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Builds a bitmap the size of the given control. It fills the bitmap by copying the screen
    ''' area under Panel1, starting at Panel1's top-left point in screen coordinates. Because it
    ''' reads pixels from the screen, anything drawn over Panel1 at that moment is captured as well.
    ''' </summary>
    Private Function TakeScreenShot(ByVal Control As Control) As Bitmap

        Dim bmp As New Bitmap(Control.Width, Control.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.CopyFromScreen(Me.Panel1.PointToScreen(New Point(0, 0)), New Point(0, 0), New Size(Me.Panel1.Width, Me.Panel1.Height))

        End Using
        Return bmp

    End Function
    ''' <summary>
    ''' Passes its own sender and arguments on to the Obrisi2DPrikaz handler, so both menu items
    ''' clear the view in the same way.
    ''' </summary>
    Public Sub OcistiSveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OcistiSveToolStripMenuItem.Click
        Obrisi2DPrikazToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Saves Panel1 as a PNG under the name the user picks; the dialog starts in the folder held in
    ''' Form7.TextBox11. Cancelling the dialog changes nothing.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        SaveFileDialog1.Filter = "Picture files (*.png)|*.png"
        SaveFileDialog1.FileName = "2D prikaz Kuhinje"
        SaveFileDialog1.InitialDirectory = Form7.TextBox11.Text
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then

            ' The order matters. The panel is sized and its controls restacked, then empty slots
            ' are hidden before drawing. Whatever SakrijPrazneSlike returns is passed back to
            ' VratiSakrivene after the drawing is done.
            PrilagodiSirinuPanela(Panel1)
            SortControlsBySizeAndBringToFront()
            Dim PraznaSlika = SakrijPrazneSlike(Panel1)
            Using bmp As Bitmap = New Bitmap(Panel1.Width, Panel1.Height)
                Panel1.DrawToBitmap(bmp, New Rectangle(0, 0, Panel1.Width, Panel1.Height))
                ' Mono's DrawToBitmap leaves out the child controls, so the shown slots are drawn in, back to front.
                Using g As Graphics = Graphics.FromImage(bmp)
                    ' Controls index 0 is the front-most control in WinForms. Reversing the list
                    ' makes the front-most boxes the last ones painted, so they end up on top in
                    ' the image. Hidden boxes are skipped.
                    For Each pb In Panel1.Controls.OfType(Of PictureBox)().Reverse().Where(Function(p) p.Visible)
                        g.DrawImage(pb.Image, pb.Bounds)
                    Next
                End Using
                ' Hidden slots are restored before the file is written, so the form looks the same
                ' again even if saving then fails.
                VratiSakrivene(PraznaSlika)

                ' The bitmap is disposed at the end of the Using block. The success message is
                ' shown only if Save did not throw.
                bmp.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
            End Using
            MessageBox.Show("Slika kuhinjskih elemenata je uspesno sacuvana.", "DraveTia Software", MessageBoxButtons.OK, MessageBoxIcon.Information)


        End If

    End Sub

    ''' <summary>
    ''' Calls Button4_Click first, then copies every slot's image into the same-named box on Form6
    ''' at a reduced size. It then locks the model-related Form1 menu items. Finally it opens Form6
    ''' as an MDI child of Form1 and hides this form.
    ''' </summary>
    Public Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call Button4_Click(sender, e)

        ' Top-row width map: 100, 101, 102, 103 or 120 become 54 on Form6, and any other width
        ' becomes 108. For example, a 120-wide top box shows at 54, and a 200-wide one at 108.
        If PictureBox13.Width = 100 Or PictureBox13.Width = 101 Or PictureBox13.Width = 102 Or PictureBox13.Width = 103 Or PictureBox13.Width = 120 Then
            Form6.PictureBox13.Width = 54
            Form6.PictureBox13.Image = PictureBox13.Image
        Else
            Form6.PictureBox13.Width = 108
            Form6.PictureBox13.Image = PictureBox13.Image
        End If

        If PictureBox14.Width = 100 Or PictureBox14.Width = 101 Or PictureBox14.Width = 102 Or PictureBox14.Width = 103 Or PictureBox14.Width = 120 Then
            Form6.PictureBox14.Width = 54
            Form6.PictureBox14.Image = PictureBox14.Image
        Else
            Form6.PictureBox14.Width = 108
            Form6.PictureBox14.Image = PictureBox14.Image
        End If

        If PictureBox15.Width = 100 Or PictureBox15.Width = 101 Or PictureBox15.Width = 102 Or PictureBox15.Width = 103 Or PictureBox15.Width = 120 Then
            Form6.PictureBox15.Width = 54
            Form6.PictureBox15.Image = PictureBox15.Image
        Else
            Form6.PictureBox15.Width = 108
            Form6.PictureBox15.Image = PictureBox15.Image
        End If

        If PictureBox16.Width = 100 Or PictureBox16.Width = 101 Or PictureBox16.Width = 102 Or PictureBox16.Width = 103 Or PictureBox16.Width = 120 Then
            Form6.PictureBox16.Width = 54
            Form6.PictureBox16.Image = PictureBox16.Image
        Else
            Form6.PictureBox16.Width = 108
            Form6.PictureBox16.Image = PictureBox16.Image
        End If

        If PictureBox18.Width = 100 Or PictureBox18.Width = 101 Or PictureBox18.Width = 102 Or PictureBox18.Width = 103 Or PictureBox18.Width = 120 Then
            Form6.PictureBox18.Width = 54
            Form6.PictureBox18.Image = PictureBox18.Image
        Else
            Form6.PictureBox18.Width = 108
            Form6.PictureBox18.Image = PictureBox18.Image
        End If

        If PictureBox25.Width = 100 Or PictureBox25.Width = 101 Or PictureBox25.Width = 102 Or PictureBox25.Width = 103 Or PictureBox25.Width = 120 Then
            Form6.PictureBox25.Width = 54
            Form6.PictureBox25.Image = PictureBox25.Image
        Else
            Form6.PictureBox25.Width = 108
            Form6.PictureBox25.Image = PictureBox25.Image
        End If

        If PictureBox42.Width = 100 Or PictureBox42.Width = 101 Or PictureBox42.Width = 102 Or PictureBox42.Width = 103 Or PictureBox42.Width = 120 Then
            Form6.PictureBox42.Width = 54
            Form6.PictureBox42.Image = PictureBox42.Image
        Else
            Form6.PictureBox42.Width = 108
            Form6.PictureBox42.Image = PictureBox42.Image
        End If

        '-----------------------------------------------

        If PictureBox4.Width = 100 Or PictureBox4.Width = 101 Or PictureBox4.Width = 102 Or PictureBox4.Width = 103 Then
            Form6.PictureBox4.Width = 54
            Form6.PictureBox4.Image = PictureBox4.Image
        Else
            Form6.PictureBox4.Width = 108
            Form6.PictureBox4.Image = PictureBox4.Image
        End If

        If PictureBox10.Width = 100 Or PictureBox10.Width = 101 Or PictureBox10.Width = 102 Or PictureBox10.Width = 103 Then
            Form6.PictureBox10.Width = 54
            Form6.PictureBox10.Image = PictureBox10.Image
        Else
            Form6.PictureBox10.Width = 108
            Form6.PictureBox10.Image = PictureBox10.Image
        End If

        If PictureBox11.Width = 100 Or PictureBox11.Width = 101 Or PictureBox11.Width = 102 Or PictureBox11.Width = 103 Then
            Form6.PictureBox11.Width = 54
            Form6.PictureBox11.Image = PictureBox11.Image
        Else
            Form6.PictureBox11.Width = 108
            Form6.PictureBox11.Image = PictureBox11.Image
        End If

        If PictureBox12.Width = 100 Or PictureBox12.Width = 101 Or PictureBox12.Width = 102 Or PictureBox12.Width = 103 Then
            Form6.PictureBox12.Width = 54
            Form6.PictureBox12.Image = PictureBox12.Image
        Else
            Form6.PictureBox12.Width = 108
            Form6.PictureBox12.Image = PictureBox12.Image
        End If

        If PictureBox17.Width = 100 Or PictureBox17.Width = 101 Or PictureBox17.Width = 102 Or PictureBox17.Width = 103 Then
            Form6.PictureBox17.Width = 54
            Form6.PictureBox17.Image = PictureBox17.Image
        Else
            Form6.PictureBox17.Width = 108
            Form6.PictureBox17.Image = PictureBox17.Image
        End If

        If PictureBox26.Width = 100 Or PictureBox26.Width = 101 Or PictureBox26.Width = 102 Or PictureBox26.Width = 103 Then
            Form6.PictureBox26.Width = 54
            Form6.PictureBox26.Image = PictureBox26.Image
        Else
            Form6.PictureBox26.Width = 108
            Form6.PictureBox26.Image = PictureBox26.Image
        End If

        If PictureBox43.Width = 100 Or PictureBox43.Width = 101 Or PictureBox43.Width = 102 Or PictureBox43.Width = 103 Then
            Form6.PictureBox43.Width = 54
            Form6.PictureBox43.Image = PictureBox43.Image
        Else
            Form6.PictureBox43.Width = 108
            Form6.PictureBox43.Image = PictureBox43.Image
        End If
        '------------------
        If PictureBox4.Height = 300 Then
            ' Height map for the print view: 300 becomes 150, 450 becomes 243, and any other
            ' height becomes 103.
            Form6.PictureBox4.Height = 150
        ElseIf PictureBox4.Height = 450 Then
            ' The tall box is raised on Form6, and then its CheckBox1 is raised above it so the
            ' check box is not covered.
            Form6.PictureBox4.Height = 243
            Form6.PictureBox4.BringToFront()
            Form6.CheckBox1.BringToFront()
        Else
            Form6.PictureBox4.Height = 103
        End If

        ' PictureBox10 through PictureBox26 are paired with CheckBox2 through CheckBox6 on Form6,
        ' and PictureBox43 with CheckBox15.
        If PictureBox10.Height = 300 Then
            Form6.PictureBox10.Height = 150
        ElseIf PictureBox10.Height = 450 Then
            Form6.PictureBox10.Height = 243
            Form6.PictureBox10.BringToFront()
            Form6.CheckBox2.BringToFront()
        Else
            Form6.PictureBox10.Height = 103
        End If

        If PictureBox11.Height = 300 Then
            Form6.PictureBox11.Height = 150
        ElseIf PictureBox11.Height = 450 Then
            Form6.PictureBox11.Height = 243
            Form6.PictureBox11.BringToFront()
            Form6.CheckBox3.BringToFront()
        Else
            Form6.PictureBox11.Height = 103
        End If
        If PictureBox12.Height = 300 Then
            Form6.PictureBox12.Height = 150
        ElseIf PictureBox12.Height = 450 Then
            Form6.PictureBox12.Height = 243
            Form6.PictureBox12.BringToFront()
            Form6.CheckBox4.BringToFront()
        Else
            Form6.PictureBox12.Height = 103
        End If
        If PictureBox17.Height = 300 Then
            Form6.PictureBox17.Height = 150
        ElseIf PictureBox17.Height = 450 Then
            Form6.PictureBox17.Height = 243
            Form6.PictureBox17.BringToFront()
            Form6.CheckBox5.BringToFront()
        Else
            Form6.PictureBox17.Height = 103
        End If
        '------------------------------------------------------------
        If PictureBox26.Height = 300 Then
            Form6.PictureBox26.Height = 150
        ElseIf PictureBox26.Height = 450 Then
            Form6.PictureBox26.Height = 243
            Form6.PictureBox26.BringToFront()
            Form6.CheckBox6.BringToFront()
        Else
            Form6.PictureBox26.Height = 103
        End If
        If PictureBox43.Height = 300 Then
            Form6.PictureBox43.Height = 150
        ElseIf PictureBox43.Height = 450 Then
            Form6.PictureBox43.Height = 243
            Form6.PictureBox43.BringToFront()
            Form6.CheckBox15.BringToFront()
        Else
            Form6.PictureBox43.Height = 103
        End If
        '--------------------------------------------------------
        Form1.SacuvajModelToolStripMenuItem.Enabled = False
        Form1.ObrisiModelToolStripMenuItem.Enabled = False
        Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
        Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
        Form6.MdiParent = Form1
        Form6.Show()
        Me.Hide()
        ' Location is set after Show, placing Form6 at the top-left of Form1's MDI client area.
        Form6.Location = New Point(0, 0)

    End Sub


    ''' <summary>
    ''' Each mouse move over the form surface resets these eight controls to black text, so a colour
    ''' set on them elsewhere lasts only until the pointer next moves over the form itself.
    ''' </summary>
    Private Sub Form5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Jedan11.ForeColor = Drawing.Color.Black
        Dva11.ForeColor = Drawing.Color.Black
        Tri11.ForeColor = Drawing.Color.Black
        Cetiri11.ForeColor = Drawing.Color.Black
        Pet11.ForeColor = Drawing.Color.Black
        Sest11.ForeColor = Drawing.Color.Black
        Sedam11.ForeColor = Drawing.Color.Black
        Osam11.ForeColor = Drawing.Color.Black
    End Sub

    ''' <summary>
    ''' Keeps the form at least 700 wide and rebuilds the layout for any larger width.
    ''' </summary>
    Private Sub Form5_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize

        Dim zbirSirinaDonjih As Integer
        Dim zbirSirina As Integer

        ' Setting Width raises Resize again. That second call sees a width of exactly 700 and goes
        ' no further, so the layout below is recomputed only for widths above 700.
        If Me.Width <= 700 Then
            Me.Width = 700
        Else
            ' The 30 pixels are a margin after Panel8 and Panel5. For example, a form 1000 wide
            ' with Panel8 at 200 and Panel5 at 100 gives Panel2 a width of 670. Panel4 then sits 5
            ' pixels in from Panel2's right edge.
            Panel2.Width = Me.Width - Panel8.Width - Panel5.Width - 30
            Panel4.Left = Panel2.Width - Panel4.Width - 5
            '-----------------------------------------------
            Panel6.Height = CInt((Panel5.Height - 8 * Jedan.Height) / 2)
            '-----------------------------------------------
            TabControl2.Width = Panel2.Width + 1
            ' TabControl2's height must be set before Panel8, because Panel8's height is computed
            ' from it and TabControl1's height is computed from Panel8.
            TabControl2.Height = Me.Height - Panel2.Height - 52

            '-----------------------------------------------
            Panel8.Width = TabControl1.Width - 4
            Panel8.Height = TabControl2.Height + Panel2.Height + 3
            TabControl1.Height = Panel8.Height + 23

            '-----------------------------------------------
            zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
            zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
            If zbirSirinaDonjih <= zbirSirina Then
                Panel1.Width = zbirSirina
            Else
                Panel1.Width = zbirSirinaDonjih
            End If

            ' Panel1 is centred in Tabkuhinja, then fixed at 452 high. A 450-high slot then gets
            ' Top = 452 - 450 - 1 = 1.
            Panel1.Top = CInt(Tabkuhinja.Height / 2 - Panel1.Height / 2)
            Panel1.Height = 452

            PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
            PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
            PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
            PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
            PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
            PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
            PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1
        End If
    End Sub

    ''' <summary>
    ''' Clears the first top slot and removes the element files numbered 8 from the Elementi
    ''' subfolder of the Form7.TextBox11 folder. It then re-chains the top row and resizes Panel1.
    ''' </summary>
    Private Sub PictureBox13_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.DoubleClick

        Dim zbirSirinaDonjih As Integer
        Dim zbirSirina As Integer

        Me.PictureBox13.Image = Nothing
        '---------------------------------------------------------------------------
        If System.IO.File.Exists(Form7.TextBox11.Text & "\Elementi\" & "EL_8.bmp") Then

            System.IO.File.Delete(Form7.TextBox11.Text & "\Elementi\" & "PD_el_8.klf")
            System.IO.File.Delete(Form7.TextBox11.Text & "\Elementi\" & "KL_el_8.klf")
            System.IO.File.Delete(Form7.TextBox11.Text & "\Elementi\" & "EL_8.bmp")

        End If
        '--------------------------------------------------------------

        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width

        '--------------------------------------------------------------------------

        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If

    End Sub


    ''' <summary>
    ''' Does the same for the second top slot, using the files numbered 9. Like the first, it keeps
    ''' its width, so its empty gap remains in the row.
    ''' </summary>
    Private Sub PictureBox14_DoubleClick1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.DoubleClick

        Dim zbirSirinaDonjih As Integer
        Dim zbirSirina As Integer

        Me.PictureBox14.Image = Nothing
        '--------------------------------------------------------
        If System.IO.File.Exists(Form7.TextBox11.Text & "\Elementi\" & "EL_9.bmp") Then

            System.IO.File.Delete(Form7.TextBox11.Text & "\Elementi\" & "PD_el_9.klf")
            System.IO.File.Delete(Form7.TextBox11.Text & "\Elementi\" & "KL_el_9.klf")
            System.IO.File.Delete(Form7.TextBox11.Text & "\Elementi\" & "EL_9.bmp")

        End If
        '--------------------------------------------------------------

        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width

        '--------------------------------------------------------------------------

        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If


    End Sub

End Class
