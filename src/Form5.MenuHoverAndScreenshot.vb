' Handles hover highlighting and click forwarding for menu labels, plus helpers that hide and
' restore empty picture boxes, reorder Panel1's children by height, and widen a panel to fit its
' images. Each hover handler gives one label of the "11" group the system menu highlight color and
' sets the others to black, so one label looks selected at a time. SakrijPrazneSlike returns the
' boxes it hid, and passing that list to VratiSakrivene makes those boxes visible again.
Partial Public Class Form5
    Private Sub Sedam11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Sedam11.MouseMove
        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = SystemColors.MenuHighlight
        Osam11.ForeColor = Color.Black
    End Sub

    Private Sub Osam1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Osam1.Click
        ' The original sender and arguments are passed on, so Osam_Click receives the same values
        ' as if it had been clicked directly.
        Osam_Click(sender, e)
    End Sub

    Private Sub Osam1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Osam1.MouseMove
        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = SystemColors.MenuHighlight
    End Sub

    Private Sub Osam11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Osam11.Click
        Osam_Click(sender, e)
    End Sub

    Private Sub Osam11_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Osam11.MouseMove
        Jedan11.ForeColor = Color.Black
        Dva11.ForeColor = Color.Black
        Tri11.ForeColor = Color.Black
        Cetiri11.ForeColor = Color.Black
        Pet11.ForeColor = Color.Black
        Sest11.ForeColor = Color.Black
        Sedam11.ForeColor = Color.Black
        Osam11.ForeColor = SystemColors.MenuHighlight
    End Sub

    Private Sub Dva1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Dva1.Click
        Dva_Click(sender, e)
    End Sub

    Private Sub SortControlsBySizeAndBringToFront()
        ' OrderBy sorts by ascending height and keeps the existing order for controls of equal
        ' height.
        Dim sortedControls = Panel1.Controls.Cast(Of Control).OrderBy(Function(c) c.Height)
        For Each ctrl In sortedControls
            ' Each control is moved to index 0, the top of the z-order, so the last one processed
            ' ends up frontmost. With heights 10, 30 and 20, the final order is 30, 20, 10, with
            ' the tallest control in front.
            Panel1.Controls.SetChildIndex(ctrl, 0)
        Next
    End Sub
    Private Function SakrijPrazneSlike(container As Control) As List(Of Control)
        Dim hiddenImages As New List(Of Control)

        ' Only direct children are checked; picture boxes inside nested containers are left as
        ' they are.
        For Each ctrl As Control In container.Controls
            If TypeOf ctrl Is PictureBox Then
                Dim pictureBox As PictureBox = CType(ctrl, PictureBox)
                If pictureBox.Image Is Nothing Then
                    ' Ako nema slike, postavi Visible na False i dodaj u listu sakrivenih slika
                    pictureBox.Visible = False
                    ' A box that was already hidden but has no image is also added to the list, so
                    ' restoring the list will show it too.
                    hiddenImages.Add(pictureBox)
                End If
            End If
        Next

        Return hiddenImages
    End Function

    Private Sub VratiSakrivene(lista As List(Of Control))
        For Each ctrl In lista
            ctrl.Visible = True
        Next
    End Sub

    Private Sub PrilagodiSirinuPanela(p As Panel)
        Dim maxWidth As Integer = 0

        For Each ctrl As Control In p.Controls
            If TypeOf ctrl Is PictureBox Then
                Dim pic As PictureBox = CType(ctrl, PictureBox)
                If pic.Image IsNot Nothing Then
                    ' Left is measured in the panel's coordinates. For example, Left 50 and Width
                    ' 200 give a right edge of 250.
                    Dim totalWidth As Integer = pic.Left + pic.Width
                    If totalWidth > maxWidth Then maxWidth = totalWidth
                End If
            End If
        Next

        ' The panel only grows and never shrinks; picture boxes without an image do not count
        ' toward the width.
        If maxWidth > p.Width Then p.Width = maxWidth
    End Sub


End Class
