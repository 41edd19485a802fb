''' <summary>The kitchen's cut list window (Form8) and Form1's "Krojna Lista" menu.</summary>
Public Class CutListTests

    ''' <summary>
    ''' Each row has Form8's 10 fields. Row2 holds a comma and double quotes, so the CSV test at 622
    ''' exercises quoting and quote doubling.
    ''' </summary>
    Private Const Row1 As String = "60 x 50|2|Iverica 18mm|Bela|60|0|50|0|0|0"
    Private Const Row2 As String = "72 x 56|1|MDF, 18mm|Hrast ""Natur""|0|72|0|0|56|0"

    ''' <summary>Shows Form8 the way the menu does, with the given rows (fields joined by "|").</summary>
    Private Sub Show8(ParamArray rows() As String)
        ' The menu opens Form8 as Form1's MDI child. Rows added directly after that skip every
        ' dialog and leave Label1 as the open left it.
        Forms.Form1.PrikaziToolStripMenuItem.PerformClick()
        For Each row As String In rows
            Forms.Form8.ListView1.Items.Add(New ListViewItem(row.Split("|"c)))
        Next
    End Sub

    <TearDown>
    Public Sub Close8()
        ' Setting Label1 to "1" marks the list as saved, so FormClosing shows no save prompt and a
        ' test cannot hang on it. Closing also turns Form1's Krojna Lista items off.
        Forms.Form8.Label1.Text = "1"
        Forms.Form8.Close()
    End Sub

    Private Function Rows() As List(Of String)
        ' Each item's subitems are joined with "|" exactly as SacuvajKrojnuListu writes them, so
        ' the result compares directly with .klf lines.
        Return Forms.Form8.ListView1.Items.Cast(Of ListViewItem)().Select(Function(it) String.Join("|", it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
    End Function

    <Test>
    Public Sub AddingAKlfTwiceGivesBothListsAndClosingAsksToSave()
        Dim folder As String = Ui.NewFolder()
        File.WriteAllLines(Path.Combine(folder, "a.klf"), {Row1, Row2})
        Show8()
        Assert.That(Forms.Form8.MdiParent, [Is].SameAs(Forms.Form1))
        Assert.That(Forms.Form1.DodajKrojnuListuToolStripMenuItem.Enabled And Forms.Form1.ObrisiToolStripMenuItem.Enabled)
        Ui.Run(Sub() Forms.Form1.DodajKrojnuListuToolStripMenuItem.PerformClick(), Path.Combine(folder, "a.klf"))
        Ui.Run(Sub() Forms.Form1.DodajKrojnuListuToolStripMenuItem.PerformClick(), Path.Combine(folder, "a.klf"))
        ' Dodaj Krojnu Listu appends rather than replaces, so the same two-row file added twice
        ' gives four rows and marks the list unsaved.
        Assert.That(Rows(), [Is].EqualTo({Row1, Row2, Row1, Row2}))
        Assert.That(Forms.Form8.Label1.Text, [Is].EqualTo("0"))
        ' Closing unsaved asks; Yes saves through the save dialog, and the items go off.
        Dim shown = Ui.Run(Sub() Forms.Form8.Close(), DialogResult.Yes, Path.Combine(folder, "b.klf"))
        Assert.That(shown.Single(), Does.Contain("nije sacuvana"))
        Assert.That(File.ReadAllLines(Path.Combine(folder, "b.klf")), [Is].EqualTo({Row1, Row2, Row1, Row2}))
        Assert.That(Forms.Form1.DodajKrojnuListuToolStripMenuItem.Enabled Or Forms.Form1.SacuvajToolStripMenuItem.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub SavedListOpensWithTheSameRows()
        Dim file As String = Path.Combine(Ui.NewFolder(), "k.klf")
        Show8(Row1, Row2)
        ' Label1 starts at "0", so reading "1" after the save proves the save set it.
        Forms.Form8.Label1.Text = "0"
        Ui.Run(Sub() Forms.Form1.SacuvajToolStripMenuItem.PerformClick(), file)
        Assert.That(IO.File.ReadAllLines(file), [Is].EqualTo({Row1, Row2}))
        Assert.That(Forms.Form8.Label1.Text, [Is].EqualTo("1"))
        ' This extra row must vanish, since opening a .klf clears the list before loading, unlike
        ' Dodaj.
        Forms.Form8.ListView1.Items.Add("old")
        Ui.Run(Sub() Forms.Form1.OtvoriToolStripMenuItem2.PerformClick(), file)
        Assert.That(Rows(), [Is].EqualTo({Row1, Row2}))
    End Sub

    <Test>
    Public Sub CsvIsWrittenAndReadBackAndExcelGetsTheList()
        Dim file As String = Path.Combine(Ui.NewFolder(), "k.csv")
        Show8()
        Forms.Form1.ToolStripLabel1.Visible = False
        Try
            ' On an empty list the export shows only the "prazna" message and no save dialog, so
            ' no file name is passed.
            Assert.That(Ui.Run(Sub() Forms.Form1.SacuvajKaoscvToolStripMenuItem1.PerformClick()).Single(), Does.Contain("prazna"))
            Forms.Form8.ListView1.Items.Add(New ListViewItem(Row1.Split("|"c)))
            Forms.Form8.ListView1.Items.Add(New ListViewItem(Row2.Split("|"c)))
            Ui.Run(Sub() Forms.Form1.SacuvajKaoscvToolStripMenuItem1.PerformClick(), file, DialogResult.OK)
            Dim lines = IO.File.ReadAllLines(file)
            ' Column names that contain a comma, such as "D Kant 0,4", are quoted in the header.
            Assert.That(lines(0), [Is].EqualTo("Dimenzije (cm),Kom,Materijal,Dezen,""D Kant 0,4"",D Kant 2/22,D Kant 2/42,""K Kant 0,4"",K Kant 2/22,K Kant 2/42"))
            ' In Row2, "MDF, 18mm" is quoted for its comma, and Hrast "Natur" is quoted with each
            ' inner quote doubled.
            Assert.That(lines(2), [Is].EqualTo("72 x 56,1,""MDF, 18mm"",""Hrast """"Natur"""""",0,72,0,0,56,0"))
            Forms.Form8.ListView1.Items.Clear()
            ' The menu item is hidden, so its handler is called as Form1 does.
            Ui.Run(Sub() Forms.Form8.Button7_Click(Nothing, EventArgs.Empty), file)
            Assert.That(Rows(), [Is].EqualTo({Row1, Row2}))

            Forms.Form1.PrikaziPodatkeKaocsvToolStripMenuItem.PerformClick()
            Dim excel = IO.File.ReadAllLines(Path.Combine(Path.GetTempPath(), "Excel.Application.csv"))
            ' The Excel stub quotes the same way as the CSV writer, so the sheet's CSV must match
            ' the exported file line for line, header included.
            Assert.That(excel, [Is].EqualTo(lines))
        Finally
            Forms.Form1.ToolStripLabel1.Visible = True
        End Try
    End Sub

    <Test>
    Public Sub ClearingAsksFirst()
        Show8(Row1)
        Ui.Run(Sub() Forms.Form1.ObrisiToolStripMenuItem.PerformClick(), DialogResult.No)
        Assert.That(Rows(), [Is].EqualTo({Row1}))
        Assert.That(Forms.Form8.Label1.Text, [Is].EqualTo("1"))
        Ui.Run(Sub() Forms.Form1.ObrisiToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.That(Forms.Form8.ListView1.Items.Count, [Is].EqualTo(0))
        Assert.That(Forms.Form8.Label1.Text, [Is].EqualTo("0"))
    End Sub

    <Test>
    Public Sub TrialRefusesCsvExcelAndPrintAndFullVersionPrintsAllPages()
        ' Sixty rows are taken to be more than fit between the page margins, so printing must run
        ' past one page.
        Show8(Enumerable.Repeat(Row1, 60).ToArray())
        Dim excel As String = Path.Combine(Path.GetTempPath(), "Excel.Application.csv")
        IO.File.Delete(excel)
        Dim shown = Ui.Run(Sub()
                               Forms.Form1.SacuvajKaoscvToolStripMenuItem1.PerformClick()
                               Forms.Form8.Button7_Click(Nothing, EventArgs.Empty)
                               Forms.Form1.PrikaziPodatkeKaocsvToolStripMenuItem.PerformClick()
                               Forms.Form1.StampajToolStripMenuItem.PerformClick()
                           End Sub)
        ' All four actions are refused, CSV import (Button7_Click) included, each with one
        ' message.
        Assert.That(shown.Count, [Is].EqualTo(4))
        Assert.That(shown, [Has].All.Contains("Registrujte"))
        Assert.That(IO.File.Exists(excel), [Is].False)

        Dim pages As Integer = 0
        ' Each printed page raises PrintPage once, so this counter counts the pages the preview
        ' lays out.
        AddHandler Forms.Form8.PrintDocument1.PrintPage, Sub(s, e) pages += 1
        Forms.Form1.ToolStripLabel1.Visible = False
        Try
            ' The action closes the preview form once it is shown, so the test does not wait on
            ' it.
            Ui.Run(Sub() Forms.Form1.StampajToolStripMenuItem.PerformClick(), CType(Sub(f) f.Close(), Action(Of Form)))
        Finally
            Forms.Form1.ToolStripLabel1.Visible = True
        End Try
        Assert.That(pages, [Is].GreaterThan(1))
    End Sub

    <Test>
    Public Sub ColumnClickSortsAndASecondClickReverses()
        Show8("a|10|Bukva", "b|9|MDF", "c|100|Iverica")
        Dim click = Sub(column As Integer) GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Forms.Form8.ListView1, {New ColumnClickEventArgs(column)})
        Dim firsts = Function() String.Concat(Forms.Form8.ListView1.Items.Cast(Of ListViewItem)().Select(Function(it) it.Text))
        ' The test expects column 1 to sort by number: 9 < 10 < 100 gives "bac". Text order would
        ' put "10" and "100" before "9".
        click(1)
        Assert.That(firsts(), [Is].EqualTo("bac"))
        ' A second click on the same column reverses the order to descending, giving "cab".
        click(1)
        Assert.That(firsts(), [Is].EqualTo("cab"))
        ' A new column starts ascending again. Column 2 sorts as text: Bukva, Iverica, MDF gives
        ' "acb".
        click(2)
        Assert.That(firsts(), [Is].EqualTo("acb"))
        click(2)
        Assert.That(firsts(), [Is].EqualTo("bca"))
        ' Under a culture with a decimal comma, numbers sort by their decimals too.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' hr-HR reads "40,25" as 40.25, so ascending order is 40.25 < 40.5 < 40.75, which is
        ' "cba". Without the decimals all three would tie at 40.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("hr-HR")
        Try
            Forms.Form8.ListView1.Items.Clear()
            For Each row As String In {"a|1|x|y|40,75", "b|1|x|y|40,5", "c|1|x|y|40,25"}
                Forms.Form8.ListView1.Items.Add(New ListViewItem(row.Split("|"c)))
            Next
            click(4)
            Assert.That(firsts(), [Is].EqualTo("cba"))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

End Class
