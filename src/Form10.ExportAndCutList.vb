Partial Public Class Form10
    Private Sub ListView2_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles ListView2.ColumnClick
        ' Only the dimensions column reacts; if Label37 holds any other text, nothing changes.
        If e.Column = 1 Then
            ' Cycle the dimension units: cm -> dm -> m -> mm -> cm
            If Label37.Text = "cm/cm²" Then
                Label37.Text = "dm/dm²"
                ListView2.Columns(1).Text = "Dimenzije (dm/dm²)"
                ' The label is set first because UpdateColumn2Values reads it as the target unit
                ' and assumes the values are still in the unit before it in the cycle.
                UpdateColumn2Values()
            ElseIf Label37.Text = "dm/dm²" Then
                Label37.Text = "m/m²"
                ListView2.Columns(1).Text = "Dimenzije (m/m²)"
                UpdateColumn2Values()
            ElseIf Label37.Text = "m/m²" Then
                Label37.Text = "mm/mm²"
                ListView2.Columns(1).Text = "Dimenzije (mm/mm²)"
                UpdateColumn2Values()
            ElseIf Label37.Text = "mm/mm²" Then
                Label37.Text = "cm/cm²"
                ListView2.Columns(1).Text = "Dimenzije (cm/cm²)"
                UpdateColumn2Values()
            End If
        End If
    End Sub

    Private Sub UpdateColumn2Values()
        ' Any error in a row is skipped and the loop moves on, so that row keeps its old text.
        On Error Resume Next
        For i As Integer = 0 To ListView2.Items.Count - 1
            Dim item As ListViewItem = ListView2.Items(i)
            Dim value As Double
            ' Entries that don't parse as numbers are left as they are; parsing and ToString both
            ' use the current culture.
            If Double.TryParse(item.SubItems(1).Text, value) Then
                If Label37.Text = "dm/dm²" Then
                    ' Convert cm to dm
                    Dim dm_value As Double
                    ' Rows 3 to 5 hold areas, so their factor is the square of the length factor,
                    ' e.g. 250 cm becomes 25 dm while 12000 cm² becomes 120 dm².
                    If i < 3 Then
                        ' For first 3 items, divide by 10
                        dm_value = value / 10
                    ElseIf i >= 3 And i <= 5 Then
                        ' For next 3 items, divide by 100
                        dm_value = value / 100
                    Else
                        ' For remaining items, divide by 10
                        dm_value = value / 10
                    End If
                    item.SubItems(1).Text = dm_value.ToString()
                ElseIf Label37.Text = "m/m²" Then
                    ' Convert dm to m
                    Dim m_value As Double
                    If i < 3 Then
                        ' For first 3 items, divide by 10
                        m_value = value / 10
                    ElseIf i >= 3 And i <= 5 Then
                        ' For next 3 items, divide by 100
                        m_value = value / 100
                    Else
                        ' For remaining items, divide by 10
                        m_value = value / 10
                    End If
                    item.SubItems(1).Text = m_value.ToString()
                ElseIf Label37.Text = "mm/mm²" Then
                    ' Convert m to mm
                    Dim mm_value As Double
                    ' From m to mm a length grows 1000 times and an area 1000000 times, e.g. 0.8 m
                    ' becomes 800 mm and 0.5 m² becomes 500000 mm².
                    If i < 3 Then
                        ' For first 3 items, multiply by 1000
                        mm_value = value * 1000
                    ElseIf i >= 3 And i <= 5 Then
                        ' For next 3 items, multiply by 1000000
                        mm_value = value * 1000000
                    Else
                        ' For remaining items, multiply by 1000
                        mm_value = value * 1000
                    End If
                    item.SubItems(1).Text = mm_value.ToString()
                ElseIf Label37.Text = "cm/cm²" Then
                    ' Convert mm to cm
                    Dim cm_value As Double
                    If i < 3 Then
                        ' For first 3 items, divide by 10
                        cm_value = value / 10
                    ElseIf i >= 3 And i <= 5 Then
                        ' For next 3 items, divide by 100
                        cm_value = value / 100
                    Else
                        ' For remaining items, divide by 10
                        cm_value = value / 10
                    End If
                    item.SubItems(1).Text = cm_value.ToString()
                End If
            End If
        Next
    End Sub

    Private Sub ListView2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView2.SelectedIndexChanged

    End Sub

    Private Sub TabPage2_Click(sender As Object, e As EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Friend Shared Function EscapeCsv(ByVal value As String) As String
        ' Add quotes and escape delimiters if necessary
        If value.Contains(",") OrElse value.Contains("""") OrElse value.Contains(vbCrLf) Then
            ' Inner quotes are doubled before wrapping, so a"b becomes "a""b".
            value = value.Replace("""", """""")
            value = """" & value & """"
        End If
        Return value
    End Function

    ''' <summary>Writes a list as CSV: a line of the column headers, then one line a row.</summary>
    Friend Shared Sub WriteCsv(list As ListView, file As String)
        Using writer As New StreamWriter(file, False, System.Text.Encoding.UTF8)
            writer.WriteLine(String.Join(",", list.Columns.Cast(Of ColumnHeader)().Select(Function(c) EscapeCsv(c.Text))))
            For Each item As ListViewItem In list.Items
                writer.WriteLine(String.Join(",", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(c) EscapeCsv(c.Text))))
            Next
        End Using
    End Sub

    ''' <summary>Shows a list in a new Excel workbook: the column headers in row 1, the rows from row 2.</summary>
    Friend Shared Sub FillExcel(list As ListView)
        Dim oExcel As Object = CreateObject("Excel.Application")
        Dim oSheet As Object = oExcel.Workbooks.Add.Sheets(1)
        For i As Integer = 0 To list.Columns.Count - 1
            oSheet.Cells(1, i + 1).Value = list.Columns(i).Text
        Next
        For i As Integer = 0 To list.Items.Count - 1
            For j As Integer = 0 To list.Items(i).SubItems.Count - 1
                oSheet.Cells(i + 2, j + 1).Value = list.Items(i).SubItems(j).Text
            Next
        Next
        oExcel.Visible = True
    End Sub

    Private Sub SacuvajKaocsvToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SacuvajKaocsvToolStripMenuItem.Click
        ' Export runs only while this label on Form1 is hidden; otherwise the registration message
        ' is shown.
        If Not Form1.ToolStripLabel1.Visible Then

            If ListView1.Items.Count = 0 Then
                MsgBox("Krojna Lista Pojedinacnog Elementa je prazna! Nije moguce Sacuvati praznu Krojnu Listu.", MsgBoxStyle.Exclamation)
            Else

                ' Create a SaveFileDialog to choose where to save the file
                Dim saveFileDialog As New SaveFileDialog()
                saveFileDialog.Filter = "CSV Files|*.csv"
                saveFileDialog.Title = "Sačuvaj kao CSV fajl"
                saveFileDialog.FileName = "Krojna Lista Pojedinacno.csv" ' Default file name

                ' If the user clicked OK in the SaveFileDialog
                If saveFileDialog.ShowDialog() = DialogResult.OK Then

                    ' Save the ListView data to CSV
                    Using writer As New StreamWriter(saveFileDialog.FileName, False, System.Text.Encoding.UTF8)

                        ' Write the column headers
                        Dim headers As New List(Of String)
                        ' An existing file is overwritten, not appended, and Encoding.UTF8 starts
                        ' it with a byte-order mark.
                        For Each column As ColumnHeader In ListView1.Columns
                            headers.Add(EscapeCsv(column.Text))
                        Next
                        writer.WriteLine(String.Join(",", headers))

                        ' Write each row of data
                        For Each item As ListViewItem In ListView1.Items
                            Dim fields As New List(Of String)
                            fields.Add(EscapeCsv(item.Text)) ' Add the first column (Index 0)
                            ' Fields follow each item's own sub-items, so a row can have more or
                            ' fewer fields than there are headers.
                            For i As Integer = 1 To item.SubItems.Count - 1
                                fields.Add(EscapeCsv(item.SubItems(i).Text)) ' Add the other columns
                            Next
                            writer.WriteLine(String.Join(",", fields))
                        Next

                    End Using

                    MessageBox.Show("Krojna Lista Pojedinacnog Elementa je uspesno sacuvana kao CSV fajl.", "DraveTia Software",
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Else

            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)

        End If
    End Sub

    Private Sub PrikaziPodatkeUExceluToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrikaziPodatkeUExceluToolStripMenuItem.Click

        ' There is no empty check here, so an empty list gives a sheet with only the header row.
        If Not Form1.ToolStripLabel1.Visible Then


            Dim oExcel As Object
            Dim oBook As Object
            Dim oSheet As Object
            'Start a new workbook in Excel.
            oExcel = CreateObject("Excel.Application")
            ' These are late-bound COM calls; Excel stays hidden while it is filled and is left
            ' open for the user, not closed here.
            oBook = oExcel.Workbooks.Add

            'Add data to cells of the first worksheet in the new workbook.
            oSheet = oBook.Sheets(1)

            'Copy the column headers from the ListView to the Excel sheet.
            For i As Integer = 0 To ListView1.Columns.Count - 1
                ' Excel cells are 1-based and row 1 holds the headers, so data starts at row 2.
                oSheet.Cells(1, i + 1).Value = ListView1.Columns(i).Text
            Next

            'Copy the data from the ListView to the Excel sheet.
            For i As Integer = 0 To ListView1.Items.Count - 1
                For j As Integer = 0 To ListView1.Items(i).SubItems.Count - 1
                    ' j starts at 0 because SubItems(0) is the item's own text.
                    oSheet.Cells(i + 2, j + 1).Value = ListView1.Items(i).SubItems(j).Text
                Next
            Next

            'Make Excel visible.
            oExcel.Visible = True

        Else

            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)

        End If
    End Sub

    ''' <summary>
    ''' Saves the cut list as a .klf file, one row a line with its 10 cells joined by "|", the format
    ''' Form1's "Dodaj Krojnu Listu" reads. The dialog opens in the project folder (Form7.TextBox11).
    ''' </summary>
    Public Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If ListView1.Items.Count = 0 Then
            MsgBox("Krojna Lista Pojedinacnog Elementa je prazna! Nije moguce Sacuvati praznu Krojnu Listu.", MsgBoxStyle.Exclamation)
        Else
            Dim saveFileDialog As New SaveFileDialog()
            saveFileDialog.Filter = "KL fajl (*.klf)|*.klf"
            saveFileDialog.FileName = "Krojna Lista Pojedinacno"
            saveFileDialog.InitialDirectory = Form7.TextBox11.Text
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                Using objWriter As New StreamWriter(saveFileDialog.FileName)
                    For Each item As ListViewItem In ListView1.Items
                        objWriter.WriteLine(String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text)))
                    Next
                End Using
            End If
        End If
    End Sub

    ''' <summary>
    ''' Prints through a preview dialog only while Form1.ToolStripLabel1 is hidden, as Form16 does.
    ''' </summary>
    Public Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Form1.ToolStripLabel1.Visible = False Then
            Me.PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            Me.PrintPreviewDialog1.Document = Me.PrintDocument1
            PrintDocument1.DefaultPageSettings.Landscape = False
            Me.PrintPreviewDialog1.PrintPreviewControl.Columns = 1
            Me.PrintPreviewDialog1.PrintPreviewControl.Rows = 2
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

    Public Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' DefaultButton2 makes No the default, so pressing Enter does not wipe the list.
        Dim s As MsgBoxResult = MsgBox("Da li ste sigurni da zelite da krenete ispocetka?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
        If s = MsgBoxResult.Yes Then
            ListView1.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Ends the decor step and fills ListView1 with the element's parts, one row a part: "a x b" in
    ''' cm rounded to 0.1, count, material, decor, then the edge band counts (long side 0,4, 2/22,
    ''' 2/42, short side 0,4, 2/22, 2/42). A front is its opening less a 0.3 gap and 2 x kant both
    ''' ways; a front equal to the one before it (doors side by side) adds to that row's count.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Panel15.Visible = False : Panel5.Visible = True : Label1.Text = "Unesite dimenzije Kuhinjskog Elementa" : ListView1.Items.Clear()
        Dim W As Double = Val(TextBox1.Text) : Dim H As Double = Val(TextBox2.Text) : Dim D As Double = Val(TextBox3.Text) : Dim P As Double = Val(TextBox4.Text) : Dim t As Double = Val(ComboBox1.Text) : Dim r As Double = Val(ComboBox2.Text) : Dim k As Double = Val(kant.Text)
        ' Tall elements have the 451 px picture (as in Button4_Click), wall elements no worktop (ComboBox2 "0"); the hood and the dishwasher get only fronts.
        Dim visoki As Boolean = PictureBox1.Height = 451 : Dim viseci As Boolean = Not visoki And ComboBox2.Text = "0" : Dim samoFront As Boolean = Label11.Text = "Visina Aspiratora (cm)" Or Label2.Text = "Sirina Sudomasine (cm)"
        ' Carcass height (a tall element has no worktop); the lower part of a wall element (TextBox4) is the opening of its lower doors.
        Dim Hk As Double = If(viseci, H, H - P - If(visoki, 0, r)) : Dim donji As Double = If(viseci, P, 0)
        ' Edge band cells 4 to 9: carcass "1|||||" (one long edge 0,4), fronts "|2|||2|" (all round 2/22), back none.
        Dim zadnji As String = ""
        Dim red = Sub(a As Double, b As Double, kom As Integer, materijal As String, dezen As String, kantovi As String, spoji As Boolean)
                      Dim mera As String = Math.Round(a, 1) & " x " & Math.Round(b, 1)
                      If spoji And mera & "|" & materijal & "|" & dezen = zadnji Then
                          ListView1.Items(ListView1.Items.Count - 1).SubItems(1).Text = Val(ListView1.Items(ListView1.Items.Count - 1).SubItems(1).Text) + kom
                      Else
                          ListView1.Items.Add(New ListViewItem((mera & "|" & kom & "|" & materijal & "|" & dezen & "|" & kantovi).Split("|"c)))
                      End If
                      zadnji = If(spoji, mera & "|" & materijal & "|" & dezen, "")
                  End Sub
        ' A front takes the decor of its Panel15 field, or TextBox10 when that is empty; an opening without height gives none.
        Dim front = Sub(visina As Double, sirina As Double, polje As TextBox)
                        Dim dezen As String = If(polje.Text = "", TextBox10.Text, polje.Text)
                        If visina > 0 Then red(visina - 0.3 - 2 * k, sirina - 0.3 - 2 * k, 1, If(dezen = "MDF", "MDF", "Iverica"), dezen, "|2|||2|", True)
                    End Sub
        ' Doors take TextBox11..13 one per door, or one per section of a tall element.
        Dim vrataPolja() As TextBox = {TextBox11, TextBox12, TextBox13} : Dim j As Integer = 0
        Dim vrata = Sub(visina As Double, n As Integer, sirina As Double, poDelu As Boolean)
                        For v As Integer = 1 To n
                            front(visina, sirina / n, vrataPolja(Math.Min(j, 2))) : If Not poDelu Then j = j + 1
                        Next
                        If poDelu And n > 0 Then j = j + 1
                    End Sub

        If Not samoFront Then
            ' Bok: the two sides, carcass height by depth.
            red(Hk, D, 2, "Iverica", TextBox10.Text, "1|||||", False)
            ' Dno: the bottom between the sides.
            red(W - 2 * t, D, 1, "Iverica", TextBox10.Text, "1|||||", False)
            ' Vezna: the two rails of a base or tall element.
            If Not viseci Then red(W - 2 * t, 10, 2, "Iverica", TextBox10.Text, "1|||||", False)
            ' Plafon: the top of a wall element.
            If viseci Then red(W - 2 * t, D, 1, "Iverica", TextBox10.Text, "1|||||", False)
            ' Polica: as many shelves as ComboBox4 says, for a tall element ComboBox10 and ComboBox11 (lower and upper part).
            Dim police As Double = If(visoki, Val(ComboBox10.Text) + Val(ComboBox11.Text), Val(ComboBox4.Text))
            If police > 0 Then red(W - 2 * t, D - 2, police, "Iverica", TextBox10.Text, "1|||||", False)
            ' Ledja: the hardboard back, without decor or edge.
            red(Hk - 0.5, W - 0.5, 1, "Lesonit", "", "|||||", False)
        End If
        ' Fioka: one front per drawer of ComboBox6, as high as TextBox5..8 and as wide as the element, decor TextBox14..17; two drawers with two doors ("Fioka Leva"/"Fioka Desna") sit side by side at TextBox5, each half the width.
        Dim fioke() As TextBox = {TextBox5, TextBox6, TextBox7, TextBox8} : Dim fiokePolja() As TextBox = {TextBox14, TextBox15, TextBox16, TextBox17} : Dim ukupno As Double = 0
        Dim uz As Integer = If(ComboBox3.Text = "2" And ComboBox6.Text = "2", 2, 1)
        For i As Integer = 0 To Math.Min(Val(ComboBox6.Text), 4) - 1
            front(Val(fioke(i \ uz).Text), W / uz, fiokePolja(i)) : If i Mod uz = 0 Then ukupno = ukupno + Val(fioke(i \ uz).Text)
        Next
        If visoki Then
            ' Vrata of a tall element, from the floor up: TextBox20 and TextBox21, then the rest above TextBox22 (the microwave niche), with ComboBox12's counts; a section without doors is an appliance niche.
            Dim broj() As String = (ComboBox12.Text & "/0/0").Split("/"c)
            vrata(Val(TextBox20.Text), Val(broj(0)), W, True) : vrata(Val(TextBox21.Text), Val(broj(1)), W, True) : vrata(Hk - Val(TextBox20.Text) - Val(TextBox21.Text) - Val(TextBox22.Text), Val(broj(2)), W, True)
        ElseIf ComboBox3.Text.Contains("A") Then
            ' Vrata of a corner element: door A as wide as A (TextBox1), door B as wide as the return B (TextBox19).
            vrata(Hk - donji - ukupno, 1, W, False) : If ComboBox3.Text.Contains("B") Then vrata(Hk - donji - ukupno, 1, Val(TextBox19.Text), False)
        Else
            ' Vrata: the doors of ComboBox3 side by side in the height left above the drawers (and above a wall element's lower part); after "/" the lower doors.
            Dim broj() As String = (ComboBox3.Text & "/0").Split("/"c)
            vrata(Hk - donji - ukupno, Val(broj(0)), W, False) : vrata(donji, Val(broj(1)), W, False)
        End If
    End Sub

End Class
