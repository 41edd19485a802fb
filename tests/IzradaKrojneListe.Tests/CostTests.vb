''' <summary>The kitchen's cost estimate (Form16), its item dialog (Form19) and Form1's Troskovi menu.</summary>
Public Class CostTests

    ''' <summary>
    ''' This is the text every feature shows when it refuses to run while Form1.ToolStripLabel1 is
    ''' visible, as the trial checks in Form8 do.
    ''' </summary>
    Private Const Registrujte As String = "Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju."

    ''' <summary>Opens the cost list from Form1's menu for a project folder.</summary>
    Private Sub OpenCosts(folder As String)
        ' The folder is set on Form7's default instance before opening, because the costs window
        ' looks for Troskovi.klf in that project folder; the tests below place a file there to get
        ' the loaded case.
        Forms.Form7.TextBox11.Text = folder
        Ui.Run(Sub() Forms.Form1.PrikaziOkvirnuCenuKuhinjeToolStripMenuItem.PerformClick())
    End Sub

    ''' <summary>Closes Form16, answering No to the save prompt if it comes.</summary>
    Private Sub CloseCosts()
        ' Answering No to the save prompt lets the window close without a save dialog, so each
        ' test leaves no Form16 open for the next one.
        Ui.Run(Sub() Forms.Form16.Close(), DialogResult.No)
    End Sub

    ''' <summary>
    ''' This runs a private event handler on the default Form16 by name, with the given sender and
    ''' arguments. A misspelt name makes GetMethod return Nothing, and the Invoke call then fails
    ''' with a NullReferenceException.
    ''' </summary>
    Private Sub Handler(name As String, sender As Object, e As EventArgs)
        GetType(Form16).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.Form16, {sender, e})
    End Sub

    <Test>
    Public Sub LoadFillsDefaultsOrTheProjectsCostsWithoutTheTotalRow()
        Dim folder As String = Ui.NewFolder()
        OpenCosts(folder)
        Dim list As ListView = Forms.Form16.ListView1
        ' Without Troskovi.klf the list gets 18 default items ending with "Rad Majstora", and the
        ' total label reads "0".
        Assert.That(list.Items.Count, [Is].EqualTo(18))
        Assert.That(list.Items(17).Text, [Is].EqualTo("Rad Majstora"))
        Assert.That(Forms.Form16.Label7.Text, [Is].EqualTo("0"))
        Assert.That(Forms.Form16.TabControl1.SelectedIndex, [Is].EqualTo(0))
        ' The Otvori item is on while this window is open and goes off when it closes, the same
        ' pattern Form8 uses for its menu items.
        Assert.That(Forms.Form1.OtvoriToolStripMenuItem.Enabled)
        CloseCosts()
        Assert.That(Forms.Form1.OtvoriToolStripMenuItem.Enabled, [Is].False)

        ' The last line is the total row: its fourth field, 25.5, goes to Label7 instead of
        ' becoming a list item, so only two items appear. Label1 is "1" because the list now
        ' matches the file.
        File.WriteAllLines(Path.Combine(folder, "Troskovi.klf"), {"Ploca|2|10|20", "Rad|1|5.5|5.5", "Okvirna Cena|||25.5"})
        OpenCosts(folder)
        list = Forms.Form16.ListView1
        Assert.That(list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"Ploca", "Rad"}))
        Assert.That(list.Items(1).SubItems(2).Text, [Is].EqualTo("5.5"))
        Assert.That(Forms.Form16.Label7.Text, [Is].EqualTo("25.5"))
        Assert.That(Forms.Form16.Label1.Text, [Is].EqualTo("1"))
        CloseCosts()

        ' A blank line, such as one left at the end by hand editing, is skipped.
        File.WriteAllLines(Path.Combine(folder, "Troskovi.klf"), {"Ploca|2|10|20", "", "Okvirna Cena|||20", ""})
        ' Both blank lines are dropped, and the total still comes from the "Okvirna Cena" line, so
        ' Label7 shows 20.
        OpenCosts(folder)
        Assert.That(Forms.Form16.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"Ploca"}))
        Assert.That(Forms.Form16.Label7.Text, [Is].EqualTo("20"))
        CloseCosts()
    End Sub

    <Test>
    Public Sub Form19AddsAndEditsRowsAndDeleteRecomputesTheTotal()
        OpenCosts(Ui.NewFolder())
        Dim f16 As Form16 = Forms.Form16
        f16.ListView1.Items(0).Selected = True
        Ui.Run(Sub() f16.IzmeniStavkuToolStripMenuItem.PerformClick())
        Assert.That(Forms.Form19.Label2.Text, [Is].EqualTo("Izmena Stavke"))
        Assert.That(Forms.Form19.TextBox1.Text, [Is].EqualTo("Povrsina"))
        Forms.Form19.TextBox2.Text = "2"
        ' An empty total is refused and Form19 stays open; its filter keeps "," out.
        Forms.Form19.TextBox4.Text = ""
        ' The returned list holds exactly the message texts that were shown, so this one message
        ' means nothing else appeared.
        Assert.That(Ui.Run(Sub() Forms.Form19.Button1.PerformClick()), [Is].EqualTo({"Unesite Ukupnu cenu!"}))
        Dim comma As New KeyPressEventArgs(","c)
        ' The key press goes through Control.OnKeyPress so the form's own KeyPress handler sees
        ' it. Handled = True means the comma was rejected, so decimals are typed with a point, as
        ' in "12.5".
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.Form19.TextBox4, {comma})
        Assert.That(comma.Handled And Forms.Form19.Visible)
        Forms.Form19.TextBox4.Text = "12.5"
        Forms.Form19.Button1.PerformClick()
        Assert.That(f16.ListView1.Items(0).SubItems(1).Text, [Is].EqualTo("2"))
        ' The edited item's total of 12.5 plus the defaults' total of 0 gives 12.5, and Label1
        ' drops to "0" because the list changed.
        Assert.That(f16.Label7.Text, [Is].EqualTo("12.5"))
        Assert.That(f16.Label1.Text, [Is].EqualTo("0"))
        ' After a valid edit Form19 closes itself, which this check proves by finding none among
        ' the open forms.
        Assert.That(Application.OpenForms.OfType(Of Form19)().Any(), [Is].False)

        Ui.Run(Sub() f16.DodajStavkuToolStripMenuItem.PerformClick())
        Assert.That(Forms.Form19.Label2.Text, [Is].EqualTo("Nova Stavka"))
        Assert.That(Forms.Form19.Button2.Visible And Not Forms.Form19.Button1.Visible)
        Forms.Form19.TextBox1.Text = "Staklo"
        Forms.Form19.TextBox2.Text = "2"
        Forms.Form19.TextBox3.Text = "3"
        Forms.Form19.TextBox4.Text = "6"
        Forms.Form19.Button2.PerformClick()
        Assert.That(f16.ListView1.Items.Count, [Is].EqualTo(19))
        Assert.That(f16.ListView1.Items(18).Text, [Is].EqualTo("Staklo"))
        ' The new item adds its typed total of 6 to the 12.5 already there, giving 18.5. The
        ' quantity 2 and price 3 are not what the test sums; TextBox4 holds the total that counts.
        Assert.That(f16.Label7.Text, [Is].EqualTo("18.5"))

        ' Deleting asks first; No keeps the rows, Yes removes the selected ones.
        f16.Label1.Text = "1"
        f16.ListView1.SelectedItems.Clear()
        f16.ListView1.Items(18).Selected = True
        Ui.Run(Sub() f16.IzbrisiStavkuToolStripMenuItem.PerformClick(), DialogResult.No)
        Assert.That(f16.ListView1.Items.Count, [Is].EqualTo(19))
        Ui.Run(Sub() f16.IzbrisiStavkuToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.That(f16.ListView1.Items.Count, [Is].EqualTo(18))
        ' Removing Staklo takes its 6 off again: 18.5 − 6 = 12.5.
        Assert.That(f16.Label7.Text, [Is].EqualTo("12.5"))
        Assert.That(f16.Label1.Text, [Is].EqualTo("0"))
        f16.ListView1.SelectedItems.Clear()
        ' With nothing selected, only this error appears and no Yes/No prompt, so no answer is
        ' passed.
        Assert.That(Ui.Run(Sub() f16.IzbrisiStavkuToolStripMenuItem.PerformClick()), [Is].EqualTo({"Nije moguce izvrsiti Brisanje Stavke."}))
        CloseCosts()
    End Sub

    <Test>
    Public Sub SaveNewEstimateAndOpenThroughForm1sMenu()
        Dim folder As String = Ui.NewFolder()
        File.WriteAllLines(Path.Combine(folder, "Troskovi.klf"), {"Ploca|2|10|20", "Okvirna Cena|||20"})
        OpenCosts(folder)
        Dim copy As String = Path.Combine(folder, "Kopija.klf")
        ' The file name answers the save dialog. The saved lines equal the loaded ones, total row
        ' included, so the round trip loses nothing.
        Ui.Run(Sub() Forms.Form1.SacuvajToolStripMenuItem1.PerformClick(), copy)
        Assert.That(IO.File.ReadAllLines(copy), [Is].EqualTo({"Ploca|2|10|20", "Okvirna Cena|||20"}))
        Assert.That(Forms.Form16.ListView1.Items.Count, [Is].EqualTo(1))

        ' "Novi Proracun" asks first, then refills the defaults.
        Ui.Run(Sub() Forms.Form1.NoviUnosToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.That(Forms.Form16.ListView1.Items.Count, [Is].EqualTo(18))
        Assert.That(Forms.Form16.Label7.Text, [Is].EqualTo("0"))
        Assert.That(Forms.Form16.Label1.Text, [Is].EqualTo("0"))

        Ui.Run(Sub() Forms.Form1.OtvoriToolStripMenuItem.PerformClick(), copy)
        Assert.That(Forms.Form16.ListView1.Items(0).Text, [Is].EqualTo("Ploca"))
        Assert.That(Forms.Form16.ListView1.Items.Count, [Is].EqualTo(1))
        Assert.That(Forms.Form16.Label7.Text, [Is].EqualTo("20"))
        ' Lines without the four fields are skipped, and the rest still load.
        File.WriteAllLines(copy, {"Ploca|2|10|20", "Rad|1", "Staklo|1|6|6", "Okvirna Cena|||26", ""})
        Ui.Run(Sub() Forms.Form1.OtvoriToolStripMenuItem.PerformClick(), copy)
        Assert.That(Forms.Form16.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.Text), [Is].EqualTo({"Ploca", "Staklo"}))
        Assert.That(Forms.Form16.Label7.Text, [Is].EqualTo("26"))
        CloseCosts()
    End Sub

    <Test>
    Public Sub CsvExcelAndPrintAreRefusedInTrialAndExportWhenRegistered()
        Dim folder As String = Ui.NewFolder()
        File.WriteAllLines(Path.Combine(folder, "Troskovi.klf"), {"Ploca, bela|2|10|20", "Okvirna Cena|||20"})
        OpenCosts(folder)
        Dim csv As String = Path.Combine(folder, "Troskovi.csv")
        ' This is the file the Excel stub writes when made visible; it is deleted first so a file
        ' left by another test cannot make the check below fail.
        Dim excel As String = Path.Combine(Path.GetTempPath(), "Excel.Application.csv")
        IO.File.Delete(excel)
        Assert.That(Ui.Run(Sub() Forms.Form1.SacuvajKaoscvToolStripMenuItem.PerformClick(), csv), [Is].EqualTo({Registrujte}))
        Assert.That(Ui.Run(Sub() Forms.Form1.PrikaziPodatkeUExceluToolStripMenuItem.PerformClick()), [Is].EqualTo({Registrujte}))
        Assert.That(Ui.Run(Sub() Forms.Form1.StampajToolStripMenuItem1.PerformClick()), [Is].EqualTo({Registrujte}))
        ' In trial none of the three refused actions may leave a file, and the list keeps its one
        ' item.
        Assert.That(IO.File.Exists(csv) OrElse IO.File.Exists(excel), [Is].False)
        Assert.That(Forms.Form16.ListView1.Items.Count, [Is].EqualTo(1))

        ' Hiding this label unlocks the paid features. The Finally block shows it again so later
        ' tests start in trial.
        Forms.Form1.ToolStripLabel1.Visible = False
        Try
            Ui.Run(Sub() Forms.Form1.SacuvajKaoscvToolStripMenuItem.PerformClick(), csv, DialogResult.OK)
            ' The header row carries the column names. The name with a comma is quoted, and the
            ' "Okvirna Cena" total row is not exported, so there are just two lines.
            Assert.That(IO.File.ReadAllLines(csv), [Is].EqualTo({"Naziv,Kolicina,Cena,Ukupno", """Ploca, bela"",2,10,20"}))
            ' Form16's own context menu item runs the same export.
            Forms.Form16.PrikaziPodatkeUExceluToolStripMenuItem.PerformClick()
            ' The check looks for both a header word and the comma-holding name in the stub's CSV,
            ' so the headers and the item both reached the sheet.
            Assert.That(IO.File.ReadAllText(excel), Does.Contain("Kolicina").And.Contain("Ploca, bela"))
        Finally
            Forms.Form1.ToolStripLabel1.Visible = True
        End Try
        CloseCosts()
    End Sub

    <Test>
    Public Sub ShopLabelSelectsItsShop()
        Forms.Form7.TextBox11.Text = Ui.NewFolder()
        Ui.Run(Sub() Forms.Form1.IstraziteCeneOkovaToolStripMenuItem.PerformClick())
        Dim f16 As Form16 = Forms.Form16
        ' This menu item opens the same window on its second tab, and there the Otvori item is
        ' off, unlike the first test's open at 401.
        Assert.That(f16.TabControl1.SelectedIndex, [Is].EqualTo(1))
        Assert.That(Forms.Form1.OtvoriToolStripMenuItem.Enabled, [Is].False)
        Handler("PictureBox12_Click", f16.PictureBox12, EventArgs.Empty)
        Assert.That(f16.Panel19.Visible And Not f16.Panel1.Visible)
        ' The shop list and the selected shop's frame fit the panel's fixed size.
        Assert.That(f16.Panel20.Bottom <= f16.Panel19.Height And f16.PictureBox13.Right <= f16.Panel19.Width)

        Handler("Label3_Click", f16.Label3, EventArgs.Empty)
        ' Label4_Click is run with Label9 as its sender. The asserts then check the panel colors,
        ' the shop image (the same Image object as PictureBox6's, not a copy) and the link text.
        Handler("Label4_Click", f16.Label9, EventArgs.Empty)
        Assert.That(f16.Panel25.BackColor, [Is].EqualTo(Color.LightGray))
        Assert.That(f16.Panel21.BackColor, [Is].EqualTo(Color.White))
        Assert.That(f16.PictureBox13.Image, [Is].SameAs(f16.PictureBox6.Image))
        Assert.That(f16.LinkLabel10.Text, [Is].EqualTo("https://pinoles.com/"))

        ' This is a move with no button pressed at point (1, 1). Over Label9 the move turns its
        ' text to MenuHighlight, and over Panel19 it goes back to black.
        Dim move As New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)
        Handler("Label3_MouseMove", f16.Label9, move)
        Assert.That(f16.Label9.ForeColor, [Is].EqualTo(SystemColors.MenuHighlight))
        Handler("Panel19_MouseMove", f16.Panel19, move)
        Assert.That(f16.Label9.ForeColor, [Is].EqualTo(Color.Black))
        CloseCosts()
    End Sub

End Class
