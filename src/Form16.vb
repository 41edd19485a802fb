' Form that keeps a kitchen cost estimate in ListView1, one row per item with name, quantity,
' price and total columns, and shows the sum of the totals in Label7. Rows come from a
' Troskovi.klf file in the folder named by Form7.TextBox11 at load time or from a user-picked .klf
' file, or they are seeded as eighteen fixed rows of zeros. Label1.Text acts as a flag: Load sets
' it to "1", and both the reset and the file-open set it to "0", which decides whether closing
' asks about saving. CSV export and the Excel view are handed to Form10 and run only while
' Form1.ToolStripLabel1 is hidden. A side panel of shop labels copies the clicked shop's picture
' and link into a shared preview.
Partial Public Class Form16
    ''' <summary>
    ''' Container of the shop panels; Label4_Click types every child as a Panel when whitening them,
    ''' so any other kind of control added here would make that loop throw.
    ''' </summary>
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel29 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel28 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel27 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel26 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel25 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shared preview link; Label4_Click fills its text from the clicked shop's link, and
    ''' LinkLabel10_LinkClicked starts that text as a process.
    ''' </summary>
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Menu entry wired to Button2_Click, so it goes through the same Form1.ToolStripLabel1 check
    ''' as the button.
    ''' </summary>
    Friend WithEvents PrikaziPodatkeUExceluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Menu entry wired to Button1_Click, sharing its empty-list check and the
    ''' Form1.ToolStripLabel1 check.
    ''' </summary>
    Friend WithEvents SacuvajKaoscvToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Form19 is closed on every path, and no branch sets e.Cancel, so the form always closes. In
    ''' every branch the same seven Form1 menu items end up disabled; the branches differ only in
    ''' whether the user is asked about saving first.
    ''' </summary>
    Private Sub Form16_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Form19.Close()
        ' "1" is the value Load writes; only Button3_Click and Button6_Click change it to "0". So
        ' the save prompt appears only after the list was reset or opened from a file during this
        ' session.
        If Label1.Text = "1" Then
            Form1.OtvoriToolStripMenuItem.Enabled = False
            Form1.SacuvajToolStripMenuItem1.Enabled = False
            Form1.StampajToolStripMenuItem1.Enabled = False
            Form1.NoviUnosToolStripMenuItem.Enabled = False
            Form1.SacuvajKaoscvToolStripMenuItem.Enabled = False
            Form1.OtvoriscvToolStripMenuItem.Enabled = False
            Form1.PrikaziPodatkeUExceluToolStripMenuItem.Enabled = False
            Form19.Close()
        Else
            Dim s As Integer
            ' DefaultButton2 makes No the default, so pressing Enter closes without saving.
            s = MsgBox("Okvirni Troskovi izrade kuhinje nisu sacuvani. Da li zelite da sacuvate proracun Troskova?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            If s = MsgBoxResult.Yes Then
                ' Button5_Click gets the closing event's sender and args, and it runs before the
                ' Form1 menu items are disabled.
                Button5_Click(sender, e)
                Form1.OtvoriToolStripMenuItem.Enabled = False
                Form1.SacuvajToolStripMenuItem1.Enabled = False
                Form1.StampajToolStripMenuItem1.Enabled = False
                Form1.NoviUnosToolStripMenuItem.Enabled = False
                Form1.SacuvajKaoscvToolStripMenuItem.Enabled = False
                Form1.OtvoriscvToolStripMenuItem.Enabled = False
                Form1.PrikaziPodatkeUExceluToolStripMenuItem.Enabled = False
                Form19.Close()
            Else
                Form1.OtvoriToolStripMenuItem.Enabled = False
                Form1.SacuvajToolStripMenuItem1.Enabled = False
                Form1.StampajToolStripMenuItem1.Enabled = False
                Form1.NoviUnosToolStripMenuItem.Enabled = False
                Form1.SacuvajKaoscvToolStripMenuItem.Enabled = False
                Form1.OtvoriscvToolStripMenuItem.Enabled = False
                Form1.PrikaziPodatkeUExceluToolStripMenuItem.Enabled = False
                Form19.Close()
            End If
        End If
    End Sub

    Private Sub Form16_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without this Image clear Button4 keeps its image while Form1.ToolStripLabel1 is visible,
        ' which is the same state that blocks export in Button1_Click and Button2_Click.
        If Form1.ToolStripLabel1.Visible = False Then
            Button4.Image = Nothing
        End If
        Label1.Text = "1"
        ' Centres Panel1 horizontally in the tab page. With a tab 800 wide and a panel 300 wide,
        ' 400 - 150 gives Left = 250; the Double result is converted to Integer on assignment.
        Panel1.Left = TabPage1.Width / 2 - Panel1.Width / 2

        'ucitavanje proracuna u listview
        If System.IO.File.Exists(Form7.TextBox11.Text & "\Troskovi.klf") Then
            Dim lines As String()
            ' The whole file is read at once, so an unreadable file raises here before the list is
            ' cleared.
            lines = System.IO.File.ReadAllLines(Form7.TextBox11.Text & "\Troskovi.klf")
            Dim line As String
            Dim fields() As String
            ListView1.Items.Clear()
            For Each line In lines
                Dim separators As Char() = {"|"c}
                ' Each line needs at least four '|'-separated fields (name, quantity, price,
                ' total). Fields past the fourth are ignored. An empty line or one with fewer
                ' fields is skipped.
                fields = line.Split(separators)
                If fields.Length < 4 Then Continue For
                Dim lvItem As New ListViewItem(fields(0))
                lvItem.SubItems.Add(fields(1))
                lvItem.SubItems.Add(fields(2))
                lvItem.SubItems.Add(fields(3))
                ListView1.Items.Add(lvItem)
            Next

            ' The last row that parsed into four fields is dropped before summing, whatever it
            ' contains. Example: rows with totals 100, 250, 50 and a final row 400 leave three
            ' rows, and Label7 shows 400.
            If ListView1.Items.Count > 0 Then
                ListView1.Items.RemoveAt(ListView1.Items.Count - 1)
                Dim total As Double = 0
                For Each item As ListViewItem In ListView1.Items
                    ' The total column's text is converted to Double implicitly under the current
                    ' culture, so text that does not parse throws here.
                    total += item.SubItems(3).Text
                Next
                Label7.Text = total
                ListView1.Focus()
            End If
        Else
            ' Seeding runs only when no Troskovi.klf exists and the list is still empty. Label7 is
            ' not set on this path, so it keeps whatever value the designer gave it.
            If ListView1.Items.Count = 0 Then
                Dim lvItem As New ListViewItem("Povrsina")
                lvItem.SubItems.Add("0")
                lvItem.SubItems.Add("0")
                lvItem.SubItems.Add("0")
                ListView1.Items.Add(lvItem)
                Dim lvItem1 As New ListViewItem("Povrsina MDF")
                lvItem1.SubItems.Add("0")
                lvItem1.SubItems.Add("0")
                lvItem1.SubItems.Add("0")
                ListView1.Items.Add(lvItem1)
                Dim lvItem2 As New ListViewItem("Lesonit")
                lvItem2.SubItems.Add("0")
                lvItem2.SubItems.Add("0")
                lvItem2.SubItems.Add("0")
                ListView1.Items.Add(lvItem2)
                Dim lvItem3 As New ListViewItem("Duzina Kanta 0,4")
                lvItem3.SubItems.Add("0")
                lvItem3.SubItems.Add("0")
                lvItem3.SubItems.Add("0")
                ListView1.Items.Add(lvItem3)
                Dim lvItem4 As New ListViewItem("Duzina Kanta 2/22")
                lvItem4.SubItems.Add("0")
                lvItem4.SubItems.Add("0")
                lvItem4.SubItems.Add("0")
                ListView1.Items.Add(lvItem4)
                Dim lvItem5 As New ListViewItem("Duzina Kanta 2/42")
                lvItem5.SubItems.Add("0")
                lvItem5.SubItems.Add("0")
                lvItem5.SubItems.Add("0")
                ListView1.Items.Add(lvItem5)
                Dim lvItem6 As New ListViewItem("Radna Ploca")
                lvItem6.SubItems.Add("0")
                lvItem6.SubItems.Add("0")
                lvItem6.SubItems.Add("0")
                ListView1.Items.Add(lvItem6)
                Dim lvItem7 As New ListViewItem("Nozice")
                lvItem7.SubItems.Add("0")
                lvItem7.SubItems.Add("0")
                lvItem7.SubItems.Add("0")
                ListView1.Items.Add(lvItem7)
                Dim lvItem8 As New ListViewItem("Sarke")
                lvItem8.SubItems.Add("0")
                lvItem8.SubItems.Add("0")
                lvItem8.SubItems.Add("0")
                ListView1.Items.Add(lvItem8)
                Dim lvItem9 As New ListViewItem("Rucice")
                lvItem9.SubItems.Add("0")
                lvItem9.SubItems.Add("0")
                lvItem9.SubItems.Add("0")
                ListView1.Items.Add(lvItem9)
                Dim lvItem10 As New ListViewItem("Klizaci Klasicni")
                lvItem10.SubItems.Add("0")
                lvItem10.SubItems.Add("0")
                lvItem10.SubItems.Add("0")
                ListView1.Items.Add(lvItem10)
                Dim lvItem11 As New ListViewItem("Klizaci Teleskop")
                lvItem11.SubItems.Add("0")
                lvItem11.SubItems.Add("0")
                lvItem11.SubItems.Add("0")
                ListView1.Items.Add(lvItem11)
                Dim lvItem12 As New ListViewItem("Usporivaci")
                lvItem12.SubItems.Add("0")
                lvItem12.SubItems.Add("0")
                lvItem12.SubItems.Add("0")
                ListView1.Items.Add(lvItem12)
                Dim lvItem13 As New ListViewItem("Nosaci")
                lvItem13.SubItems.Add("0")
                lvItem13.SubItems.Add("0")
                lvItem13.SubItems.Add("0")
                ListView1.Items.Add(lvItem13)
                Dim lvItem14 As New ListViewItem("Tiplovi")
                lvItem14.SubItems.Add("0")
                lvItem14.SubItems.Add("0")
                lvItem14.SubItems.Add("0")
                ListView1.Items.Add(lvItem14)
                Dim lvItem15 As New ListViewItem("Srafovi")
                lvItem15.SubItems.Add("0")
                lvItem15.SubItems.Add("0")
                lvItem15.SubItems.Add("0")
                ListView1.Items.Add(lvItem15)
                Dim lvItem16 As New ListViewItem("Farbanje MDF-a")
                lvItem16.SubItems.Add("0")
                lvItem16.SubItems.Add("0")
                lvItem16.SubItems.Add("0")
                ListView1.Items.Add(lvItem16)
                ' Rad Majstora is the only seeded row whose quantity starts at 1 rather than 0;
                ' Button3_Click seeds the same eighteen rows in the same order.
                Dim lvItem17 As New ListViewItem("Rad Majstora")
                lvItem17.SubItems.Add("1")
                lvItem17.SubItems.Add("0")
                lvItem17.SubItems.Add("0")
                ListView1.Items.Add(lvItem17)
            End If
        End If
    End Sub

    Private Sub ListView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick
        ' A double-click edits the row through the same handler as the context menu's edit entry.
        IzmeniStavkuToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub ListView1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDown
        ' The context menu is enabled only when the press is a right click, so its items cannot
        ' run after a left or middle click.
        If e.Button = MouseButtons.Right Then
            ContextMenuStrip1.Enabled = True
        Else
            ContextMenuStrip1.Enabled = False
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Resets the estimate after confirmation (No is the default button). It clears the list, sets
    ''' Label1 to "0" so that closing will ask about saving, reseeds the eighteen zero rows and sets
    ''' Label7 to "0".
    ''' </summary>
    Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim s As MsgBoxResult = MsgBox("Da li ste sigurni da zelite da krenete ispocetka?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
        If s = MsgBoxResult.Yes Then
            ListView1.Items.Clear()
            Label1.Text = "0"
            Dim lvItem As New ListViewItem("Povrsina")
            lvItem.SubItems.Add("0")
            lvItem.SubItems.Add("0")
            lvItem.SubItems.Add("0")
            ListView1.Items.Add(lvItem)
            Dim lvItem1 As New ListViewItem("Povrsina MDF")
            lvItem1.SubItems.Add("0")
            lvItem1.SubItems.Add("0")
            lvItem1.SubItems.Add("0")
            ListView1.Items.Add(lvItem1)
            Dim lvItem2 As New ListViewItem("Lesonit")
            lvItem2.SubItems.Add("0")
            lvItem2.SubItems.Add("0")
            lvItem2.SubItems.Add("0")
            ListView1.Items.Add(lvItem2)
            Dim lvItem3 As New ListViewItem("Duzina Kanta 0,4")
            lvItem3.SubItems.Add("0")
            lvItem3.SubItems.Add("0")
            lvItem3.SubItems.Add("0")
            ListView1.Items.Add(lvItem3)
            Dim lvItem4 As New ListViewItem("Duzina Kanta 2/22")
            lvItem4.SubItems.Add("0")
            lvItem4.SubItems.Add("0")
            lvItem4.SubItems.Add("0")
            ListView1.Items.Add(lvItem4)
            Dim lvItem5 As New ListViewItem("Duzina Kanta 2/42")
            lvItem5.SubItems.Add("0")
            lvItem5.SubItems.Add("0")
            lvItem5.SubItems.Add("0")
            ListView1.Items.Add(lvItem5)
            Dim lvItem6 As New ListViewItem("Radna Ploca")
            lvItem6.SubItems.Add("0")
            lvItem6.SubItems.Add("0")
            lvItem6.SubItems.Add("0")
            ListView1.Items.Add(lvItem6)
            Dim lvItem7 As New ListViewItem("Nozice")
            lvItem7.SubItems.Add("0")
            lvItem7.SubItems.Add("0")
            lvItem7.SubItems.Add("0")
            ListView1.Items.Add(lvItem7)
            Dim lvItem8 As New ListViewItem("Sarke")
            lvItem8.SubItems.Add("0")
            lvItem8.SubItems.Add("0")
            lvItem8.SubItems.Add("0")
            ListView1.Items.Add(lvItem8)
            Dim lvItem9 As New ListViewItem("Rucice")
            lvItem9.SubItems.Add("0")
            lvItem9.SubItems.Add("0")
            lvItem9.SubItems.Add("0")
            ListView1.Items.Add(lvItem9)
            Dim lvItem10 As New ListViewItem("Klizaci Klasicni")
            lvItem10.SubItems.Add("0")
            lvItem10.SubItems.Add("0")
            lvItem10.SubItems.Add("0")
            ListView1.Items.Add(lvItem10)
            Dim lvItem11 As New ListViewItem("Klizaci Teleskop")
            lvItem11.SubItems.Add("0")
            lvItem11.SubItems.Add("0")
            lvItem11.SubItems.Add("0")
            ListView1.Items.Add(lvItem11)
            Dim lvItem12 As New ListViewItem("Usporivaci")
            lvItem12.SubItems.Add("0")
            lvItem12.SubItems.Add("0")
            lvItem12.SubItems.Add("0")
            ListView1.Items.Add(lvItem12)
            Dim lvItem13 As New ListViewItem("Nosaci")
            lvItem13.SubItems.Add("0")
            lvItem13.SubItems.Add("0")
            lvItem13.SubItems.Add("0")
            ListView1.Items.Add(lvItem13)
            Dim lvItem14 As New ListViewItem("Tiplovi")
            lvItem14.SubItems.Add("0")
            lvItem14.SubItems.Add("0")
            lvItem14.SubItems.Add("0")
            ListView1.Items.Add(lvItem14)
            Dim lvItem15 As New ListViewItem("Srafovi")
            lvItem15.SubItems.Add("0")
            lvItem15.SubItems.Add("0")
            lvItem15.SubItems.Add("0")
            ListView1.Items.Add(lvItem15)
            Dim lvItem16 As New ListViewItem("Farbanje MDF-a")
            lvItem16.SubItems.Add("0")
            lvItem16.SubItems.Add("0")
            lvItem16.SubItems.Add("0")
            ListView1.Items.Add(lvItem16)
            Dim lvItem17 As New ListViewItem("Rad Majstora")
            lvItem17.SubItems.Add("1")
            lvItem17.SubItems.Add("0")
            lvItem17.SubItems.Add("0")
            ListView1.Items.Add(lvItem17)
            Label7.Text = "0"
        End If
    End Sub


    Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' FileName is cleared each time so the dialog does not open with the last chosen path.
        OpenFileDialog1.Filter = "KL fajl (*.klf)|*.klf"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Label1 becomes "0" as soon as a file is chosen, before reading, so even a failed
            ' read leaves closing set to ask about saving.
            Label1.Text = "0"
            Dim lines() As String
            lines = System.IO.File.ReadAllLines(OpenFileDialog1.FileName)
            Dim line As String
            Dim fields() As String
            ' The list is cleared before parsing. If no line has four fields the list stays empty,
            ' the total block below is skipped, and Label7 keeps its previous value.
            ListView1.Items.Clear()
            For Each line In lines
                Dim separators As Char() = {"|"c}
                fields = line.Split(separators)
                ' As in Load, a line with fewer than four fields is skipped.
                If fields.Length < 4 Then Continue For
                Dim lvItem As New ListViewItem(fields(0))
                lvItem.SubItems.Add(fields(1))
                lvItem.SubItems.Add(fields(2))
                lvItem.SubItems.Add(fields(3))
                ListView1.Items.Add(lvItem)
            Next

            If ListView1.Items.Count > 0 Then
                ' As in Load, the last row that parsed into four fields is removed, and Label7 is
                ' the sum of the remaining total columns, with the same implicit Double
                ' conversion.
                ListView1.Items.RemoveAt(ListView1.Items.Count - 1)
                Dim total As Double = 0
                For Each item As ListViewItem In ListView1.Items
                    total += item.SubItems(3).Text
                Next
                Label7.Text = total
                ListView1.Focus()
            End If
        End If
    End Sub
    Public Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click, SacuvajKaoscvToolStripMenuItem.Click
        ' Export runs only while Form1's trial label is hidden, as in Form10.
        If Not Form1.ToolStripLabel1.Visible Then
            ' Only the row count is checked. A list that holds only the seeded zero rows still
            ' counts as non-empty and is exported.
            If ListView1.Items.Count = 0 Then
                MsgBox("Lista Troskova je prazna! Nije moguce Sacuvati praznu Listu.", MsgBoxStyle.Exclamation)
            Else
                Dim saveFileDialog As New SaveFileDialog()
                saveFileDialog.Filter = "CSV Files|*.csv"
                saveFileDialog.Title = "Sačuvaj kao CSV fajl"
                saveFileDialog.FileName = "Troskovi.csv"
                If saveFileDialog.ShowDialog() = DialogResult.OK Then
                    ' Form10.WriteCsv receives the whole ListView1 and the chosen path; the
                    ' success message is shown only after that call returns.
                    Form10.WriteCsv(ListView1, saveFileDialog.FileName)
                    MessageBox.Show("Troskovi izrade kuhinje su uspesno sacuvani kao CSV fajl.", "DraveTia Software",
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Else
            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Public Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click, PrikaziPodatkeUExceluToolStripMenuItem.Click
        If Not Form1.ToolStripLabel1.Visible Then
            ' The whole ListView1 is passed to Form10.FillExcel, with no empty-list check here,
            ' unlike Button1_Click.
            Form10.FillExcel(ListView1)
        Else
            MsgBox("Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju.", MsgBoxStyle.Exclamation)
        End If
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click, Label5.Click, Label8.Click, Label9.Click, Label10.Click, Label11.Click, Label12.Click, Label13.Click
        ' As Label3_Click: the label's panel is highlighted, the others whitened, and its shop's
        ' picture and link are copied into PictureBox13 and LinkLabel10.
        Dim i As Integer = Array.IndexOf(New Label() {Label4, Label5, Label8, Label9, Label10, Label11, Label12, Label13}, sender)
        ' Each child of Panel20 is reset to white first, so only the clicked label's parent panel
        ' stays grey.
        For Each p As Panel In Panel20.Controls
            p.BackColor = Color.White
        Next
        ' sender is used late-bound; the highlight goes to the label's direct parent, which is
        ' expected to be one of Panel20's panels.
        sender.Parent.BackColor = Color.LightGray
        PictureBox13.Image = New PictureBox() {PictureBox1, PictureBox2, PictureBox4, PictureBox6, PictureBox7, PictureBox8, PictureBox9, PictureBox10}(i).Image
        LinkLabel10.Text = New LinkLabel() {LinkLabel1, LinkLabel2, LinkLabel3, LinkLabel5, LinkLabel6, LinkLabel7, LinkLabel8, LinkLabel9}(i).Text
    End Sub

    Private Sub Label3_MouseMove(sender As Object, e As MouseEventArgs) Handles Label3.MouseMove, Label4.MouseMove, Label5.MouseMove, Label8.MouseMove, Label9.MouseMove, Label10.MouseMove, Label11.MouseMove, Label12.MouseMove, Label13.MouseMove
        ' Hovering colours the label's text with the menu-highlight system colour; nothing in this
        ' handler sets it back.
        sender.ForeColor = SystemColors.MenuHighlight
    End Sub

    Private Sub Panel19_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel19.MouseMove, TabPage1.MouseMove
        ' Mouse moves over Panel19 and the tab page are forwarded, with the same sender and args,
        ' to the handler used for Panel21.
        Panel21_MouseMove(sender, e)
    End Sub

    Private Sub LinkLabel10_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel10.LinkClicked
        ' The link text is passed straight to Process.Start, so it opens whatever that text
        ' resolves to through the shell, for example a web address in the default browser. Before
        ' any shop label is clicked, this is the designer's text.
        Process.Start(LinkLabel10.Text)
    End Sub

End Class
