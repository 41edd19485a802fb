' Form2 handles hover highlighting, arrow-button hover images and variant cycling for several
' element previews, plus one edge-option setting that also updates Form10. Moving the mouse over a
' preview picture turns its caption label gray and the sibling captions black. Moving over a tab
' page resets those captions and puts the normal arrow images back. Each pair of arrow buttons
' steps a one-based counter, kept as text in a brojac control, forward or backward with
' wraparound. The counter value picks which hidden picture box supplies the preview image (and,
' for two previews, the caption text). When Form10 is visible, the preview's own click handler is
' then rerun so the new choice reaches Form10 as well.
Partial Public Class Form2
    ''' <summary>
    ''' These caption labels are declared WithEvents so that the Handles clauses below can bind to
    ''' them. Label31 and Label33 are also rewritten by the variant-cycling handlers, not only
    ''' recoloured.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' Many of these picture boxes are never clicked or hovered on screen and only act as image
    ''' stores. Handlers copy their Image reference into the visible previews and arrow buttons, so
    ''' the same Image object is then shared by both controls.
    ''' </summary>
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Hover highlight for one preview: its caption goes gray and every other caption in the same
    ''' group goes black. The caption then stays gray until the pointer enters a sibling preview.
    ''' </summary>
    Private Sub PictureBox18_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox18.MouseMove
        Label34.ForeColor = Color.Gray

        ' The same sibling list is repeated in every handler of this group. A label added to the
        ' group must be added to each list, or it can stay gray after the pointer moves to another
        ' preview.
        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label24.ForeColor = Color.Black
        Label35.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Mirror of the PictureBox18 handler, with Label35 as the highlighted caption and Label34
    ''' moved into the reset list.
    ''' </summary>
    Private Sub PictureBox11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox11.MouseMove
        Label35.ForeColor = Color.Gray

        Label25.ForeColor = Color.Black
        Label26.ForeColor = Color.Black
        Label27.ForeColor = Color.Black
        Label28.ForeColor = Color.Black
        Label33.ForeColor = Color.Black
        Label29.ForeColor = Color.Black
        Label30.ForeColor = Color.Black
        Label32.ForeColor = Color.Black
        Label34.ForeColor = Color.Black
        Label24.ForeColor = Color.Black

    End Sub

    Private Sub TabPage2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub
    ''' <summary>
    ''' Moving over the empty tab surface, outside any preview, clears the gray highlight from this
    ''' tab's three captions. It also undoes the arrow hover images.
    ''' </summary>
    Private Sub TabPage2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage2.MouseMove
        Label36.ForeColor = Color.Black
        Label37.ForeColor = Color.Black
        Label38.ForeColor = Color.Black

        ' Each arrow button takes back its normal image from a stored box, replacing the hover
        ' image its MouseMove handler set. For example, PictureBox48 receives PictureBox46's image
        ' while hovered and PictureBox44's image here.
        PictureBox48.Image = PictureBox44.Image
        PictureBox47.Image = PictureBox43.Image
        PictureBox58.Image = PictureBox54.Image
        PictureBox59.Image = PictureBox55.Image
        PictureBox67.Image = PictureBox63.Image
        PictureBox68.Image = PictureBox64.Image

    End Sub
    ''' <summary>
    ''' PictureBox21, PictureBox22 and PictureBox23 are the three previews on this tab. Each one
    ''' grays its own caption and blackens the other two.
    ''' </summary>
    Private Sub PictureBox21_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox21.MouseMove
        Label36.ForeColor = Color.Gray

        Label37.ForeColor = Color.Black
        Label38.ForeColor = Color.Black

    End Sub
    Private Sub PictureBox22_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox22.MouseMove
        Label37.ForeColor = Color.Gray

        Label36.ForeColor = Color.Black
        Label38.ForeColor = Color.Black

    End Sub
    Private Sub PictureBox23_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox23.MouseMove
        Label38.ForeColor = Color.Gray

        Label37.ForeColor = Color.Black
        Label36.ForeColor = Color.Black

    End Sub
    Private Sub TabPage4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage4.Click

    End Sub
    ''' <summary>
    ''' Same reset as TabPage2_MouseMove, for captions Label39 to Label41 only; no arrow images are
    ''' restored on this tab.
    ''' </summary>
    Private Sub TabPage4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabPage4.MouseMove

        Label39.ForeColor = Color.Black
        Label40.ForeColor = Color.Black
        Label41.ForeColor = Color.Black

    End Sub
    ''' <summary>
    ''' PictureBox24 to PictureBox26 follow the same one-gray, others-black pattern for Label39 to
    ''' Label41.
    ''' </summary>
    Private Sub PictureBox24_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox24.MouseMove
        Label39.ForeColor = Color.Gray

        Label40.ForeColor = Color.Black
        Label41.ForeColor = Color.Black

    End Sub
    Private Sub PictureBox25_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox25.MouseMove
        Label40.ForeColor = Color.Gray

        Label39.ForeColor = Color.Black
        Label41.ForeColor = Color.Black

    End Sub
    Private Sub PictureBox26_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox26.MouseMove
        Label41.ForeColor = Color.Gray

        Label40.ForeColor = Color.Black
        Label39.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Forward arrow for the first preview, which has two variants. brojac holds the current
    ''' variant as text, from "1" to "2".
    ''' </summary>
    Private Sub PictureBox27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        ' Wraparound: at the last variant the counter returns to "1". From "1" the next click
        ' gives "2", and the click after that gives "1" again.
        If brojac.Text = "2" Then
            brojac.Text = "1"
        Else
            ' With a string and a number, + converts the text to a number and adds, so "1" becomes
            ' 2 and is stored back as "2". Non-numeric text makes this conversion throw.
            brojac.Text = brojac.Text + 1
        End If
        ' Only "1" and "2" are mapped. Any other counter text, such as "3" reached from a starting
        ' value above the range, leaves the image and caption unchanged.
        If brojac.Text = "1" Then
            PictureBox19.Image = PictureBox33.Image
            Label31.Text = "Donji Ugaoni Element" & vbCrLf & "90 stepeni"
        ElseIf brojac.Text = "2" Then
            PictureBox19.Image = PictureBox34.Image
            Label31.Text = "Donji Ugaoni Element" & vbCrLf & "Slepi"
        End If
        ' The preview's click handler is replayed only while Form10 is open, passing on this
        ' arrow's sender and event arguments. This lets whatever that handler does with the
        ' preview run again for the newly chosen variant.
        If Form10.Visible Then
            PictureBox19_Click(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Hover image for the forward arrow. It is copied from PictureBox29, which has no click
    ''' behaviour of its own.
    ''' </summary>
    Private Sub PictureBox27_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox27.MouseMove
        PictureBox27.Image = PictureBox29.Image
    End Sub
    ''' <summary>
    ''' Backward arrow for the same preview. It shares the counter and the image mapping with
    ''' PictureBox27_Click, so both arrows must keep the same variant-to-image table.
    ''' </summary>
    Private Sub PictureBox28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox28.Click
        ' Going back from "1" wraps to the last variant, "2". Otherwise - converts the text and
        ' subtracts, so "2" becomes "1".
        If brojac.Text = "1" Then
            brojac.Text = "2"
        Else
            ' Like + above, - performs a numeric conversion of the counter text. With only two
            ' variants, this branch runs only when the counter reads something other than "1".
            brojac.Text = brojac.Text - 1
        End If
        If brojac.Text = "1" Then
            PictureBox19.Image = PictureBox33.Image
            Label31.Text = "Donji Ugaoni Element" & vbCrLf & "90 stepeni"
        ElseIf brojac.Text = "2" Then
            PictureBox19.Image = PictureBox34.Image
            Label31.Text = "Donji Ugaoni Element" & vbCrLf & "Slepi"
        End If
        If Form10.Visible Then
            PictureBox19_Click(sender, e)
        End If

    End Sub
    Private Sub PictureBox28_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox28.MouseMove
        PictureBox28.Image = PictureBox30.Image
    End Sub
    Private Sub TabPage1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click

    End Sub

    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click

    End Sub

    ''' <summary>
    ''' Forward arrow for the second two-variant preview. It uses its own counter, brojac1, and
    ''' updates PictureBox20 and Label33 in the same way as PictureBox27_Click.
    ''' </summary>
    Private Sub PictureBox40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox40.Click
        If brojac1.Text = "2" Then
            brojac1.Text = "1"
        Else
            ' Worked example: brojac1 reads "1", so "1" + 1 gives "2". The second branch below
            ' then shows PictureBox41's image and the second caption.
            brojac1.Text = brojac1.Text + 1
        End If
        If brojac1.Text = "1" Then
            PictureBox20.Image = PictureBox42.Image
            Label33.Text = "Viseci Ugaoni Element" & vbCrLf & "90 stepeni"
        ElseIf brojac1.Text = "2" Then
            PictureBox20.Image = PictureBox41.Image
            Label33.Text = "Viseci Ugaoni Element" & vbCrLf & "Slepi"

        End If
        ' Same Form10 refresh as before, but it replays PictureBox20's click handler.
        If Form10.Visible Then
            PictureBox20_Click(sender, e)
        End If
    End Sub
    Private Sub PictureBox39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox39.Click
        If brojac1.Text = "1" Then
            brojac1.Text = "2"
        Else
            brojac1.Text = brojac1.Text - 1
        End If
        If brojac1.Text = "1" Then
            PictureBox20.Image = PictureBox42.Image
            Label33.Text = "Viseci Ugaoni Element" & vbCrLf & "90 stepeni"
        ElseIf brojac1.Text = "2" Then
            PictureBox20.Image = PictureBox41.Image
            Label33.Text = "Viseci Ugaoni Element" & vbCrLf & "Slepi"
        End If
        If Form10.Visible Then
            PictureBox20_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' PictureBox38 and PictureBox37 supply the hover images for this preview's forward and back
    ''' arrows.
    ''' </summary>
    Private Sub PictureBox40_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox40.MouseMove
        PictureBox40.Image = PictureBox38.Image
    End Sub

    Private Sub PictureBox39_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox39.MouseMove
        PictureBox39.Image = PictureBox37.Image
    End Sub
    ''' <summary>
    ''' Forward arrow for PictureBox21, a preview with five variants taken from PictureBox49 to
    ''' PictureBox53. No caption text is changed for this preview.
    ''' </summary>
    Private Sub PictureBox48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox48.Click
        ' Wraps from "5" to "1". A counter reading "3" becomes "4" and shows PictureBox52.
        If brojac2.Text = "5" Then
            brojac2.Text = "1"
        Else
            ' Numeric addition through text conversion, as in PictureBox27_Click.
            brojac2.Text = brojac2.Text + 1
        End If
        ' Each counter value 1 to 5 maps to one stored picture box in ascending order. Adding a
        ' sixth variant needs a new branch here and in PictureBox47_Click, and the wrap limit
        ' raised in both handlers.
        If brojac2.Text = "1" Then
            PictureBox21.Image = PictureBox49.Image
        ElseIf brojac2.Text = "2" Then
            PictureBox21.Image = PictureBox50.Image
        ElseIf brojac2.Text = "3" Then
            PictureBox21.Image = PictureBox51.Image
        ElseIf brojac2.Text = "4" Then
            PictureBox21.Image = PictureBox52.Image
        ElseIf brojac2.Text = "5" Then
            PictureBox21.Image = PictureBox53.Image

        End If

        ' Keeps Form10 in step with the preview by replaying PictureBox21's click handler.
        If Form10.Visible Then
            PictureBox21_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Backward arrow for the five-variant preview. From "1" it wraps to "5"; otherwise it
    ''' subtracts one from the counter.
    ''' </summary>
    Private Sub PictureBox47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox47.Click
        If brojac2.Text = "1" Then
            brojac2.Text = "5"
        Else
            brojac2.Text = brojac2.Text - 1
        End If
        If brojac2.Text = "1" Then
            PictureBox21.Image = PictureBox49.Image
        ElseIf brojac2.Text = "2" Then
            PictureBox21.Image = PictureBox50.Image
        ElseIf brojac2.Text = "3" Then
            PictureBox21.Image = PictureBox51.Image
        ElseIf brojac2.Text = "4" Then
            PictureBox21.Image = PictureBox52.Image
        ElseIf brojac2.Text = "5" Then
            PictureBox21.Image = PictureBox53.Image
        End If
        If Form10.Visible Then
            PictureBox21_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Hover images for the arrows; TabPage2_MouseMove restores PictureBox44 and PictureBox43 as
    ''' the normal images.
    ''' </summary>
    Private Sub PictureBox48_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox48.MouseMove
        PictureBox48.Image = PictureBox46.Image
    End Sub
    Private Sub PictureBox47_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox47.MouseMove
        PictureBox47.Image = PictureBox45.Image
    End Sub
    ''' <summary>
    ''' Forward arrow for PictureBox22, which has three variants held in brojac3 and taken from
    ''' PictureBox60 to PictureBox62. It wraps from "3" to "1".
    ''' </summary>
    Private Sub PictureBox59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox59.Click
        If brojac3.Text = "3" Then
            brojac3.Text = "1"
        Else
            brojac3.Text = brojac3.Text + 1
        End If
        If brojac3.Text = "1" Then
            PictureBox22.Image = PictureBox60.Image
        ElseIf brojac3.Text = "2" Then
            PictureBox22.Image = PictureBox61.Image
        ElseIf brojac3.Text = "3" Then
            PictureBox22.Image = PictureBox62.Image
        End If
        If Form10.Visible Then
            PictureBox22_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Backward arrow for PictureBox22. From "1" it wraps to "3", so three clicks from any valid
    ''' value return to the same variant.
    ''' </summary>
    Private Sub PictureBox58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox58.Click
        If brojac3.Text = "1" Then
            brojac3.Text = "3"
        Else
            brojac3.Text = brojac3.Text - 1
        End If
        If brojac3.Text = "1" Then
            PictureBox22.Image = PictureBox60.Image
        ElseIf brojac3.Text = "2" Then
            PictureBox22.Image = PictureBox61.Image
        ElseIf brojac3.Text = "3" Then
            PictureBox22.Image = PictureBox62.Image
        End If
        If Form10.Visible Then
            PictureBox22_Click(sender, e)
        End If
    End Sub
    Private Sub PictureBox59_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox59.MouseMove
        PictureBox59.Image = PictureBox57.Image
    End Sub
    Private Sub PictureBox58_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox58.MouseMove
        PictureBox58.Image = PictureBox56.Image
    End Sub
    ''' <summary>
    ''' Forward arrow for PictureBox23, which has three variants held in brojac4 and taken from
    ''' PictureBox69 to PictureBox71. It follows the same wrap rule as PictureBox59_Click.
    ''' </summary>
    Private Sub PictureBox68_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox68.Click
        If brojac4.Text = "3" Then
            brojac4.Text = "1"
        Else
            brojac4.Text = brojac4.Text + 1
        End If
        If brojac4.Text = "1" Then
            PictureBox23.Image = PictureBox69.Image
        ElseIf brojac4.Text = "2" Then
            PictureBox23.Image = PictureBox70.Image
        ElseIf brojac4.Text = "3" Then
            PictureBox23.Image = PictureBox71.Image
        End If
        If Form10.Visible Then
            PictureBox23_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Backward arrow for PictureBox23. It shares brojac4 and the image table with
    ''' PictureBox68_Click.
    ''' </summary>
    Private Sub PictureBox67_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox67.Click
        If brojac4.Text = "1" Then
            brojac4.Text = "3"
        Else
            brojac4.Text = brojac4.Text - 1
        End If
        If brojac4.Text = "1" Then
            PictureBox23.Image = PictureBox69.Image
        ElseIf brojac4.Text = "2" Then
            PictureBox23.Image = PictureBox70.Image
        ElseIf brojac4.Text = "3" Then
            PictureBox23.Image = PictureBox71.Image
        End If
        If Form10.Visible Then
            PictureBox23_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' Hover images for the last arrow pair; TabPage2_MouseMove puts back PictureBox64 and
    ''' PictureBox63 as the normal images.
    ''' </summary>
    Private Sub PictureBox68_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox68.MouseMove
        PictureBox68.Image = PictureBox66.Image
    End Sub
    Private Sub PictureBox67_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox67.MouseMove
        PictureBox67.Image = PictureBox65.Image
    End Sub

    ''' <summary>
    ''' Sets kantfront's text and renames four column headers of Form10.ListView1 to match the
    ''' chosen option. The selection is compared as exact display text. Columns 5, 6, 8 and 9 must
    ''' exist, or indexing the column collection throws.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' For "ABS 1 mm", kantfront becomes "0.1" and the headers use the 1/22 and 1/42 labels.
        If ComboBox4.Text = "ABS 1 mm" Then
            kantfront.Text = "0.1"
            Form10.ListView1.Columns(5).Text = "D Kant 1/22"
            Form10.ListView1.Columns(6).Text = "D Kant 1/42"
            Form10.ListView1.Columns(8).Text = "K Kant 1/22"
            Form10.ListView1.Columns(9).Text = "K Kant 1/42"
        ElseIf ComboBox4.Text = "ABS 2 mm" Then
            kantfront.Text = "0.15"
            Form10.ListView1.Columns(5).Text = "D Kant 2/22"
            Form10.ListView1.Columns(6).Text = "D Kant 2/42"
            Form10.ListView1.Columns(8).Text = "K Kant 2/22"
            Form10.ListView1.Columns(9).Text = "K Kant 2/42"
        Else
            kantfront.Text = "0"
            Form10.ListView1.Columns(5).Text = "D Kant 2/22"
            Form10.ListView1.Columns(6).Text = "D Kant 2/42"
            Form10.ListView1.Columns(8).Text = "K Kant 2/22"
            Form10.ListView1.Columns(9).Text = "K Kant 2/42"
        End If


    End Sub
End Class
