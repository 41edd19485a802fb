Public Class Form8

    ' The column the list was last sorted by and in which order; a second click on it reverses.
    Private sortColumn As Integer = -1
    Private sortOrder As SortOrder = SortOrder.Ascending

    Private Sub Form8_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Label1 holds "1" when the list is saved and "0" after it changed, as in Form16.
        If Label1.Text = "0" Then
            If MsgBox("Krojna Lista nije sacuvana. Da li zelite da sacuvate Krojnu Listu?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                SacuvajKrojnuListu(sender, e)
            End If
        End If
        ' The Krojna Lista items act on this form, so they are off while it is closed.
        Form1.OtvoriToolStripMenuItem2.Enabled = False
        Form1.SacuvajToolStripMenuItem.Enabled = False
        Form1.StampajToolStripMenuItem.Enabled = False
        Form1.PrikaziPodatkeKaocsvToolStripMenuItem.Enabled = False
        Form1.OtvoriscvToolStripMenuItem1.Enabled = False
        Form1.SacuvajKaoscvToolStripMenuItem1.Enabled = False
        Form1.DodajKrojnuListuToolStripMenuItem.Enabled = False
        Form1.ObrisiToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Replaces the list with the rows of a .klf file, one row a line, fields joined by "|".
    ''' </summary>
    Public Sub OtvoriKrojnuListu(sender As Object, e As EventArgs)
        OpenFileDialog1.Filter = "KL fajl (*.klf)|*.klf"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ListView1.Items.Clear()
            For Each line As String In System.IO.File.ReadAllLines(OpenFileDialog1.FileName)
                ListView1.Items.Add(New ListViewItem(line.Split("|"c)))
            Next
            ' The list now matches the file, so there is nothing to save.
            Label1.Text = "1"
        End If
    End Sub

    ''' <summary>
    ''' Saves the list as a .klf file in the form "Dodaj Krojnu Listu" and OtvoriKrojnuListu read.
    ''' </summary>
    Public Sub SacuvajKrojnuListu(sender As Object, e As EventArgs)
        SaveFileDialog1.Filter = "KL fajl (*.klf)|*.klf"
        SaveFileDialog1.FileName = "Krojna Lista"
        SaveFileDialog1.InitialDirectory = Form7.TextBox11.Text
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Label1.Text = "1"
            Using objWriter As New System.IO.StreamWriter(SaveFileDialog1.FileName)
                For Each item As ListViewItem In ListView1.Items
                    ' A full row has the 10 columns; a shorter row writes only the fields it has.
                    objWriter.WriteLine(String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
                Next
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Prints the list through the preview, only while Form1.ToolStripLabel1 is hidden.
    ''' </summary>
    Public Sub StampajKrojnuListu(sender As Object, e As EventArgs)
        If Form1.ToolStripLabel1.Visible = False Then
            Me.PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            Me.PrintPreviewDialog1.Document = Me.PrintDocument1
            ' The 10 columns fit across the page only in landscape.
            PrintDocument1.DefaultPageSettings.Landscape = True
            Me.PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
            Me.PrintPreviewDialog1.ShowDialog()
        Else
            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        If ListView1.View = View.Details Then
            PrintDetails(e)
        End If
    End Sub

    Private Sub PrintDetails(ByRef e As System.Drawing.Printing.PrintPageEventArgs)
        ' Static locals survive between the pages of one print job: itemnum is the first row still
        ' to print, pagenum the pages started. Both go back to 0 after the last page.
        Static itemnum As Integer = 0
        Static pagenum As Integer = 0
        Dim font As New Font("Arial", 12)
        Dim font2 As New Font("Arial", 8)
        Dim itemheight As Integer = ListView1.Font.Height + 10
        Dim itembounds As Rectangle
        Dim sf As New StringFormat()
        sf.FormatFlags = StringFormatFlags.NoWrap
        sf.Trimming = StringTrimming.EllipsisCharacter
        sf.LineAlignment = StringAlignment.Center

        pagenum += 1
        e.Graphics.DrawString("DraveTia Software", font, Brushes.Black, 38, e.PageBounds.Top + 20)
        e.Graphics.DrawString("Krojna Lista Kuhinje", font, Brushes.Black, 38, e.PageBounds.Top + 40)
        e.Graphics.DrawString("Kupac:   " + Form7.TextBox12.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 60)
        e.Graphics.DrawString("Adresa:  " + Form7.TextBox13.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 72)
        e.Graphics.DrawString("Kontakt: " + Form7.TextBox14.Text, font2, Brushes.Black, 40, e.PageBounds.Top + 85)
        e.Graphics.DrawString(pagenum, ListView1.Font, Brushes.Black, e.PageBounds.Width / 2, e.PageBounds.Bottom - ListView1.Font.Height * 2)

        ' The column headers on grey, then as many rows as fit above the bottom margin.
        itembounds = New Rectangle(e.MarginBounds.X - 60, e.MarginBounds.Y, 0, itemheight)
        For i As Integer = 0 To ListView1.Columns.Count - 1
            itembounds.Width = ListView1.Columns(i).Width
            e.Graphics.FillRectangle(Brushes.LightGray, itembounds)
            e.Graphics.DrawRectangle(Pens.DarkGray, itembounds)
            e.Graphics.DrawString(ListView1.Columns(i).Text, ListView1.Font, Brushes.Black, itembounds, sf)
            itembounds.X += itembounds.Width
        Next
        itembounds.Y += itemheight
        Do While itemnum < ListView1.Items.Count
            If itembounds.Bottom + itemheight > e.MarginBounds.Bottom Then
                e.HasMorePages = True
                Exit Do
            End If
            itembounds.X = e.MarginBounds.X - 60
            For i As Integer = 0 To ListView1.Columns.Count - 1
                itembounds.Width = ListView1.Columns(i).Width
                e.Graphics.DrawRectangle(Pens.DarkGray, itembounds)
                If i < ListView1.Items(itemnum).SubItems.Count Then
                    e.Graphics.DrawString(ListView1.Items(itemnum).SubItems(i).Text, ListView1.Font, Brushes.Black, itembounds, sf)
                End If
                itembounds.X += itembounds.Width
            Next
            itembounds.Y += itemheight
            itemnum += 1
        Loop
        sf.Dispose()
        font.Dispose() : font2.Dispose()
        If Not e.HasMorePages Then
            itemnum = 0
            pagenum = 0
        End If
    End Sub

    Public Sub ObrisiKrojnuListu(sender As Object, e As EventArgs)
        If MsgBox("Da li ste sigurni da zelite da obrisete Krojnu Listu?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            ListView1.Items.Clear()
            Label1.Text = "0"
        End If
    End Sub

    Private Sub ListView1_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles ListView1.ColumnClick
        If e.Column = sortColumn And sortOrder = SortOrder.Ascending Then
            sortOrder = SortOrder.Descending
        Else
            sortOrder = SortOrder.Ascending
        End If
        sortColumn = e.Column
        ListView1.ListViewItemSorter = New Sortiraj(e.Column, sortOrder)
        ListView1.Sort()
    End Sub

    Public Sub Button5_Click_1(sender As Object, e As EventArgs)
        ' Export runs only while this label on Form1 is hidden, as in Form10.
        If Not Form1.ToolStripLabel1.Visible Then

            If ListView1.Items.Count = 0 Then
                MsgBox("Krojna Lista je prazna! Nije moguce Sacuvati praznu Krojnu Listu.", MsgBoxStyle.Exclamation)
            Else

                Dim saveFileDialog As New SaveFileDialog()
                saveFileDialog.Filter = "CSV Files|*.csv"
                saveFileDialog.Title = "Sačuvaj kao CSV fajl"
                saveFileDialog.FileName = "Krojna Lista.csv" ' Default file name

                If saveFileDialog.ShowDialog() = DialogResult.OK Then
                    Form10.WriteCsv(ListView1, saveFileDialog.FileName)
                    MessageBox.Show("Krojna Lista je uspesno sacuvana kao CSV fajl.", "DraveTia Software",
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Else

            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)

        End If
    End Sub

    ''' <summary>
    ''' Reads back a CSV file written by Button5_Click_1: the header line is skipped and each
    ''' further line, with its quoted fields, replaces the list's rows.
    ''' </summary>
    Public Sub Button7_Click(sender As Object, e As EventArgs)
        If Not Form1.ToolStripLabel1.Visible Then
            OpenFileDialog1.Filter = "CSV Files|*.csv"
            OpenFileDialog1.FileName = ""
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                ListView1.Items.Clear()
                Using parser As New FileIO.TextFieldParser(OpenFileDialog1.FileName, System.Text.Encoding.UTF8)
                    parser.SetDelimiters(",")
                    parser.HasFieldsEnclosedInQuotes = True
                    parser.TrimWhiteSpace = False
                    parser.ReadFields()
                    Do While Not parser.EndOfData
                        ListView1.Items.Add(New ListViewItem(parser.ReadFields()))
                    Loop
                End Using
                ' The list did not come from a .klf file, so it counts as changed.
                Label1.Text = "0"
            End If
        Else
            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Public Sub Button8_Click(sender As Object, e As EventArgs)
        If Not Form1.ToolStripLabel1.Visible Then
            Form10.FillExcel(ListView1)
        Else

            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)

        End If
    End Sub

End Class
