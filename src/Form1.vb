' The main MDI window whose menus and toolbars drive the program's other forms through their
' default instances. It opens Form2, Form5, Form7, Form8 and Form16 as MDI children at the corner,
' or calls their handlers and methods directly. Form13, Form17 and Form25 are embedded one at a
' time in Panel7, and each mode closes the other two. Notes live in rtb1 and are saved as
' Beleske.klf in the folder held in Form7.TextBox11. Panel4 is dragged sideways from PictureBox7
' or Label2, and a drag needs the MouseDown handler to set StartPoint before any MouseMove reads
' it.
Partial Public Class Form1
    ''' <summary>
    ''' Mouse position inside PictureBox7 or Label2 at the last MouseDown; both drag handlers
    ''' measure horizontal movement from it.
    ''' </summary>
    Private StartPoint As Point

    ''' <summary>
    ''' Declared WithEvents so the Handles clause on PrikaziPodatkeUExceluToolStripMenuItem_Click
    ''' can bind to its Click event.
    ''' </summary>
    Friend WithEvents PrikaziPodatkeUExceluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Runs once when the window loads, turning on the menu and main toolbar; Button1_Click later
    ''' toggles the label set here.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MenuStrip1.Enabled = True
        ToolStrip1.Enabled = True
        ' No licence is registered, so the program runs as the trial and its paid functions stay refused.
        ToolStripLabel1.Visible = True
        ' In the overflow the label would read as hidden, so a narrow window would end the trial.
        ToolStripLabel1.Overflow = ToolStripItemOverflow.Never
    End Sub

    ''' <summary>
    ''' Switches to calculator mode by showing the history and converter buttons and hiding this
    ''' one; "Ocisti" stays hidden until ToolStripistorija_Click shows the history list.
    ''' </summary>
    Private Sub ToolStripKalkulator_Click(sender As Object, e As EventArgs) Handles ToolStripKalkulator.Click
        ToolStripKalkulator.Visible = False
        ToolStripSeparator1.Visible = True
        ToolStripocisti.Visible = False
        ToolStripistorija.Visible = True
        ToolStripKonverter.Visible = True
        ' Closing Form17 first leaves Form13 as the only tool inside Panel7.
        Form17.Close()

        Label2.Text = "Kalkulator"
        ' Sizes Form13 to fill Panel7; TopLevel must be False before the form is added to a
        ' Controls collection, since WinForms refuses to parent a top-level form.
        Form13.Width = Panel7.Width
        Form13.Height = Panel7.Height
        Form13.TopLevel = False
        Form13.TopMost = True
        Panel7.Controls.Add(Form13)
        Form13.Show()
        ' History works only on Form13's list, so it is enabled here and disabled again in
        ' converter mode.
        IstorijaToolStripMenuItem.Enabled = True

    End Sub


    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click

    End Sub

    ''' <summary>
    ''' Restores PictureBox14's normal image, which PictureBox14_MouseMove swaps. With the left
    ''' button held, StartPoint.X = 10 and e.X = 30 give dx = 20, so Panel4 shifts 20 pixels right
    ''' while its Y never changes.
    ''' </summary>
    Private Sub PictureBox7_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox7.MouseMove
        PictureBox14.Image = PictureBox15.Image
        If e.Button = MouseButtons.Left Then
            Dim dx As Integer = e.X - StartPoint.X
            Panel4.Location = New Point(Panel4.Location.X + dx, Panel4.Location.Y)
        End If
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' The same horizontal drag of Panel4, started from Label2 and using the StartPoint that
    ''' PictureBox7_MouseDown records for both controls.
    ''' </summary>
    Private Sub Label2_MouseMove(sender As Object, e As MouseEventArgs) Handles Label2.MouseMove
        If e.Button = MouseButtons.Left Then
            Dim dx As Integer = e.X - StartPoint.X
            Panel4.Location = New Point(Panel4.Location.X + dx, Panel4.Location.Y)
        End If
    End Sub

    ''' <summary>
    ''' Appends the rows of a .klf file to Form8.ListView1 without clearing it first. Each line
    ''' splits on "|", field 0 becomes the item text and fields 1 to 9 become sub-items, giving ten
    ''' columns.
    ''' </summary>
    Private Sub DodajKrojnuListuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DodajKrojnuListuToolStripMenuItem.Click
        ' With Resume Next, a line with fewer than ten fields fails on each missing index, skips
        ' those sub-items and is still added to the list.
        On Error Resume Next
        Form8.OpenFileDialog1.Filter = "KL fajl (*.klf)|*.klf"
        ' Clearing FileName keeps the dialog from preselecting the last file.
        Form8.OpenFileDialog1.FileName = ""
        If Form8.OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim afile() As String = System.IO.File.ReadAllLines(Form8.OpenFileDialog1.FileName)
            For Each line As String In afile

                Dim linea() As String = line.Split("|"c)
                Dim it As New ListViewItem(linea(0))
                it.SubItems.Add(linea(1))
                it.SubItems.Add(linea(2))
                it.SubItems.Add(linea(3))
                it.SubItems.Add(linea(4))
                it.SubItems.Add(linea(5))
                it.SubItems.Add(linea(6))
                it.SubItems.Add(linea(7))
                it.SubItems.Add(linea(8))
                it.SubItems.Add(linea(9))
                Form8.ListView1.Items.Add(it)


            Next
            Form8.Label1.Text = "0"
        End If

    End Sub

    ''' <summary>
    ''' Calendar mode hides ToolStrip3, which holds the calculator and converter buttons, and closes
    ''' both of those forms before embedding Form25 in Panel7.
    ''' </summary>
    Private Sub KalendarToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KalendarToolStripMenuItem.Click
        ToolStrip3.Visible = False
        Form13.Close()
        Form17.Close()

        Label2.Text = "Kalendar"
        Form25.Width = Panel7.Width
        Form25.Height = Panel7.Height
        Form25.TopLevel = False
        Form25.TopMost = True
        Panel7.Controls.Add(Form25)
        Form25.Show()
        Panel4.Visible = True
    End Sub

    ''' <summary>
    ''' Moving over Panel6 puts Form25's PictureBox1 image and its two labels' colours back to their
    ''' plain state.
    ''' </summary>
    Private Sub Panel6_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel6.MouseMove
        Form25.PictureBox1.Image = Form25.PictureBox2.Image
        Form25.Label1.ForeColor = Color.Black
        Form25.Label2.ForeColor = Color.Black
    End Sub

    Private Sub Panel6_Paint(sender As Object, e As PaintEventArgs) Handles Panel6.Paint

    End Sub

    ''' <summary>
    ''' Deletes the note in one of three ways. If Beleske.klf exists, it asks, then clears rtb1,
    ''' deletes the file and collapses the notes panel. If only unsaved text exists, it asks and
    ''' clears it. Otherwise it only reports that the note is empty.
    ''' </summary>
    Private Sub ToolStripButton13_Click(sender As Object, e As EventArgs) Handles ToolStripButton13.Click
        ' Without a project folder in Form7 there is no path to check, so the method stops here.
        If Form7.TextBox11.Text = "" Then MsgBox("Izaberite folder projekta.", MsgBoxStyle.Exclamation) : Exit Sub
        If System.IO.File.Exists(Form7.TextBox11.Text & "\Beleske.klf") Then
            ' DefaultButton2 makes "No" the default answer, so pressing Enter keeps the note.
            If MsgBox("Da li zelite da obrisete Belesku iz svog projekta?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                rtb1.Text = ""
                System.IO.File.Delete(Form7.TextBox11.Text & "\Beleske.klf")
                MsgBox("Beleska je obrisana iz projekta.", MsgBoxStyle.Exclamation)
                Panel1.Height = 28
                PictureBox1.Image = PictureBox2.Image
            End If
        ElseIf rtb1.Text <> "" Then
            If MsgBox("Da li zelite da obrisete Belesku bez cuvanja?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                rtb1.Text = ""
            End If
        Else
            MsgBox("Beleska je vec prazna.", vbExclamation)
        End If

    End Sub

    ''' <summary>
    ''' Closes the tool area: unchecks history, hides Panel4 and closes all three forms that can be
    ''' embedded in Panel7.
    ''' </summary>
    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        IstorijaToolStripMenuItem.Checked = False
        PictureBox14.Image = PictureBox15.Image
        Panel4.Visible = False
        Form13.Close()
        Form17.Close()
        Form25.Close()
    End Sub

    ''' <summary>
    ''' Shows PictureBox16's image while the mouse is over PictureBox14; the MouseMove handlers of
    ''' PictureBox7 and ToolStrip3 restore it.
    ''' </summary>
    Private Sub PictureBox14_MouseMove(sender As Object, e As MouseEventArgs) Handles PictureBox14.MouseMove
        PictureBox14.Image = PictureBox16.Image

    End Sub

    Private Sub ToolStrip3_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles ToolStrip3.ItemClicked

    End Sub

    Private Sub ToolStrip3_MouseMove(sender As Object, e As MouseEventArgs) Handles ToolStrip3.MouseMove
        PictureBox14.Image = PictureBox15.Image
    End Sub

    ''' <summary>
    ''' Price list file commands forward to Form16's button handlers, passing this menu's sender and
    ''' args unchanged.
    ''' </summary>
    Private Sub SacuvajKaoscvToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SacuvajKaoscvToolStripMenuItem.Click
        Form16.Button1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Cut list file commands forward in the same way to Form8's handlers.
    ''' </summary>
    Private Sub SacuvajKaoscvToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SacuvajKaoscvToolStripMenuItem1.Click
        Form8.Button5_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Flips ToolStripLabel1 between visible and hidden on each click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ToolStripLabel1.Visible = False Then
            ToolStripLabel1.Visible = True
        Else
            ToolStripLabel1.Visible = False
        End If
    End Sub

    Private Sub OtvoriscvToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OtvoriscvToolStripMenuItem1.Click
        Form8.Button7_Click(sender, e)
    End Sub

    Private Sub PrikaziPodatkeKaocsvToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrikaziPodatkeKaocsvToolStripMenuItem.Click
        Form8.Button8_Click(sender, e)

    End Sub

    Private Sub PrikaziPodatkeUExceluToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrikaziPodatkeUExceluToolStripMenuItem.Click
        Form16.Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens Form16 on tab 1 with a taller tab control, hides Panel3 and Label7, and disables every
    ''' price list file command that PrikaziOkvirnuCenuKuhinjeToolStripMenuItem_Click enables.
    ''' </summary>
    Private Sub IstraziteCeneOkovaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IstraziteCeneOkovaToolStripMenuItem.Click
        Form16.MdiParent = Me
        Form16.Show()
        Form16.Location = New Point(0, 0)
        Form16.TabControl1.SelectedIndex = 1
        Form16.TabControl1.Height = 407
        Form16.Label6.Text = "Istrazite Cene"
        Form16.Panel3.Visible = False
        Form16.Label7.Visible = False
        OtvoriToolStripMenuItem.Enabled = False
        SacuvajToolStripMenuItem1.Enabled = False
        StampajToolStripMenuItem1.Enabled = False
        NoviUnosToolStripMenuItem.Enabled = False
        SacuvajKaoscvToolStripMenuItem.Enabled = False
        OtvoriscvToolStripMenuItem.Enabled = False
        PrikaziPodatkeUExceluToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Location is set after Show, so the corner position replaces wherever the MDI parent placed
    ''' the child.
    ''' </summary>
    Private Sub PrikaziToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrikaziToolStripMenuItem.Click, ToolStripButton5.Click
        Form8.MdiParent = Me
        Form8.Show()
        Form8.Location = New Point(0, 0)
        ' The items that act on the cut list are on while Form8 is open; its closing turns them off.
        OtvoriToolStripMenuItem2.Enabled = True
        SacuvajToolStripMenuItem.Enabled = True
        StampajToolStripMenuItem.Enabled = True
        PrikaziPodatkeKaocsvToolStripMenuItem.Enabled = True
        OtvoriscvToolStripMenuItem1.Enabled = True
        SacuvajKaoscvToolStripMenuItem1.Enabled = True
        DodajKrojnuListuToolStripMenuItem.Enabled = True
        ObrisiToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' The cut list commands call Form8's public methods, so they act on whatever list Form8
    ''' currently holds.
    ''' </summary>
    Private Sub OtvoriToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles OtvoriToolStripMenuItem2.Click
        Form8.OtvoriKrojnuListu(sender, e)
    End Sub

    Private Sub SacuvajToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SacuvajToolStripMenuItem.Click
        Form8.SacuvajKrojnuListu(sender, e)
    End Sub

    Private Sub StampajToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StampajToolStripMenuItem.Click
        Form8.StampajKrojnuListu(sender, e)
    End Sub

    Private Sub ObrisiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObrisiToolStripMenuItem.Click
        Form8.ObrisiKrojnuListu(sender, e)
    End Sub

    Private Sub PrikaziOkvirnuCenuKuhinjeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.Click, ToolStripButton6.Click
        ' The mirror of IstraziteCeneOkovaToolStripMenuItem_Click: the cost list tab, with the file commands enabled.
        Form16.MdiParent = Me
        Form16.Show()
        Form16.Location = New Point(0, 0)
        Form16.TabControl1.SelectedIndex = 0
        Form16.TabControl1.Height = 375
        Form16.Label6.Text = "Okvirna Cena"
        Form16.Panel3.Visible = True
        Form16.Label7.Visible = True
        OtvoriToolStripMenuItem.Enabled = True
        SacuvajToolStripMenuItem1.Enabled = True
        StampajToolStripMenuItem1.Enabled = True
        NoviUnosToolStripMenuItem.Enabled = True
        SacuvajKaoscvToolStripMenuItem.Enabled = True
        OtvoriscvToolStripMenuItem.Enabled = True
        PrikaziPodatkeUExceluToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Open, save, print and new entry map to Form16's Button6, Button5, Button4 and Button3
    ''' handlers.
    ''' </summary>
    Private Sub OtvoriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OtvoriToolStripMenuItem.Click
        Form16.Button6_Click(sender, e)
    End Sub

    Private Sub SacuvajToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles SacuvajToolStripMenuItem1.Click
        Form16.Button5_Click(sender, e)
    End Sub

    Private Sub StampajToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles StampajToolStripMenuItem1.Click
        Form16.Button4_Click(sender, e)
    End Sub

    Private Sub NoviUnosToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoviUnosToolStripMenuItem.Click
        Form16.Button3_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens and closes the notes panel: 28 pixels is the header alone, 314 shows ToolStrip2 and rtb1.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click, Label1.Click, PictureBox5.Click, BeleskeToolStripMenuItem.Click, ToolStripButton2.Click
        ' Only an exact height of 314 counts as open; any other height, including a value set
        ' elsewhere, makes the click open the panel.
        If Panel1.Height = 314 Then
            Panel1.Height = 28
            PictureBox1.Image = PictureBox2.Image
        Else
            Panel1.Height = 314
            PictureBox1.Image = PictureBox3.Image
        End If
    End Sub

    ''' <summary>
    ''' Loads the saved note into rtb1; when Beleske.klf is absent, rtb1 is left as it is.
    ''' </summary>
    Private Sub ToolStripButton12_Click(sender As Object, e As EventArgs) Handles ToolStripButton12.Click
        If Form7.TextBox11.Text = "" Then MsgBox("Izaberite folder projekta.", MsgBoxStyle.Exclamation) : Exit Sub
        If System.IO.File.Exists(Form7.TextBox11.Text & "\Beleske.klf") Then
            rtb1.Text = System.IO.File.ReadAllText(Form7.TextBox11.Text & "\Beleske.klf")
        End If
    End Sub

    ''' <summary>
    ''' Clears only the editor; a saved Beleske.klf stays on disk.
    ''' </summary>
    Private Sub ToolStripButton9_Click(sender As Object, e As EventArgs) Handles ToolStripButton9.Click
        rtb1.Text = ""
    End Sub

    ''' <summary>
    ''' Writes rtb1 over any earlier Beleske.klf. Saving an empty editor still creates the file,
    ''' which ToolStripButton13 then treats as an existing note.
    ''' </summary>
    Private Sub ToolStripButton10_Click(sender As Object, e As EventArgs) Handles ToolStripButton10.Click
        If Form7.TextBox11.Text = "" Then MsgBox("Izaberite folder projekta.", MsgBoxStyle.Exclamation) : Exit Sub
        System.IO.File.WriteAllText(Form7.TextBox11.Text & "\Beleske.klf", rtb1.Text)
    End Sub

    ''' <summary>
    ''' Previews the note in portrait at 100% with two pages stacked, and PrintDocument3_PrintPage
    ''' supplies each page.
    ''' </summary>
    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        Me.PrintPreviewDialog1.WindowState = FormWindowState.Maximized
        Me.PrintPreviewDialog1.Document = Me.PrintDocument3
        PrintDocument3.DefaultPageSettings.Landscape = False
        Me.PrintPreviewDialog1.PrintPreviewControl.Columns = 1
        Me.PrintPreviewDialog1.PrintPreviewControl.Rows = 2
        Me.PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
        Me.PrintPreviewDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Static keeps ostatak alive across the PrintPage calls of one job. With 5000 characters of
    ''' which 3200 fit the margins, page 1 leaves 1800 and asks for another page. Page 2 empties it,
    ''' and resetting it to Nothing makes the next preview or print start again from rtb1.Text.
    ''' </summary>
    Private Sub PrintDocument3_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument3.PrintPage
        ' ostatak is the text still to print; Nothing between print jobs.
        Static ostatak As String = Nothing
        If ostatak Is Nothing Then ostatak = rtb1.Text
        Dim znakova, redova As Integer
        ' Called only for znakova, the number of characters that fit inside the margin rectangle
        ' with this font.
        e.Graphics.MeasureString(ostatak, rtb1.Font, e.MarginBounds.Size, StringFormat.GenericTypographic, znakova, redova)
        e.Graphics.DrawString(ostatak, rtb1.Font, Brushes.Black, e.MarginBounds, StringFormat.GenericTypographic)
        ostatak = ostatak.Substring(znakova)
        e.HasMorePages = ostatak <> ""
        If e.HasMorePages = False Then ostatak = Nothing
    End Sub

    ''' <summary>
    ''' Shared by PictureBox7 and Label2, so a drag from either starts from the point pressed.
    ''' </summary>
    Private Sub PictureBox7_MouseDown(sender As Object, e As MouseEventArgs) Handles PictureBox7.MouseDown, Label2.MouseDown
        StartPoint = e.Location
    End Sub

    ''' <summary>
    ''' Sets up calculator mode through ToolStripKalkulator_Click first, then closes the calendar
    ''' and shows ToolStrip3 and Panel4, which calendar mode or PictureBox14 may have hidden.
    ''' </summary>
    Private Sub OtvoriToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OtvoriToolStripMenuItem1.Click, ToolStripButton3.Click
        ToolStripKalkulator_Click(sender, e)
        Form25.Close()
        ToolStrip3.Visible = True
        Panel4.Visible = True
    End Sub

    ''' <summary>
    ''' The converter mode is the toolbar state that ToolStripKalkulator_Click undoes.
    ''' </summary>
    Private Sub KonverterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KonverterToolStripMenuItem.Click, ToolStripKonverter.Click
        ToolStripKalkulator.Visible = True
        ToolStripSeparator1.Visible = False
        ToolStripocisti.Visible = False
        ToolStripistorija.Visible = False
        ToolStripKonverter.Visible = False
        ' Only Form17 stays inside Panel7, matching how the calculator and calendar modes close
        ' the other tools.
        Form13.Close()
        Form25.Close()

        Label2.Text = "Konverter"
        Form17.Width = Panel7.Width
        Form17.Height = Panel7.Height
        Form17.TopLevel = False
        Form17.TopMost = True
        Panel7.Controls.Add(Form17)
        Form17.Show()
        ' The history list belongs to Form13, so its menu item is disabled while the converter
        ' shows.
        IstorijaToolStripMenuItem.Enabled = False
        ToolStrip3.Visible = True
        Panel4.Visible = True
        ' Form17 starts centred on the screen once Panel4 shows; inside Panel7 it belongs at the panel's corner.
        Form17.Location = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' Shows or hides the calculator's history list; the menu check and "Ocisti" follow it.
    ''' </summary>
    Private Sub ToolStripistorija_Click(sender As Object, e As EventArgs) Handles ToolStripistorija.Click, IstorijaToolStripMenuItem.Click
        ' Visibility is toggled on the list itself, and the menu check and "Ocisti" button are
        ' then copied from it so all three stay in step.
        Form13.ListBox1.Visible = Not Form13.ListBox1.Visible
        IstorijaToolStripMenuItem.Checked = Form13.ListBox1.Visible
        ToolStripocisti.Visible = Form13.ListBox1.Visible
    End Sub

    ''' <summary>
    ''' Empties the calculator's history list without changing its visibility.
    ''' </summary>
    Private Sub ToolStripocisti_Click(sender As Object, e As EventArgs) Handles ToolStripocisti.Click
        Form13.ListBox1.Items.Clear()
    End Sub

    ''' <summary>
    ''' Closing the MDI parent also closes its MDI children.
    ''' </summary>
    Private Sub ZatvoriProgramToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ZatvoriProgramToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub NoviProjekatdaPokreceOdPocetkaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NoviProjekatdaPokreceOdPocetkaToolStripMenuItem.Click, ToolStripButton4.Click
        ' A new project loads a new Form5; the open one asks its save question for the old folder first.
        Form5.Close()
        ' Form6 is closed too, and Form7 opens next; its TextBox11 holds the project folder that
        ' the note commands read.
        Form6.Close()
        Form7.MdiParent = Me
        Form7.Show()
        Form7.Location = New Point(0, 0)
    End Sub

    Private Sub PrikazKuhinjeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrikazKuhinjeToolStripMenuItem.Click
        Form5.MdiParent = Me
        Form5.Show()
        ' Mono shows a hidden MDI child under the others yet first in Controls, where BringToFront alone does nothing.
        Form5.SendToBack()
        Form5.BringToFront()
        Form5.Location = New Point(0, 0)
    End Sub

    ''' <summary>
    ''' Saves the model by clicking Form5's Button1, so it runs that button's own Click handlers.
    ''' </summary>
    Private Sub SacuvajModelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SacuvajModelToolStripMenuItem.Click
        Form5.Button1.PerformClick()
    End Sub

    Private Sub ObrisiModelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ObrisiModelToolStripMenuItem.Click
        Form5.Obrisi2DPrikazToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Builds the cut list through Form5's handler, passing this menu's sender and args.
    ''' </summary>
    Private Sub IzradiKrojnuListuToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IzradiKrojnuListuToolStripMenuItem.Click
        Form5.Button3_Click_1(sender, e)
    End Sub

    ''' <summary>
    ''' Shows Form2 on the tab of the chosen "Elementi" item; the menu order is Form2's tab order.
    ''' </summary>
    Private Sub PrikaziForm2(tab As Integer)
        Form2.MdiParent = Me
        Form2.Show()
        Form2.Location = New Point(0, 0)
        ' The index must exist in Form2.TabControl1; the four menu handlers below pass 0 to 3.
        Form2.TabControl1.SelectedIndex = tab
    End Sub

    ''' <summary>
    ''' ToolStripButton1 shares the first tab with the kitchen elements menu item.
    ''' </summary>
    Private Sub KuhinjskiElementiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KuhinjskiElementiToolStripMenuItem.Click, ToolStripButton1.Click
        PrikaziForm2(0)
    End Sub

    Private Sub ViseciElementiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViseciElementiToolStripMenuItem.Click
        PrikaziForm2(1)
    End Sub

    Private Sub VertikalniElementiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VertikalniElementiToolStripMenuItem.Click
        PrikaziForm2(2)
    End Sub

    Private Sub UgradniElementiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UgradniElementiToolStripMenuItem.Click
        PrikaziForm2(3)
    End Sub

End Class
