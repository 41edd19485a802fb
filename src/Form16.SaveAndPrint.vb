' Keeps a kitchen cost list in ListView1, where the fourth column holds the amounts and Label7
' shows their total. Saving writes the list to a pipe-delimited file, and print preview draws it
' page by page through PrintDetails. Both of these first append a temporary total row built from
' Label7 and remove the last item afterwards, so the list ends as it started. Editing and adding
' rows go through Form19, which this form fills, positions and shows. The tab handler switches
' file commands on Form1 on or off, and the picture, panel and label handlers switch which panel
' or entry is highlighted.
Partial Public Class Form16
    ''' <summary>
    ''' Appends a total row whose only filled cell is the fourth, holding Label7.Text, so the saved
    ''' file ends with the total. Every row is written as four fields joined by "|", for example
    ''' "Ploca|2|60|120", so each item must carry at least three subitems or SubItems(3) throws.
    ''' </summary>
    Public Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim newItem As ListViewItem
        newItem = ListView1.Items.Add("Okvirna Cena")
        newItem.SubItems.Add("")
        newItem.SubItems.Add("")
        newItem.SubItems.Add(Label7.Text)


        ' Only .klf files are offered, the suggested name is fixed, and the dialog opens in the
        ' folder typed into Form7.TextBox11.
        SaveFileDialog1.Filter = "KL fajl (*.klf)|*.klf"
        SaveFileDialog1.FileName = "Troskovi"
        SaveFileDialog1.InitialDirectory = Form7.TextBox11.Text
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' Label1 becomes "1" once a save is confirmed, and the delete handler sets it back to
            ' "0".
            Label1.Text = "1"
            ' The Using block closes and flushes the writer when the loop ends, so the file is
            ' complete before the temporary row is removed.
            Using objWriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)
                For Each item As ListViewItem In ListView1.Items
                    objWriter.WriteLine(item.Text + "|" + item.SubItems(1).Text + "|" + item.SubItems(2).Text + "|" + item.SubItems(3).Text)
                Next
                ' The total row was the last item added, so removing index Count - 1 takes out
                ' exactly that row and restores the list.
                If ListView1.Items.Count > 0 Then
                    ListView1.Items.RemoveAt(ListView1.Items.Count - 1)
                End If
            End Using
        Else
            ' When the dialog is cancelled the temporary total row is still removed, so both
            ' branches leave the list unchanged.
            If ListView1.Items.Count > 0 Then
                ListView1.Items.RemoveAt(ListView1.Items.Count - 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The framework raises this once per page. PrintDetails only draws when the list is in Details
    ''' view; in any other view nothing is drawn, HasMorePages stays False and the job ends after
    ''' one blank page.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If ListView1.View = View.Details Then

            PrintDetails(e)
        End If

    End Sub

    ''' <summary>
    ''' Printing only proceeds while Form1.ToolStripLabel1 is hidden; otherwise a message is shown
    ''' and the list is not touched.
    ''' </summary>
    Public Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        If Form1.ToolStripLabel1.Visible = False Then
            Dim newItem As ListViewItem
            newItem = ListView1.Items.Add("Okvirna Cena")
            newItem.SubItems.Add("")
            newItem.SubItems.Add("")
            newItem.SubItems.Add(Label7.Text)

            ' The same temporary total row as in saving is added before the preview, so it is
            ' printed as the last line.
            Me.PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            Me.PrintPreviewDialog1.Document = Me.PrintDocument1
            PrintDocument1.DefaultPageSettings.Landscape = False
            ' One column and two rows stack two pages vertically at 100% zoom in the preview
            ' window.
            Me.PrintPreviewDialog1.PrintPreviewControl.Columns = 1
            Me.PrintPreviewDialog1.PrintPreviewControl.Rows = 2
            Me.PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
            ' ShowDialog is modal and the preview renders its pages while it is open, so the total
            ' row is still present during every PrintPage call and can only be removed after this
            ' returns.
            Me.PrintPreviewDialog1.ShowDialog()
            If ListView1.Items.Count > 0 Then
                ListView1.Items.RemoveAt(ListView1.Items.Count - 1)
            End If
        Else
            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Static itemnum and pagenum survive between PrintPage calls. itemnum is the index of the
    ''' first row not yet printed, and pagenum counts pages. When a row does not fit, the method
    ''' stores its index, sets HasMorePages, draws the page header and footer, and returns. The next
    ''' call resumes from that row, and both counters go back to 0 after the last page.
    ''' </summary>
    Private Sub PrintDetails(ByRef e As PrintPageEventArgs)
        Static itemnum As Integer = 0
        Static pagenum As Integer = 0
        Dim leftMargin As Integer
        Dim topMargin As Integer
        Dim font As New Font("Arial", 12)
        Dim font1 As New Font("Arial", 12)
        Dim font2 As New Font("Arial", 8)
        Dim itemheight As Single

        ' The form's screen DPI scales the padding. At 96 dpi scalefont is 4 and at 144 dpi it is
        ' 6.
        Dim g As Graphics = Me.CreateGraphics
        Dim dpix As Integer = g.DpiX
        g.Dispose()

        Dim itembounds As Rectangle = Rectangle.Empty
        Dim scalefont As Single = 4 * (dpix / 96)
        ' The header row is the list font height plus 10 pixels at 96 dpi, for example 15 + 10 =
        ' 25, and the Single is rounded when it is stored in the Integer rectangle height.
        itemheight = ListView1.Font.Height + 10 * (dpix / 96)

        ' Get the column format for e.MarginBounds.Left/Right/Width/Height.
        Dim sf As New StringFormat()

        Dim pagenumWidth As Single
        ' This width is used to centre the page number horizontally at the bottom of the page.
        pagenumWidth = e.Graphics.MeasureString(pagenum, ListView1.Font).Width

        ' The PictureBox3 image is scaled to a fixed 64 by 64 bitmap before drawing.
        imageToPrint = PictureBox3.Image
        Dim size As New Size(64, 64)
        Dim resizedImage As New Bitmap(imageToPrint, size)

        ' The x position comes from the unscaled image width. For a page 850 wide and an image 200
        ' wide, the scaled copy is drawn at 650 + 83 = 733.
        leftMargin = e.PageBounds.Right - imageToPrint.Width
        topMargin = e.PageBounds.Top
        ' Draw a picture on top.
        e.Graphics.DrawImage(resizedImage, leftMargin + 83, topMargin + 24)
        ' The scaled copy exists only for this draw, so it is disposed at once, while the
        ' PictureBox image itself is left alone.
        resizedImage.Dispose()

        ' Turn on NoWrap for both column headers and items.
        sf.FormatFlags = StringFormatFlags.NoWrap

        ' Turn on ellipsis (...) for column headers only.
        sf.Trimming = StringTrimming.EllipsisCharacter

        ' Get the vertical alignment properly set for items.
        sf.LineAlignment = StringAlignment.Center

        ' The counter is raised before any number is drawn, so the first page prints 1.
        pagenum += 1
        ' Start the loop with leftMargin.
        leftMargin = e.MarginBounds.X - 60
        ' Columns start 60 units left of the left margin, so the table extends past the margin on
        ' that side.
        topMargin = e.MarginBounds.Y

        ' Draw the column headers.
        For i As Integer = 0 To ListView1.Columns.Count - 1

            ' Increment the starting point.
            itembounds.X = leftMargin
            itembounds.Y = topMargin
            ' Printed column widths copy the on-screen ListView column widths, so resizing a
            ' column on screen changes the printout.
            itembounds.Width = ListView1.Columns(i).Width

            ' Header cells use the DPI-scaled itemheight, while item rows below use each item's
            ' on-screen height.
            itembounds.Height = itemheight

            ' Draw the background and border for each column.
            e.Graphics.FillRectangle(Brushes.LightGray, itembounds)
            ' The gray fill comes first and the border second, so the border stays visible.
            e.Graphics.DrawRectangle(Pens.DarkGray, itembounds)
            ' Create a smaller RectangleF for drawing the string, purposefully
            ' making it smaller than the rectangle, so I can see if my layout
            ' is correct.
            itembounds.X = itembounds.X + scalefont
            ' The text rectangle is shifted right and narrowed by scalefont, so text clears the
            ' border. The left edge then advances by the width plus scalefont, which is the full
            ' column width.
            itembounds.Width = itembounds.Width - scalefont

            ' With NoWrap and EllipsisCharacter set, a header longer than its column ends in "..."
            ' instead of wrapping.
            e.Graphics.DrawString(ListView1.Columns(i).Text, ListView1.Font, Brushes.Black, itembounds, sf)

            ' Increment the leftMargin by the width of the column.
            leftMargin = leftMargin + (itembounds.Width + scalefont)
        Next i

        ' Increment the topMargin by the height of the header row.
        topMargin = topMargin + itemheight

        ' Loop through all the ListViewItems, starting at the itemnumth one,
        ' which is the first one we didn't draw last time, if this loop
        ' has been called before.
        For itemIndex As Integer = itemnum To ListView1.Items.Count - 1
            ' The loop starts at itemnum, which is 0 on the first page and otherwise the row that
            ' did not fit on the previous page.
            Dim item As ListViewItem

            ' Get the next item.
            item = ListView1.Items(itemIndex)

            ' Start the loop with leftMargin.
            leftMargin = e.MarginBounds.X - 60

            ' If the item won't fit at this y offset and we're not going to
            ' start a new page, remember the item where we left off and exit
            ' the loop.

            If topMargin + item.Bounds.Height > e.MarginBounds.Bottom Then
                ' Remember the item where we left off.
                itemnum = itemIndex

                ' Tell .NET if we need another page or not.
                e.HasMorePages = True

                ' Tell .NET to stop looping and send the page.

                sf.Dispose()

                ' Page number, company heading, document title and the customer name, address and
                ' contact from Form7 are drawn at fixed offsets from the page top. The same block
                ' is repeated at the end of the method, so every page, including the last, gets
                ' it.
                e.Graphics.DrawString(pagenum, ListView1.Font, Brushes.Black, (e.PageBounds.Width - pagenumWidth) / 2, e.PageBounds.Bottom - ListView1.Font.Height * 2)
                e.Graphics.DrawString("DraveTia Software", font, Brushes.Black, 38, e.PageBounds.Top + 20)
                e.Graphics.DrawString("Troskovi Izrade Kuhinje", font1, Brushes.Black, 38, e.PageBounds.Top + 40)
                e.Graphics.DrawString("Kupac:   " + Form7.TextBox12.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 60)
                e.Graphics.DrawString("Adresa:  " + Form7.TextBox13.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 72)
                e.Graphics.DrawString("Kontakt: " + Form7.TextBox14.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 85)
                ' The fonts are disposed here because Exit Sub skips the cleanup at the end of the
                ' method.
                font.Dispose() : font1.Dispose() : font2.Dispose()

                ' Returning with HasMorePages True makes the framework call PrintPage again, and
                ' that call resumes at the stored itemnum.
                Exit Sub
            End If

            ' When the list has a SmallImageList, its image width is reserved in the first column
            ' of every row, even for rows that have no image.
            Dim image_width As Integer = 0
            If ListView1.SmallImageList IsNot Nothing Then
                If Not String.IsNullOrEmpty(item.ImageKey) Then
                    ' ImageKey is checked first, so ImageIndex is only used when the key is empty.
                    e.Graphics.DrawImage(ListView1.SmallImageList.Images(item.ImageKey), _
                        leftMargin, _
                        topMargin)
                ElseIf item.ImageIndex >= 0 Then
                    e.Graphics.DrawImage(ListView1.SmallImageList.Images(item.ImageIndex), _
                        leftMargin, _
                        topMargin)
                End If
                ' The width is set whether or not an image was drawn, which keeps first-column
                ' text aligned across rows.
                image_width = ListView1.SmallImageList.ImageSize.Width
            End If

            ' Draw each of the item's subitems.
            For i As Integer = 0 To ListView1.Columns.Count - 1
                ' Increment the starting point.
                itembounds.X = leftMargin
                itembounds.Y = topMargin

                ' Create a rectangle for drawing the subitem, based on the
                ' ColumnHeader bounds and the height of the item.
                itembounds.Width = ListView1.Columns(i).Width
                ' The row height is the item's on-screen height, the same value the fit test uses.
                itembounds.Height = item.Bounds.Height

                ' Draw the subitem border.
                If ListView1.GridLines Then
                    ' Cell borders are printed only when the on-screen list shows grid lines.
                    e.Graphics.DrawRectangle(Pens.DarkGray, itembounds)
                End If

                ' Draw the item's icon for the first column, and then make
                ' space for the icon.
                If i = 0 Then
                    ' Only the first column's text is pushed right past the icon space.
                    itembounds.X = itembounds.X + image_width
                End If

                ' Create a smaller RectangleF for drawing the string, purposefully
                ' making it smaller than the rectangle, so I can see if my layout
                ' is correct.

                itembounds.X = itembounds.X + scalefont
                ' This is the same scalefont inset as in the header row, so item text lines up
                ' under the header text.
                itembounds.Width = itembounds.Width - scalefont

                ' Draw the subitem's text.
                If i < item.SubItems.Count Then
                    ' Rows with fewer subitems than columns leave their trailing cells empty
                    ' instead of throwing.
                    e.Graphics.DrawString(item.SubItems(i).Text, ListView1.Font, _
                        Brushes.Black, itembounds, sf)
                End If

                ' Increment the leftMargin by the width of the column.
                leftMargin = leftMargin + (itembounds.Width + scalefont)
            Next i

            ' Otherwise, increment the topMargin by the height of the item.
            topMargin = topMargin + item.Bounds.Height
        Next itemIndex

        ' End of the last page.
        e.Graphics.DrawString(pagenum, ListView1.Font, Brushes.Black, (e.PageBounds.Width - pagenumWidth) / 2, e.PageBounds.Bottom - ListView1.Font.Height * 2)
        ' The last page gets the same heading and customer block as the earlier pages.
        e.Graphics.DrawString("DraveTia Software", font, Brushes.Black, 38, e.PageBounds.Top + 20)
        e.Graphics.DrawString("Troskovi Izrade Kuhinje", font1, Brushes.Black, 38, e.PageBounds.Top + 40)
        e.Graphics.DrawString("Kupac:   " + Form7.TextBox12.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 60)
        e.Graphics.DrawString("Adresa:  " + Form7.TextBox13.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 72)
        e.Graphics.DrawString("Kontakt: " + Form7.TextBox14.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 85)

        ' Clean up.
        sf.Dispose()
        ' These fonts and the StringFormat are created fresh on every call, so each call disposes
        ' its own.
        font.Dispose() : font1.Dispose() : font2.Dispose()

        ' In case we want to run the print job again right away,
        ' set our static variables back to default
        itemnum = 0
        ' Resetting both counters makes the next preview or print start at row 0 and page 1.
        pagenum = 0
    End Sub

    ''' <summary>
    ''' Form19 is kept centred horizontally over this form, with its top at this form's vertical
    ''' middle. With Top 100 and Height 400, Form19.Top is 300; with Width 800 and Form19.Width 300,
    ''' Form19.Left is Left + 250.
    ''' </summary>
    Private Sub Form16_LocationChanged(sender As Object, e As EventArgs) Handles MyBase.LocationChanged
        Form19.Top = Me.Top + Me.Height / 2
        Form19.Left = Me.Left + (Me.Width - Form19.Width) / 2
        Form19.TopMost = True
    End Sub

    ''' <summary>
    ''' Deleting needs a selection and a confirmation, and the dialog's default button is No. After
    ''' each removal, the total in Label7 is recomputed from the fourth column of every remaining
    ''' row.
    ''' </summary>
    Private Sub IzbrisiStavkuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzbrisiStavkuToolStripMenuItem.Click
        If ListView1.SelectedItems.Count > 0 Then
            If MsgBox("Da li ste sigurni da zelite da obrisete Stavku iz Liste Troskova za izradu Kuhinje?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then

                For Each item As ListViewItem In ListView1.SelectedItems
                    ListView1.Items.Remove(item)
                    Dim rez As Double = 0

                    For Each item1 As ListViewItem In ListView1.Items
                        ' The cell text is converted to Double implicitly, so every remaining row
                        ' needs a number in its fourth column. Rows of 100 and 250.5 give 350.5.
                        rez += item1.SubItems(3).Text

                    Next
                    Label7.Text = rez
                    ListView1.Focus()
                Next
                ' Label1 is reset to "0" after a confirmed delete, the opposite of the "1" set by
                ' a confirmed save.
                Label1.Text = "0"
            End If

        Else
            ' This branch runs only when nothing is selected.
            MsgBox("Nije moguce izvrsiti Brisanje Stavke.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Only the first selected row is copied into Form19's four text boxes. Button1 is shown and
    ''' Button2 is hidden, both in the same spot, so Form19 offers just one action.
    ''' </summary>
    Private Sub IzmeniStavkuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzmeniStavkuToolStripMenuItem.Click
        If ListView1.SelectedItems.Count > 0 Then
            Dim LV As ListViewItem = ListView1.SelectedItems(0)
            Form19.TextBox1.Text = LV.Text
            Form19.TextBox2.Text = LV.SubItems(1).Text
            Form19.TextBox3.Text = LV.SubItems(2).Text
            Form19.TextBox4.Text = LV.SubItems(3).Text
            Form19.Button2.Visible = False
            Form19.Button1.Visible = True
            Form19.Button1.Location = New Point(267, 108)
            Form19.Label2.Text = "Izmena Stavke"
            ' Form19 gets the same placement as in the LocationChanged handler.
            Form19.Top = Me.Top + Me.Height / 2
            Form19.Left = Me.Left + (Me.Width - Form19.Width) / 2
            Form19.TopMost = True
            ' Show is non-modal, so this handler returns immediately and any change is made from
            ' Form19.
            Form19.Show()


        Else
            MsgBox("Nije moguce izvrsiti Izmenu Stavke.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Adding is allowed only when the list already holds at least one row; otherwise a message is
    ''' shown. Form19's fields are cleared, and Button2 takes the shared spot in place of Button1.
    ''' </summary>
    Private Sub DodajStavkuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DodajStavkuToolStripMenuItem.Click
        If ListView1.Items.Count > 0 Then
            Form19.TextBox1.Text = ""
            Form19.TextBox2.Text = ""
            Form19.TextBox3.Text = ""
            Form19.TextBox4.Text = ""
            Form19.Button1.Visible = False
            Form19.Button2.Visible = True
            Form19.Button2.Location = New Point(267, 108)
            Form19.Label2.Text = "Nova Stavka"
            Form19.Top = Me.Top + Me.Height / 2
            Form19.Left = Me.Left + (Me.Width - Form19.Width) / 2
            Form19.TopMost = True
            Form19.Show()

        Else
            MsgBox("Nije moguce izvrsiti Dodavanje Stavke.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Each menu command forwards to the matching button handler, passing the menu's own sender and
    ''' event arguments.
    ''' </summary>
    Private Sub SacuvajToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles SacuvajToolStripMenuItem.Click
        Call Button5_Click(sender, e)
    End Sub

    Private Sub OtvoriToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles OtvoriToolStripMenuItem.Click
        Call Button6_Click(sender, e)
    End Sub

    Private Sub StampajToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles StampajToolStripMenuItem.Click
        Call Button4_Click(sender, e)
    End Sub

    Private Sub NoviProracunToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles NoviProracunToolStripMenuItem.Click
        Call Button3_Click(sender, e)
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub Panel10_Paint(sender As Object, e As PaintEventArgs) Handles Panel10.Paint

    End Sub

    ''' <summary>
    ''' The first tab shows the total label and Panel3, sets the control height to 375 and enables
    ''' the file and export commands on Form1. Any other tab hides them, uses height 407 and
    ''' disables those commands.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click
        If TabControl1.SelectedIndex = 0 Then
            Label7.Visible = True
            Panel3.Visible = True
            Label6.Text = "Okvirna Cena"
            TabControl1.Height = 375

            Form1.OtvoriToolStripMenuItem.Enabled = True
            Form1.SacuvajToolStripMenuItem1.Enabled = True
            Form1.StampajToolStripMenuItem1.Enabled = True
            Form1.NoviUnosToolStripMenuItem.Enabled = True
            Form1.SacuvajKaoscvToolStripMenuItem.Enabled = True
            Form1.OtvoriscvToolStripMenuItem.Enabled = True
            Form1.PrikaziPodatkeUExceluToolStripMenuItem.Enabled = True
        Else
            TabControl1.Height = 407
            Label6.Text = "Istrazite Cene"
            Panel3.Visible = False
            Label7.Visible = False

            Form1.OtvoriToolStripMenuItem.Enabled = False
            Form1.SacuvajToolStripMenuItem1.Enabled = False
            Form1.StampajToolStripMenuItem1.Enabled = False
            Form1.NoviUnosToolStripMenuItem.Enabled = False
            Form1.SacuvajKaoscvToolStripMenuItem.Enabled = False
            Form1.OtvoriscvToolStripMenuItem.Enabled = False
            Form1.PrikaziPodatkeUExceluToolStripMenuItem.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each link label opens its fixed web page by passing the address string to Process.Start,
    ''' which relies on shell execution to reach the default browser.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim targetURL As String = "https://crafter.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim targetURL As String = "https://darex.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Dim targetURL As String = "https://okov.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked
        Dim targetURL As String = "https://maxidom.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel5_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        Dim targetURL As String = "https://pinoles.com/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel6_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel6.LinkClicked
        Dim targetURL As String = "https://hoba.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel8_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel8.LinkClicked
        Dim targetURL As String = "https://green-line.co.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel4_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        Dim targetURL As String = "https://uradi-sam.rs/"
        Process.Start(targetURL)
    End Sub

    Private Sub LinkLabel9_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel9.LinkClicked
        Dim targetURL As String = "https://okovi.rs/"
        Process.Start(targetURL)
    End Sub

    ''' <summary>
    ''' Panel16 and Panel18 mark which of the two views is selected: the chosen one turns light gray
    ''' and the other white. Panel1 is centred in TabPage1 from its current width, so a TabPage1
    ''' width of 800 and a Panel1 width of 690 give Left 55.
    ''' </summary>
    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Panel16.BackColor = Color.LightGray
        Panel18.BackColor = Color.White
        Panel19.Visible = False

        Panel1.Left = TabPage1.Width / 2 - Panel1.Width / 2
        Panel1.Top = 55
        Panel1.Size = New Size(690, 276)
        Panel1.Visible = True
    End Sub

    ''' <summary>
    ''' This mirrors the PictureBox11 handler: Panel18 is marked, Panel1 is hidden, and Panel19 is
    ''' shown at a fixed size and top.
    ''' </summary>
    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        Panel18.BackColor = Color.LightGray
        Panel16.BackColor = Color.White
        Panel1.Visible = False

        Panel19.Left = TabPage1.Width / 2 - Panel1.Width / 2
        Panel19.Top = 40
        Panel19.Size = New Size(690, 307)
        Panel19.Visible = True
    End Sub

    ''' <summary>
    ''' Moving over any of Panel21 to Panel29 sets all nine labels back to black, whichever of them
    ''' had changed color.
    ''' </summary>
    Private Sub Panel21_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel21.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black

    End Sub

    ''' <summary>
    ''' Panel22 does the same reset of all nine labels as Panel21.
    ''' </summary>
    Private Sub Panel22_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel22.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Panel23 shares the same full reset, so the panels do not need to know which label was
    ''' colored.
    ''' </summary>
    Private Sub Panel23_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel23.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Panel24_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel24.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Panel25_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel25.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Panel26_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel26.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Panel27_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel27.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Panel28_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel28.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    Private Sub Panel29_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel29.MouseMove
        Label13.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label8.ForeColor = Color.Black
        Label9.ForeColor = Color.Black
        Label10.ForeColor = Color.Black
        Label11.ForeColor = Color.Black
        Label12.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Panel21 is marked light gray and the other eight panels white, so only one entry looks
    ''' selected. PictureBox13 and LinkLabel10 then show the image from PictureBox5 and the text
    ''' from LinkLabel4.
    ''' </summary>
    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        Panel21.BackColor = Color.LightGray
        Panel22.BackColor = Color.White
        Panel23.BackColor = Color.White
        Panel24.BackColor = Color.White
        Panel25.BackColor = Color.White
        Panel26.BackColor = Color.White
        Panel27.BackColor = Color.White
        Panel28.BackColor = Color.White
        Panel29.BackColor = Color.White

        PictureBox13.Image = PictureBox5.Image
        LinkLabel10.Text = LinkLabel4.Text

    End Sub
End Class
