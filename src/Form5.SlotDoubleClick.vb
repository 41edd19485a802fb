' Empties a slot in the two rows of picture boxes inside Panel1 when that box is double-clicked.
' The image is cleared, and if the slot's EL_N.bmp exists in the Elementi folder under the path in
' Form7.TextBox11, the handler deletes that bitmap along with its PD_el_N.klf and KL_el_N.klf
' files. The affected row is then packed left to right from x = 5, and Panel1 is sized to the
' wider of the two rows. The bottom-row handlers (PictureBox4, 10, 11, 12, 17, 26 and 43, for N =
' 1 to 7) also reset the cleared box to height 197, align that row to the panel's bottom edge,
' copy its widths to the top row and show the matching top box, while the top-row handlers here
' (PictureBox15, 16, 18, 25 and 42, for N = 10 to 14) assign no sizes. Button2 asks for
' confirmation, then opens a new Form4 and closes this form.
Partial Public Class Form5
    ''' <summary>
    ''' Empties top-row slot 10. Only positions and the panel width are recomputed; no Width or
    ''' Height is assigned here, so the top row keeps the widths it was given by the last bottom-row
    ''' handler.
    ''' </summary>
    Private Sub PictureBox15_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox15.DoubleClick
        PictureBox15.Image = Nothing
        ' The delete step depends on the bitmap alone: the two .klf files are removed only when
        ' EL_10.bmp exists. File.Delete does nothing for a file that is not there, so missing .klf
        ' files do not stop the bitmap from being deleted. If a .klf delete throws, the bitmap is
        ' left in place, and the check still finds it on a later double-click.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_10.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_10.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_10.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_10.bmp")
        End If
        ' Packs the top row edge to edge from x = 5 in the fixed order 13, 14, 15, 16, 18, 25, 42.
        ' Each Left depends on the box before it, so these assignments must stay in this order.
        ' With widths 100, 120 and 90, the first three boxes land at 5, 105 and 225.
        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width
        Dim zbirSirina As Integer
        ' Widths are not changed here, so zbirSirina and zbirSirinaDonjih differ only if the two
        ' rows already differed before this click.
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' Panel1 takes the larger of the two totals, so neither row is cut off at the right edge.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the slot-10 handler, applied to top-row slot 11 and the EL_11 file set.
    ''' </summary>
    Private Sub PictureBox16_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox16.DoubleClick
        PictureBox16.Image = Nothing
        ' Form7 is read through its default instance, so the folder is whatever that form's
        ' TextBox11 holds at the moment of the double-click.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_11.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_11.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_11.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_11.bmp")
        End If
        ' The whole top row is re-laid out, not just the boxes to the right of PictureBox16. This
        ' keeps the row contiguous even if earlier widths changed without a relayout.
        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width
        Dim zbirSirina As Integer
        ' Both sums include the 5-pixel left margin. With seven boxes 100 wide, each sum is 705.
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' If the bottom row sums to 760 and the top row to 705, the Else branch runs and Panel1
        ' becomes 760 wide.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties top-row slot 12 and its EL_12 file set. PictureBox18 is fifth in the top row,
    ''' between PictureBox16 and PictureBox25.
    ''' </summary>
    Private Sub PictureBox18_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox18.DoubleClick
        PictureBox18.Image = Nothing
        ' The three deletes run in a fixed order, .klf files first and the bitmap last, so the
        ' bitmap's presence is what decides whether a later double-click repeats the cleanup.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_12.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_12.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_12.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_12.bmp")
        End If
        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        ' PictureBox18 is positioned from PictureBox16, not from a box numbered next to it. The
        ' row order comes from the layout, not from the control names.
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width
        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' A tie keeps zbirSirina, which has the same value, so the result is identical either way.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties top-row slot 13 and its EL_13 file set, then re-lays out the top row and recomputes
    ''' the panel width.
    ''' </summary>
    Private Sub PictureBox25_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox25.DoubleClick
        PictureBox25.Image = Nothing
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_13.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_13.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_13.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_13.bmp")
        End If
        ' The top row is packed from x = 5 using each box's current Width, including the box just
        ' cleared. A cleared box therefore still occupies its space in the row.
        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width
        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' The bottom-row sum is read but not changed here, so the panel can only grow or shrink
        ' through differences in the top row.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 1 and rebuilds the layout of both rows from the bottom row's sizes.
    ''' </summary>
    Private Sub PictureBox4_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.DoubleClick
        PictureBox4.Image = Nothing
        ' The height is reset before the Top calculations below, so the cleared box is
        ' bottom-aligned using its new height of 197.
        PictureBox4.Height = 197
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_1.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_1.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_1.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_1.bmp")
        End If
        ' Packs the bottom row from x = 5 in the order 4, 10, 11, 12, 17, 26, 43. This order pairs
        ' position by position with the top row's 13, 14, 15, 16, 18, 25, 42.
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        ' Bottom-aligns each bottom-row box with a 1-pixel gap, using Top = Panel1.Height - Height
        ' - 1. With Panel1.Height at 420 and a box height of 197, Top is 222 and the box ends at
        ' pixel 419. Boxes of different heights therefore share a bottom edge, not a top edge.
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        ' The top row takes its widths pair by pair from the bottom row (4 to 13, 10 to 14, 11 to
        ' 15, 12 to 16, 17 to 18, 26 to 25, 43 to 42). Because this runs before the sums below,
        ' zbirSirina and zbirSirinaDonjih come out equal in this handler.
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows only the cleared slot's top-row partner, PictureBox13 for PictureBox4. The other
        ' top boxes keep their current Visible state.
        PictureBox13.Visible = True
        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' The panel is as wide as the wider row plus 5, which matches the 5-pixel left offset, so
        ' the last box ends at the right edge. Row widths summing to 700 give a panel width of
        ' 705. On a tie zbirSirina is used, and it has the same value.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 2 and its EL_2 file set. The top-row partner is PictureBox14.
    ''' </summary>
    Private Sub PictureBox10_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox10.DoubleClick
        PictureBox10.Image = Nothing
        ' 197 is the reset height used by every bottom-row handler here, so the cleared slot ends
        ' up the same height whichever slot it is.
        PictureBox10.Height = 197
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_2.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_2.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_2.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_2.bmp")
        End If
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        ' Tops are computed after the Lefts, but neither depends on the other. Only the height
        ' reset above must come before this block.
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        ' Top-row widths are copied here but their Lefts are not recomputed in this handler. The
        ' top boxes keep the positions from their last relayout.
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows the top-row box above the cleared slot, PictureBox14 for PictureBox10.
        PictureBox14.Visible = True
        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5

        ' After the width copy, the two sums match, so the panel width equals the bottom row's
        ' total plus 5.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 3 and its EL_3 file set. The top-row partner is PictureBox15.
    ''' </summary>
    Private Sub PictureBox11_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox11.DoubleClick
        PictureBox11.Image = Nothing
        PictureBox11.Height = 197
        ' The file check runs after the image and height are reset, so the on-screen slot is
        ' cleared even if the folder path is wrong or the bitmap is missing.
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_3.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_3.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_3.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_3.bmp")
        End If
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        ' If Panel1 is shorter than a box's height plus 1, Top comes out negative and the box
        ' extends above the panel.
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows PictureBox15, the partner of PictureBox11, which top-row slot 10 corresponds to.
        PictureBox15.Visible = True

        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 4 and its EL_4 file set. The top-row partner is PictureBox16.
    ''' </summary>
    Private Sub PictureBox12_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox12.DoubleClick
        PictureBox12.Image = Nothing
        PictureBox12.Height = 197
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_4.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_4.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_4.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_4.bmp")
        End If
        ' Lefts use the widths as they stand. Only height is reset on the cleared box, so its
        ' width and the row's spacing stay the same.
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        ' Each top box takes the width of the bottom box in the same position. With bottom widths
        ' 150 and 80 for PictureBox4 and PictureBox10, PictureBox13 and PictureBox14 become 150
        ' and 80.
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows PictureBox16, the top-row partner of PictureBox12.
        PictureBox16.Visible = True
        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 5 and its EL_5 file set. The top-row partner is PictureBox18.
    ''' </summary>
    Private Sub PictureBox17_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox17.DoubleClick
        PictureBox17.Image = Nothing
        PictureBox17.Height = 197
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_5.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_5.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_5.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_5.bmp")
        End If
        ' The full bottom row is re-laid out, so boxes to the left of the cleared slot are also
        ' reset to packed positions.
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        ' The width copy runs for all seven pairs on every bottom-row double-click, not just for
        ' the cleared slot's pair.
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows PictureBox18, which sits above PictureBox17 in the paired order.
        PictureBox18.Visible = True

        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 6 and its EL_6 file set. The top-row partner is PictureBox25.
    ''' </summary>
    Private Sub PictureBox26_DoubleClick1(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox26.DoubleClick
        PictureBox26.Image = Nothing
        PictureBox26.Height = 197
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_6.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_6.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_6.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_6.bmp")
        End If
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        ' The same Panel1.Height is used for all seven boxes, so the row's common bottom edge is
        ' one pixel above the panel's bottom.
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows PictureBox25, the partner of PictureBox26.
        PictureBox25.Visible = True

        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    ''' <summary>
    ''' Asks the user to confirm going back to Form4. The message warns that changing dimensions
    ''' outside this window can leave an already computed list out of step with those changes, and
    ''' it advises starting a new project instead.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim odgovor As MsgBoxResult
        ' DefaultButton2 makes No the default answer, so pressing Enter cancels without leaving
        ' this form.
        odgovor = MsgBox("Ukoliko ste vec racunali Krojnu listu elemenata, vracanjem i izmenom dimenzija van ovog prozora rizikujete da se postojeci podaci u krojnoj listi kasnije ne slazu zbog izmena dimenzija." & vbCrLf & _
                         "Savetujemo da otvorite novi projekat u slucaju izmena!" & vbCrLf & vbCrLf & _
                         "Ipak vrati?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
        If odgovor = vbYes Then
            ' A fresh Form4 is created each time and attached as an MDI child of Form1's default
            ' instance before Show, so it opens inside the main window.
            Dim Form4 As New Form4
            Form4.MdiParent = Form1
            Form4.Show()
            ' Location is set after Show, which moves the new child to the top-left corner of the
            ' MDI client area.
            Form4.Location = New Point(0, 0)
            ' Close does not end this handler, so the menu changes below still run after this form
            ' starts closing.
            Me.Close()
            ' Four Form1 menu items are disabled: SacuvajModel, ObrisiModel, IzradiKrojnuListu and
            ' KakoSeKoristi. Nothing in this handler enables them again.
            Form1.SacuvajModelToolStripMenuItem.Enabled = False
            Form1.ObrisiModelToolStripMenuItem.Enabled = False
            Form1.IzradiKrojnuListuToolStripMenuItem.Enabled = False
            Form1.KakoSeKoristiToolStripMenuItem.Enabled = False
        Else
            ' Answering No leaves this form open and the Form1 menus unchanged.
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Empties top-row slot 14 and its EL_14 file set. PictureBox42 is the last box in the top row.
    ''' </summary>
    Private Sub PictureBox42_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox42.DoubleClick
        PictureBox42.Image = Nothing
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_14.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_14.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_14.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_14.bmp")
        End If
        ' After this packing, the right edge of PictureBox42 equals zbirSirina, because the row
        ' starts at 5 and adds all seven widths.
        PictureBox13.Left = 5
        PictureBox14.Left = PictureBox13.Left + PictureBox13.Width
        PictureBox15.Left = PictureBox14.Left + PictureBox14.Width
        PictureBox16.Left = PictureBox15.Left + PictureBox15.Width
        PictureBox18.Left = PictureBox16.Left + PictureBox16.Width
        PictureBox25.Left = PictureBox18.Left + PictureBox18.Width
        PictureBox42.Left = PictureBox25.Left + PictureBox25.Width
        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' With the panel set to the larger sum, the top row's last box ends exactly at the panel's
        ' right edge whenever the top row is the wider one.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

    Private Sub PictureBox43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox43.Click

    End Sub

    ''' <summary>
    ''' Empties bottom-row slot 7 and its EL_7 file set. The top-row partner is PictureBox42, the
    ''' last box in each row.
    ''' </summary>
    Private Sub PictureBox43_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox43.DoubleClick
        PictureBox43.Image = Nothing
        PictureBox43.Height = 197
        If System.IO.File.Exists(Form7.TextBox11.Text + "\Elementi\EL_7.bmp") Then
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\PD_el_7.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\KL_el_7.klf")
            System.IO.File.Delete(Form7.TextBox11.Text + "\Elementi\EL_7.bmp")
        End If
        ' After packing, the right edge of PictureBox43 is 5 plus the bottom row's total width,
        ' which is the value zbirSirinaDonjih takes below.
        PictureBox4.Left = 5
        PictureBox10.Left = PictureBox4.Left + PictureBox4.Width
        PictureBox11.Left = PictureBox10.Left + PictureBox10.Width
        PictureBox12.Left = PictureBox11.Left + PictureBox11.Width
        PictureBox17.Left = PictureBox12.Left + PictureBox12.Width
        PictureBox26.Left = PictureBox17.Left + PictureBox17.Width
        PictureBox43.Left = PictureBox26.Left + PictureBox26.Width
        PictureBox4.Top = Panel1.Height - PictureBox4.Height - 1
        PictureBox10.Top = Panel1.Height - PictureBox10.Height - 1
        PictureBox11.Top = Panel1.Height - PictureBox11.Height - 1
        PictureBox12.Top = Panel1.Height - PictureBox12.Height - 1
        PictureBox17.Top = Panel1.Height - PictureBox17.Height - 1
        PictureBox26.Top = Panel1.Height - PictureBox26.Height - 1
        PictureBox43.Top = Panel1.Height - PictureBox43.Height - 1

        ' Copying PictureBox43's width to PictureBox42 completes the pairing, so both rows end at
        ' the same x only after their Lefts are next recomputed.
        PictureBox13.Width = PictureBox4.Width
        PictureBox14.Width = PictureBox10.Width
        PictureBox15.Width = PictureBox11.Width
        PictureBox16.Width = PictureBox12.Width
        PictureBox18.Width = PictureBox17.Width
        PictureBox25.Width = PictureBox26.Width
        PictureBox42.Width = PictureBox43.Width
        ' Shows PictureBox42, the top-row box paired with the cleared PictureBox43.
        PictureBox42.Visible = True

        Dim zbirSirina As Integer
        zbirSirina = PictureBox13.Width + PictureBox14.Width + PictureBox15.Width + PictureBox16.Width + PictureBox18.Width + PictureBox25.Width + PictureBox42.Width + 5
        Dim zbirSirinaDonjih As Integer
        zbirSirinaDonjih = PictureBox4.Width + PictureBox10.Width + PictureBox11.Width + PictureBox12.Width + PictureBox17.Width + PictureBox26.Width + PictureBox43.Width + 5
        ' Because the two rows now have equal totals, this branch always picks zbirSirina, which
        ' holds the shared value.
        If zbirSirinaDonjih <= zbirSirina Then
            Panel1.Width = zbirSirina
        Else
            Panel1.Width = zbirSirinaDonjih
        End If
    End Sub

End Class
