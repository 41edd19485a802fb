Imports System.Data.OleDb
Imports System.Text
Imports System.IO

Partial Public Class Form10
    Inherits System.Windows.Forms.Form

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

    Private Function EscapeCsv(ByVal value As String) As String
        ' Add quotes and escape delimiters if necessary
        If value.Contains(",") OrElse value.Contains("""") OrElse value.Contains(vbCrLf) Then
            ' Inner quotes are doubled before wrapping, so a"b becomes "a""b".
            value = value.Replace("""", """""")
            value = """" & value & """"
        End If
        Return value
    End Function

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

    Public Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub Button3_Click(sender As Object, e As EventArgs)

    End Sub

    Public Sub Button7_Click(sender As Object, e As EventArgs)

    End Sub

End Class
