' PrintDetails draws one printed page per call from the PrintPageEventArgs it is given. It lays
' out ListView1 and then ListView2 as bordered tables, adds the form's pictures, a header block
' filled from Form7's text boxes and a centred page number. Static counters carry the next row of
' each list from page to page until both lists are done. The remaining handlers move values in
' steps of 0.5 among TextBox5 to TextBox8. Each plus or minus button acts once on Click, and its
' MouseDown and MouseUp switch a timer whose Tick repeats the same step while the button is held;
' the first disabled box further along the chain decides which box gives or takes the 0.5.
Partial Public Class Form10
    ''' <summary>
    ''' Each call draws exactly one page into e.Graphics and sets e.HasMorePages when a list does
    ''' not fit. Every page of the same job must pass through here in turn, because the progress
    ''' through both lists lives only in the Static counters below.
    ''' </summary>
    Private Sub PrintDetails(ByRef e As PrintPageEventArgs)
        ' The three picture boxes are read again on every page, so a change to them between pages
        ' shows up on the later pages.
        imageToPrint = PictureBox3.Image
        imageToPrint1 = PictureBox1.Image
        imageToPrint2 = PictureBox2.Image
        Dim imgX, imgY As Integer
        Dim headerHeight As Single
        Dim g As Graphics
        Dim dpiX, dpiY As Integer
        Dim titleFont, subtitleFont, infoFont As Font
        Dim imageWidth As Integer
        Dim pageNumberWidth As Single
        Dim logo, picture1, picture2 As Bitmap
        Dim format As StringFormat
        Dim padding As Single
        Dim rect As Rectangle
        Dim left1, left2, top As Integer
        ' The counters are Static, so they survive between PrintPage calls of one print job:
        ' firstItem and firstItem2 are the first rows of ListView1 and ListView2 still to print.
        ' They are cleared only at the end of the page that finishes both lists, which lets the
        ' next job start again at page 1 and item 0.
        Static firstItem As Integer = 0
        Static firstItem2 As Integer = 0
        Static pageNumber As Integer = 0

        titleFont = New Font("Arial", 12)
        subtitleFont = New Font("Arial", 12)
        infoFont = New Font("Arial", 8)
        ' The DPI comes from the form's own screen Graphics, not from the printer, and is used
        ' only to scale padding and header height: the factor is 1 at 96 DPI and 1.25 at 120 DPI.
        g = Me.CreateGraphics()
        dpiX = CInt(g.DpiX)
        dpiY = CInt(g.DpiY)
        g.Dispose()
        rect = Rectangle.Empty
        ' At 96 DPI padding is 4; at 120 DPI it is 4 × 1.25 = 5.
        padding = CSng(4 * (dpiX / 96))
        ' Header row height is the list font height plus 10 scaled units; for example, a 15-pixel
        ' font at 96 DPI gives 25.
        headerHeight = CSng(ListView1.Font.Height + 10 * (dpiX / 96))
        format = New StringFormat()
        ' pageNumber is raised further down, so the number this page shows is pageNumber + 1.
        pageNumberWidth = e.Graphics.MeasureString(CStr(pageNumber + 1), ListView1.Font).Width

        logo = New Bitmap(imageToPrint, New Size(64, 64))
        picture1 = New Bitmap(imageToPrint1, PictureBox1.Width, PictureBox1.Height)
        ' The dishwasher has no mask picture (Form2 sets PictureBox2.Image to Nothing), so there is none to print.
        picture2 = If(imageToPrint2 Is Nothing, Nothing, New Bitmap(imageToPrint2, PictureBox2.Width, PictureBox2.Height))
        ' imgX uses the width of the unscaled source image, not the 64-pixel copy; for example, a
        ' 128-wide source on an 850-wide page puts the logo at x = 850 − 128 + 83 = 805.
        imgX = e.PageBounds.Right - imageToPrint.Width
        imgY = e.PageBounds.Top
        e.Graphics.DrawImage(logo, imgX + 83, imgY + 24)
        ' The logo is drawn only here, and picture1 is never drawn, so both are released now.
        logo.Dispose()
        picture1.Dispose()

        ' Cell text stays on one line, is cut with an ellipsis when it is wider than its cell, and
        ' is centred vertically in the row.
        format.FormatFlags = StringFormatFlags.NoWrap
        format.Trimming = StringTrimming.EllipsisCharacter
        format.LineAlignment = StringAlignment.Center
        ' From here on, pageNumber is the number printed on this page.
        pageNumber += 1

        'FIRST LIST - HEADER
        left1 = e.MarginBounds.X - 60
        top = e.MarginBounds.Y
        ' Each header cell is filled, outlined, and then given text inset by padding. left1
        ' advances by the whole column width: with width 100 and padding 4, rect.Width becomes 96
        ' and left1 grows by 96 + 4 = 100 (up to rounding).
        For col As Integer = 0 To ListView1.Columns.Count - 1
            rect.X = left1
            rect.Y = top
            rect.Width = ListView1.Columns(col).Width
            rect.Height = CInt(headerHeight)
            e.Graphics.FillRectangle(Brushes.LightGray, rect)
            e.Graphics.DrawRectangle(Pens.DarkGray, rect)
            rect.X = CInt(rect.X + padding)
            rect.Width = CInt(rect.Width - padding)
            e.Graphics.DrawString(ListView1.Columns(col).Text, ListView1.Font, Brushes.Black, rect, format)
            left1 = CInt(left1 + (rect.Width + padding))
        Next
        ' top now points at the first data row under the header.
        top = CInt(top + headerHeight)

        'FIRST LIST - ROWS
        For row As Integer = firstItem To ListView1.Items.Count - 1
            With ListView1.Items(row)
                left1 = e.MarginBounds.X - 60
                ' A row that would cross the bottom margin is not drawn. Its index is saved so the
                ' next page begins with it, and this page gets its page number and header block
                ' before returning. Row height is taken from the item's on-screen Bounds.
                If top + .Bounds.Height > e.MarginBounds.Bottom Then
                    firstItem = row
                    e.HasMorePages = True
                    ' A new StringFormat, three fonts and picture2 are made on every call, so they
                    ' are disposed before each early return as well as at the end.
                    format.Dispose()
                    e.Graphics.DrawString(CStr(pageNumber), ListView1.Font, Brushes.Black, (e.PageBounds.Width - pageNumberWidth) / 2, e.PageBounds.Bottom - ListView1.Font.Height * 2)
                    e.Graphics.DrawString("DraveTia Software", titleFont, Brushes.Black, 38, e.PageBounds.Top + 20)
                    e.Graphics.DrawString("Krojna Lista - Pojedinacni element", subtitleFont, Brushes.Black, 38, e.PageBounds.Top + 40)
                    e.Graphics.DrawString("Kupac:   " & My.Forms.Form7.TextBox12.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 60)
                    e.Graphics.DrawString("Adresa:  " & My.Forms.Form7.TextBox13.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 72)
                    e.Graphics.DrawString("Kontakt: " & My.Forms.Form7.TextBox14.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 85)
                    titleFont.Dispose()
                    subtitleFont.Dispose()
                    infoFont.Dispose()
                    If picture2 IsNot Nothing Then picture2.Dispose()
                    Return
                End If
                ' imageWidth is reset for each row. Whenever the list has a SmallImageList, the
                ' full image width is reserved in the first column, even if this row shows no
                ' image.
                imageWidth = 0
                If ListView1.SmallImageList IsNot Nothing Then
                    ' ImageKey wins over ImageIndex; an index below 0 means the row has no image,
                    ' and nothing is drawn.
                    If Not String.IsNullOrEmpty(.ImageKey) Then
                        e.Graphics.DrawImage(ListView1.SmallImageList.Images(.ImageKey), left1, top)
                    ElseIf .ImageIndex >= 0 Then
                        e.Graphics.DrawImage(ListView1.SmallImageList.Images(.ImageIndex), left1, top)
                    End If
                    imageWidth = ListView1.SmallImageList.ImageSize.Width
                End If
                ' Row cells use the same widths and the same advance of left1 as the header, so
                ' they line up under it.
                For subCol As Integer = 0 To ListView1.Columns.Count - 1
                    rect.X = left1
                    rect.Y = top
                    rect.Width = ListView1.Columns(subCol).Width
                    rect.Height = .Bounds.Height
                    ' Cell borders are printed only when the ListView itself shows grid lines.
                    If ListView1.GridLines Then
                        e.Graphics.DrawRectangle(Pens.DarkGray, rect)
                    End If
                    ' Only the first column's text is pushed right past the icon. left1 still
                    ' advances by the column width alone, because the advance is built from
                    ' rect.Width and not from rect.X.
                    If subCol = 0 Then
                        rect.X = rect.X + imageWidth
                    End If
                    rect.X = CInt(rect.X + padding)
                    rect.Width = CInt(rect.Width - padding)
                    ' Items with fewer subitems than columns leave the extra cells blank instead
                    ' of indexing past SubItems.
                    If subCol < .SubItems.Count Then
                        e.Graphics.DrawString(.SubItems(subCol).Text, ListView1.Font, Brushes.Black, rect, format)
                    End If
                    left1 = CInt(left1 + (rect.Width + padding))
                Next
                ' Rows are stacked by their own heights, and top carries on into the second table.
                top = top + .Bounds.Height
            End With
        Next

        'SECOND LIST - HEADER
        left2 = e.MarginBounds.X - 60
        For col As Integer = 0 To ListView2.Columns.Count - 1
            rect.X = left2
            rect.Y = top + 10
            rect.Width = ListView2.Columns(col).Width
            rect.Height = CInt(headerHeight)
            e.Graphics.FillRectangle(Brushes.LightGray, rect)
            e.Graphics.DrawRectangle(Pens.DarkGray, rect)
            rect.X = CInt(rect.X + padding)
            rect.Width = CInt(rect.Width - padding)
            e.Graphics.DrawString(ListView2.Columns(col).Text, ListView2.Font, Brushes.Black, rect, format)
            left2 = CInt(left2 + (rect.Width + padding))
        Next
        ' top is not raised by the 10-unit gap itself; the row drawing and the break test below
        ' add it back each time.
        top = CInt(top + headerHeight)

        'SECOND LIST - ROWS
        For row As Integer = firstItem2 To ListView2.Items.Count - 1
            With ListView2.Items(row)
                left2 = e.MarginBounds.X - 60
                ' This is the same fit test as for ListView1, shifted by the gap: with top 1000, a
                ' 17-high row and MarginBounds.Bottom 1025, 1000 + 10 + 17 = 1027 is too far, so
                ' that row moves to the next page.
                If top + 10 + .Bounds.Height > e.MarginBounds.Bottom Then
                    ' ListView1 is finished, so the next page goes on with ListView2 alone.
                    firstItem = ListView1.Items.Count
                    firstItem2 = row
                    e.HasMorePages = True
                    format.Dispose()
                    e.Graphics.DrawString(CStr(pageNumber), ListView2.Font, Brushes.Black, (e.PageBounds.Width - pageNumberWidth) / 2, e.PageBounds.Bottom - ListView2.Font.Height * 2)
                    e.Graphics.DrawString("DraveTia Software", titleFont, Brushes.Black, 38, e.PageBounds.Top + 20)
                    e.Graphics.DrawString("Krojna Lista - Pojedinacni element", subtitleFont, Brushes.Black, 38, e.PageBounds.Top + 40)
                    e.Graphics.DrawString("Kupac:   " & My.Forms.Form7.TextBox12.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 60)
                    e.Graphics.DrawString("Adresa:  " & My.Forms.Form7.TextBox13.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 72)
                    e.Graphics.DrawString("Kontakt: " & My.Forms.Form7.TextBox14.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 85)
                    titleFont.Dispose()
                    subtitleFont.Dispose()
                    infoFont.Dispose()
                    If picture2 IsNot Nothing Then picture2.Dispose()
                    Return
                End If
                imageWidth = 0
                If ListView2.SmallImageList IsNot Nothing Then
                    If Not String.IsNullOrEmpty(.ImageKey) Then
                        e.Graphics.DrawImage(ListView2.SmallImageList.Images(.ImageKey), left2, top + 10)
                    ElseIf .ImageIndex >= 0 Then
                        e.Graphics.DrawImage(ListView2.SmallImageList.Images(.ImageIndex), left2, top + 10)
                    End If
                    imageWidth = ListView2.SmallImageList.ImageSize.Width
                End If
                ' Cells are laid out exactly as in ListView1, only 10 units lower.
                For subCol As Integer = 0 To ListView2.Columns.Count - 1
                    rect.X = left2
                    rect.Y = top + 10
                    rect.Width = ListView2.Columns(subCol).Width
                    rect.Height = .Bounds.Height
                    If ListView2.GridLines Then
                        e.Graphics.DrawRectangle(Pens.DarkGray, rect)
                    End If
                    If subCol = 0 Then
                        rect.X = rect.X + imageWidth
                    End If
                    rect.X = CInt(rect.X + padding)
                    rect.Width = CInt(rect.Width - padding)
                    If subCol < .SubItems.Count Then
                        e.Graphics.DrawString(.SubItems(subCol).Text, ListView2.Font, Brushes.Black, rect, format)
                    End If
                    left2 = CInt(left2 + (rect.Width + padding))
                Next
                top = top + .Bounds.Height
            End With
        Next

        ' This point is reached only on the page where both lists are finished. HasMorePages keeps
        ' its default of False here, so this is the last page of the job.
        e.Graphics.DrawString(CStr(pageNumber), ListView1.Font, Brushes.Black, (e.PageBounds.Width - pageNumberWidth) / 2, e.PageBounds.Bottom - ListView1.Font.Height * 2)
        ' The rows were drawn at top + 10, so top + 11 puts this picture one unit below the bottom
        ' of the last row of ListView2.
        If picture2 IsNot Nothing Then e.Graphics.DrawImage(picture2, 43, top + 11)
        ' The title lines and the three customer lines are repeated on every page. The customer
        ' text is read from Form7's default instance at the moment each page prints.
        e.Graphics.DrawString("DraveTia Software", titleFont, Brushes.Black, 38, e.PageBounds.Top + 20)
        e.Graphics.DrawString("Krojna Lista - Pojedinacni element", subtitleFont, Brushes.Black, 38, e.PageBounds.Top + 40)
        e.Graphics.DrawString("Kupac:   " & My.Forms.Form7.TextBox12.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 60)
        e.Graphics.DrawString("Adresa:  " & My.Forms.Form7.TextBox13.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 72)
        e.Graphics.DrawString("Kontakt: " & My.Forms.Form7.TextBox14.Text, infoFont, Brushes.Black, 40, e.PageBounds.Top + 85)
        format.Dispose()
        titleFont.Dispose()
        subtitleFont.Dispose()
        infoFont.Dispose()
        If picture2 IsNot Nothing Then picture2.Dispose()
        firstItem = 0
        firstItem2 = 0
        pageNumber = 0
    End Sub

    Private Sub plus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plus1.Click
        ' Moves 0.5 into TextBox5 from the first disabled field, checked in the order 6, 7, 8, so
        ' their sum stays the same. When TextBox6 is disabled and ComboBox3 is not "0", only
        ' TextBox5 grows. Like the minus handlers, it stops with a beep (and ends the repeat) when the
        ' field it takes from has less than 0.5 left, so that field never goes negative.
        If TextBox6.Enabled = False And ComboBox3.Text <> "0" Then
            ' The + between a String and a Double converts the text to a number, adds 0.5 and
            ' writes the sum back as text: 2 becomes 2.5.
            TextBox5.Text = TextBox5.Text + 0.5
        ElseIf TextBox6.Enabled = False And ComboBox3.Text = "0" Then
            ' The guard runs before anything changes, so a refused step leaves both boxes as they
            ' were.
            If TextBox6.Text < 0.5 Then Timer1.Enabled = False : Beep() : Exit Sub
            TextBox5.Text = TextBox5.Text + 0.5
            TextBox6.Text = Val(TextBox6.Text - 0.5)
        ElseIf TextBox7.Enabled = False Then
            If TextBox7.Text < 0.5 Then Timer1.Enabled = False : Beep() : Exit Sub
            TextBox5.Text = TextBox5.Text + 0.5
            TextBox7.Text = Val(TextBox7.Text - 0.5)
        ElseIf TextBox8.Enabled = False Then
            If TextBox8.Text < 0.5 Then Timer1.Enabled = False : Beep() : Exit Sub
            TextBox5.Text = TextBox5.Text + 0.5
            TextBox8.Text = Val(TextBox8.Text - 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of plus1_Click: takes 0.5 from TextBox5 and gives it to the partner chosen in the
    ''' same order. When TextBox6 is disabled and ComboBox3 is not "0", only TextBox5 shrinks.
    ''' </summary>
    Private Sub minus1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minus1.Click
        ' The stop compares the text with "0", which the previous step writes when it reaches
        ' zero. From 1, two clicks give 0.5 and then 0, and a third click beeps and switches off
        ' Timer2.
        If TextBox5.Text = "0" Then
            Timer2.Enabled = False
            Beep()
        ElseIf TextBox6.Enabled = False And ComboBox3.Text <> "0" Then
            TextBox5.Text = TextBox5.Text - 0.5
        ElseIf TextBox6.Enabled = False And ComboBox3.Text = "0" Then
            TextBox5.Text = TextBox5.Text - 0.5
            TextBox6.Text = Val(TextBox6.Text + 0.5)
        ElseIf TextBox7.Enabled = False Then
            TextBox5.Text = TextBox5.Text - 0.5
            TextBox7.Text = Val(TextBox7.Text + 0.5)
        ElseIf TextBox8.Enabled = False Then
            TextBox5.Text = TextBox5.Text - 0.5
            TextBox8.Text = Val(TextBox8.Text + 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern one level down: TextBox6 gains 0.5 from TextBox7 if that box is disabled,
    ''' otherwise from TextBox8. If neither is disabled, nothing happens. A refused step stops
    ''' Timer3, the repeat timer of plus2.
    ''' </summary>
    Private Sub plus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plus2.Click
        If TextBox7.Enabled = False Then
            If TextBox7.Text < 0.5 Then Timer3.Enabled = False : Beep() : Exit Sub
            TextBox6.Text = TextBox6.Text + 0.5
            TextBox7.Text = Val(TextBox7.Text - 0.5)
        ElseIf TextBox8.Enabled = False Then
            If TextBox8.Text < 0.5 Then Timer3.Enabled = False : Beep() : Exit Sub
            TextBox6.Text = TextBox6.Text + 0.5
            TextBox8.Text = Val(TextBox8.Text - 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Gives 0.5 of TextBox6 back to TextBox7 or TextBox8, in the same order as plus2, and stops
    ''' Timer4 once TextBox6 reads "0".
    ''' </summary>
    Private Sub minus2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minus2.Click
        If TextBox6.Text = "0" Then
            Timer4.Enabled = False
            Beep()
        ElseIf TextBox7.Enabled = False Then
            TextBox6.Text = TextBox6.Text - 0.5
            TextBox7.Text = Val(TextBox7.Text + 0.5)
        ElseIf TextBox8.Enabled = False Then
            TextBox6.Text = TextBox6.Text - 0.5
            TextBox8.Text = Val(TextBox8.Text + 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Only TextBox8 can feed TextBox7. At 0.4 left in TextBox8 the step is refused, nothing moves
    ''' and Timer5 stops.
    ''' </summary>
    Private Sub plus3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plus3.Click
        If TextBox8.Enabled = False Then
            If TextBox8.Text < 0.5 Then Timer5.Enabled = False : Beep() : Exit Sub
            TextBox7.Text = TextBox7.Text + 0.5
            TextBox8.Text = Val(TextBox8.Text - 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Returns 0.5 from TextBox7 to TextBox8 while TextBox8 is disabled, and stops Timer6 when
    ''' TextBox7 reads "0".
    ''' </summary>
    Private Sub minus3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minus3.Click
        If TextBox7.Text = "0" Then
            Timer6.Enabled = False
            Beep()
        ElseIf TextBox8.Enabled = False Then
            TextBox7.Text = TextBox7.Text - 0.5
            TextBox8.Text = Val(TextBox8.Text + 0.5)
        End If
    End Sub

    Private Sub TextBox5_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
    End Sub

    Private Sub TextBox6_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
    End Sub

    'TIMER PLUS,MINUS
    Private Sub plus1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles plus1.MouseDown
        Timer1.Enabled = True
    End Sub
    Private Sub plus1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles plus1.MouseUp
        Timer1.Enabled = False
    End Sub
    Private Sub minus1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minus1.MouseDown
        Timer2.Enabled = True
    End Sub
    Private Sub minus1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minus1.MouseUp
        Timer2.Enabled = False
    End Sub
    Private Sub plus2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles plus2.MouseDown
        Timer3.Enabled = True
    End Sub
    Private Sub plus2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles plus2.MouseUp
        Timer3.Enabled = False
    End Sub
    Private Sub minus2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minus2.MouseDown
        Timer4.Enabled = True
    End Sub
    Private Sub minus2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minus2.MouseUp
        Timer4.Enabled = False
    End Sub
    Private Sub plus3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles plus3.MouseDown
        Timer5.Enabled = True
    End Sub
    Private Sub plus3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles plus3.MouseUp
        Timer5.Enabled = False
    End Sub
    Private Sub minus3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minus3.MouseDown
        Timer6.Enabled = True
    End Sub
    Private Sub minus3_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles minus3.MouseUp
        Timer6.Enabled = False
    End Sub

    ''' <summary>
    ''' Repeats plus1_Click's step on each tick, with the same partner order and the same stop below
    ''' 0.5. The two bodies must be changed together, or a click and a held press will act
    ''' differently.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TextBox6.Enabled = False And ComboBox3.Text <> "0" Then
            TextBox5.Text = TextBox5.Text + 0.5
        ElseIf TextBox6.Enabled = False And ComboBox3.Text = "0" Then
            If TextBox6.Text < 0.5 Then Timer1.Enabled = False : Beep() : Exit Sub
            TextBox5.Text = TextBox5.Text + 0.5
            TextBox6.Text = Val(TextBox6.Text - 0.5)
        ElseIf TextBox7.Enabled = False Then
            If TextBox7.Text < 0.5 Then Timer1.Enabled = False : Beep() : Exit Sub
            TextBox5.Text = TextBox5.Text + 0.5
            TextBox7.Text = Val(TextBox7.Text - 0.5)
        ElseIf TextBox8.Enabled = False Then
            If TextBox8.Text < 0.5 Then Timer1.Enabled = False : Beep() : Exit Sub
            TextBox5.Text = TextBox5.Text + 0.5
            TextBox8.Text = Val(TextBox8.Text - 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Repeats minus1_Click on each tick. Reaching "0" switches Timer2 off from inside its own
    ''' Tick, before the MouseUp arrives.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If TextBox5.Text = "0" Then
            Timer2.Enabled = False
            Beep()
        ElseIf TextBox6.Enabled = False And ComboBox3.Text <> "0" Then
            TextBox5.Text = TextBox5.Text - 0.5
        ElseIf TextBox6.Enabled = False And ComboBox3.Text = "0" Then
            TextBox5.Text = TextBox5.Text - 0.5
            TextBox6.Text = Val(TextBox6.Text + 0.5)
        ElseIf TextBox7.Enabled = False Then
            TextBox5.Text = TextBox5.Text - 0.5
            TextBox7.Text = Val(TextBox7.Text + 0.5)
        ElseIf TextBox8.Enabled = False Then
            TextBox5.Text = TextBox5.Text - 0.5
            TextBox8.Text = Val(TextBox8.Text + 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Repeats plus2_Click on each tick, taking from TextBox7 first and then from TextBox8.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If TextBox7.Enabled = False Then
            If TextBox7.Text < 0.5 Then Timer3.Enabled = False : Beep() : Exit Sub
            TextBox6.Text = TextBox6.Text + 0.5
            TextBox7.Text = Val(TextBox7.Text - 0.5)
        ElseIf TextBox8.Enabled = False Then
            If TextBox8.Text < 0.5 Then Timer3.Enabled = False : Beep() : Exit Sub
            TextBox6.Text = TextBox6.Text + 0.5
            TextBox8.Text = Val(TextBox8.Text - 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Repeats minus2_Click on each tick, ending the repeat when TextBox6 reaches "0".
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        If TextBox6.Text = "0" Then
            Timer4.Enabled = False
            Beep()
        ElseIf TextBox7.Enabled = False Then
            TextBox6.Text = TextBox6.Text - 0.5
            TextBox7.Text = Val(TextBox7.Text + 0.5)
        ElseIf TextBox8.Enabled = False Then
            TextBox6.Text = TextBox6.Text - 0.5
            TextBox8.Text = Val(TextBox8.Text + 0.5)
        End If
    End Sub

    ''' <summary>
    ''' Repeats plus3_Click on each tick. Once TextBox8 has less than 0.5 left, Timer5 is stopped
    ''' here even while the button is still held.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        If TextBox8.Enabled = False Then
            If TextBox8.Text < 0.5 Then Timer5.Enabled = False : Beep() : Exit Sub
            TextBox7.Text = TextBox7.Text + 0.5
            TextBox8.Text = Val(TextBox8.Text - 0.5)
        End If
    End Sub

End Class
