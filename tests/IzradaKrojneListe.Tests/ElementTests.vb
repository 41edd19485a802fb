''' <summary>
''' NUnit tests that drive the element workflow through the form instances reached via Forms.
''' Form1's menu opens Form2, its kitchen data are confirmed, an element picture opens Form10, and
''' Form10's cut list is then checked row by row. Private handlers are reached by name through
''' reflection, and each row is compared as its cells joined by "|". Compute goes through the decor
''' step twice because that step clears the decor fields, and AddRow needs a selected row before
''' Form20 can add one. Every test works on the same form objects, so several put back what they
''' change, such as the edge band choice, ToolStripLabel1 and Form7's customer.
''' </summary>
Public Class ElementTests

    ''' <summary>Runs a form's event handler (also a Private one) with the form as sender.</summary>
    Private Shared Sub Handler(target As Object, name As String, Optional e As EventArgs = Nothing)
        ' GetMethod searches public and non-public instance members, so Private handlers are
        ' found; a wrong name gives Nothing and the Invoke then throws. A missing e is sent as
        ' EventArgs.Empty, so handlers taking plain EventArgs still get a value.
        target.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Opens Form2 from the menu, confirms the kitchen data and clicks one element picture.</summary>
    Private Shared Sub OpenElement(picture As String)
        Forms.Form1.KuhinjskiElementiToolStripMenuItem.PerformClick()
        With Forms.Form2
            ' These values set the figures the tests expect: the 68.2 in Example equals 82 − 10 −
            ' 3.8 (TextBox1, TextBox4, ComboBox3), and a Form10 width of 60 less twice ComboBox1's
            ' 1.8 gives its 56.4.
            .TextBox1.Text = "82" : .TextBox2.Text = "56" : .TextBox3.Text = "35" : .TextBox4.Text = "10"
            .ComboBox1.Text = "1.8" : .ComboBox3.Text = "3.8" : .ComboBox4.Text = "ABS 2 mm" : .ComboBox2.Text = "Iverica" : .TextBox5.Text = "Bela"
        End With
        ' Button1_Click confirms the data first, and only then does the picture's handler open
        ' Form10 for that element.
        Handler(Forms.Form2, "Button1_Click")
        Handler(Forms.Form2, picture & "_Click")
    End Sub

    ''' <summary>The rows of a list, each its cells joined by "|".</summary>
    Private Shared Function Rows(list As ListView) As String()
        ' Empty cells are joined too, so a row of ten cells with only five filled ends in "|||||",
        ' as in Example.
        Return list.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
    End Function

    ''' <summary>
    ''' Opens an element, sets Form10 fields ("Name=Value"), goes to the decor step (Button4), sets
    ''' them again (Button4 clears the decor fields) and confirms it (Button1). Returns the rows.
    ''' </summary>
    Private Shared Function Compute(picture As String, ParamArray fields() As String) As String()
        OpenElement(picture)
        Dim f = Forms.Form10
        ' Fields are written in both passes: the first fills the dimension step, Button4 moves to
        ' the decor step and clears its fields, and the second pass fills them again before
        ' Button1 confirms.
        For pass As Integer = 1 To 2
            For Each field As String In fields
                ' The part before "=" names the control and the part after is its text; Find
                ' searches nested containers, and (0) throws when no control has that name.
                f.Controls.Find(field.Split("="c)(0), True)(0).Text = field.Split("="c)(1)
            Next
            If pass = 1 Then f.Button4.PerformClick()
        Next
        f.Button1.PerformClick()
        Return Rows(f.ListView1)
    End Function

    ''' <summary>
    ''' Rows of the worked example: 67.7 x 59.5 is 68.2 − 0.5 by 60 − 0.5, 14.4 x 59.4 is 15 − 0.6
    ''' by 60 − 0.6, and 52.6 x 29.4 is 68.2 − 15 − 0.6 by 60 / 2 − 0.6.
    ''' </summary>
    Private Shared ReadOnly Example() As String = {"68.2 x 56|2|Iverica|Bela|1|||||", "56.4 x 56|1|Iverica|Bela|1|||||", "56.4 x 10|2|Iverica|Bela|1|||||",
        "67.7 x 59.5|1|Lesonit|||||||", "14.4 x 59.4|1|Iverica|Bela||2|||2|", "52.6 x 29.4|2|Iverica|Hrast||2|||2|"}

    ''' <summary>
    ''' The trial refusal text, expected once for each refused action while the program is in its
    ''' trial state.
    ''' </summary>
    Private Const Trial As String = "Registrujte DraveTia Software placenom verzijom kako bi omogucili ovu funkciju."

    ''' <summary>Adds a row through Form20 ("Dodaj Stavku" needs a row in the list).</summary>
    Private Shared Sub AddRow(a As String, b As String, ParamArray cells() As String)
        Dim f10 = Forms.Form10
        ' The last row is selected because Dodaj Stavku needs a selected row; on a list with no
        ' rows this line throws, so callers add a row first.
        f10.ListView1.Items(f10.ListView1.Items.Count - 1).Selected = True
        f10.DodajStavkuToolStripMenuItem.PerformClick()
        ' Form10's MinimizeBox is off while Form20 is open and is on again once Button2 has closed
        ' it, which the last assert checks.
        Assert.That(f10.MinimizeBox, [Is].False)
        Forms.Form20.TextBox1.Text = a : Forms.Form20.TextBox11.Text = b
        ' TextBox2 to TextBox10 take the cells after the dimensions, in list column order from the
        ' count to the last edge band column; missing cells are written as empty so no earlier
        ' value stays behind.
        Dim boxes() As TextBox = {Forms.Form20.TextBox2, Forms.Form20.TextBox3, Forms.Form20.TextBox4, Forms.Form20.TextBox5, Forms.Form20.TextBox6, Forms.Form20.TextBox7, Forms.Form20.TextBox8, Forms.Form20.TextBox9, Forms.Form20.TextBox10}
        For i As Integer = 0 To 8
            boxes(i).Text = If(i < cells.Length, cells(i), "")
        Next
        Forms.Form20.Button2.PerformClick()
        Assert.That(f10.MinimizeBox)
    End Sub

    <Test>
    Public Sub ElementiMenuItemsOpenForm2OnTheirTab()
        Dim f1 = Forms.Form1
        ' ToolStripButton1 opens the same kitchen tab as the first menu item, hence tabs 0 to 3
        ' and then 0 again.
        Dim items() As ToolStripItem = {f1.KuhinjskiElementiToolStripMenuItem, f1.ViseciElementiToolStripMenuItem, f1.VertikalniElementiToolStripMenuItem, f1.UgradniElementiToolStripMenuItem, f1.ToolStripButton1}
        Dim tabs() As Integer = {0, 1, 2, 3, 0}
        For i As Integer = 0 To 4
            items(i).PerformClick()
            Assert.That(Forms.Form2.Visible)
            Assert.That(Forms.Form2.MdiParent, [Is].SameAs(f1))
            Assert.That(Forms.Form2.Location, [Is].EqualTo(New Point(0, 0)))
            Assert.That(Forms.Form2.TabControl1.SelectedIndex, [Is].EqualTo(tabs(i)), items(i).Name)
        Next
        ' Form2_Load ran: its lists are filled, and its edge band choice renames Form10's headers.
        Assert.That(Forms.Form2.ComboBox4.Items.Count, [Is].EqualTo(2))
        ' The 1 mm band renames column 9; the 2 mm choice is then set back so the headers read as
        ' they did before.
        Forms.Form2.ComboBox4.Text = "ABS 1 mm"
        Assert.That(Forms.Form10.ListView1.Columns(9).Text, [Is].EqualTo("K Kant 1/42"))
        Forms.Form2.ComboBox4.Text = "ABS 2 mm"
    End Sub

    <Test>
    Public Sub FourDrawerBaseSharesTheHeightInHalfCentimetres()
        ' The preset shows Panel5 and hides Panel23, and the read-only TextBox8 holds the full
        ' 68.2 while no height is given yet.
        OpenElement("PictureBox6")
        Dim f = Forms.Form10
        Assert.That(f.Visible And f.MdiParent Is Forms.Form1 And f.Panel5.Visible And Not f.Panel23.Visible)
        Assert.That(f.Left, [Is].EqualTo(Forms.Form2.Left + Forms.Form2.Width))
        Assert.That({f.ComboBox3.Text, f.ComboBox6.Text, f.TextBox5.Text, f.TextBox8.Text}, [Is].EqualTo({"0", "4", "0", "68.2"}))
        Assert.That(f.TextBox8.Enabled, [Is].False)
        ' The buttons lie beside the boxes the preset places, not under them.
        Assert.That(f.minus1.Right <= f.TextBox5.Left And f.TextBox5.Right <= f.plus1.Left And f.minus3.Right <= f.TextBox7.Left And f.TextBox7.Right <= f.plus3.Left)
        ' plus1 and minus1 cancel out while plus2 adds 0.5 to TextBox6, so the read-only TextBox8
        ' drops by the same half centimetre: 68.2 − 0.5 = 67.7.
        f.plus1.PerformClick()
        f.plus2.PerformClick()
        f.minus1.PerformClick()
        Assert.That({f.TextBox5.Text, f.TextBox6.Text, f.TextBox7.Text, f.TextBox8.Text}, [Is].EqualTo({"0", "0.5", "0", "67.7"}))
    End Sub

    <Test>
    Public Sub OvenElementDrawerTakesTheHeightLeftUnderTheOven()
        OpenElement("PictureBox25")
        Dim f = Forms.Form10
        Assert.That(f.PictureBox1.Width, [Is].EqualTo(102))
        f.TextBox18.Text = "59.5"
        ' The text is set directly and the LostFocus handler is called by hand, since no focus
        ' change happens in the test.
        Handler(f, "TextBox9_LostFocus")
        Assert.That({f.TextBox5.Text, f.ComboBox3.Text, f.ComboBox4.Text, f.ComboBox5.Text}, [Is].EqualTo({"8.4", "0", "0", "0"}))
        Assert.That(f.TextBox5.Enabled, [Is].False)
    End Sub

    <Test>
    Public Sub DrawerBasesReadAStrayDotInTheKitchenDataAsTheNumberBeforeIt()
        ' The kitchen data filter lets a second "." through, and OK only checks for empty fields.
        Dim boxes() As String = {"TextBox6", "TextBox7", "TextBox8"}
        Dim pictures() As String = {"PictureBox5", "PictureBox7", "PictureBox6"}
        For i As Integer = 0 To 2
            Forms.Form1.KuhinjskiElementiToolStripMenuItem.PerformClick()
            With Forms.Form2
                ' "10.." gets past Form2 because OK only checks for empty fields; each drawer base
                ' must still give 68.2, the same as with "10".
                .TextBox1.Text = "82" : .TextBox2.Text = "56" : .TextBox3.Text = "35" : .TextBox4.Text = "10.."
                .ComboBox1.Text = "1.8" : .ComboBox3.Text = "3.8" : .ComboBox4.Text = "ABS 2 mm" : .ComboBox2.Text = "Iverica" : .TextBox5.Text = "Bela"
            End With
            Handler(Forms.Form2, "Button1_Click")
            Handler(Forms.Form2, pictures(i) & "_Click")
            Assert.That(Forms.Form10.Controls.Find(boxes(i), True)(0).Text, [Is].EqualTo("68.2"), pictures(i))
        Next
    End Sub

    <Test>
    Public Sub KitchenDataFieldsTakeBackspace()
        Forms.Form1.KuhinjskiElementiToolStripMenuItem.PerformClick()
        For Each field As String In {"TextBox1", "TextBox2", "TextBox3", "TextBox4", "ComboBox1", "ComboBox3"}
            ' Backspace must pass each field's key filter (Handled stays False), while a letter is
            ' swallowed (Handled becomes True).
            Dim e As New KeyPressEventArgs(ChrW(Keys.Back))
            Handler(Forms.Form2, field & "_KeyPress", e)
            Assert.That(e.Handled, [Is].False, field)
            e = New KeyPressEventArgs("x"c)
            Handler(Forms.Form2, field & "_KeyPress", e)
            Assert.That(e.Handled, field)
        Next
    End Sub

    <Test>
    Public Sub Form20AddsAndEditsRows()
        OpenElement("PictureBox2")
        Dim f = Forms.Form10
        Dim shown = Ui.Run(Sub() f.DodajStavkuToolStripMenuItem.PerformClick(), DialogResult.OK)
        Assert.That(shown, [Is].EqualTo({"Krojna Lista je prazna. Nije moguce izvrsiti Dodavanje Stavki na praznoj listi."}))
        ' The row is added straight to the list so Dodaj Stavku has one to select; the refusal
        ' just before shows that an empty list cannot be extended.
        f.ListView1.Items.Add(New ListViewItem({"72 x 56", "2", "Iverica", "Bela", "1", "", "", "", "", ""}))
        AddRow("50", "20", "1", "Iverica", "Bela", "", "", "", "1")
        ' The seventh cell, written to TextBox8, lands in the eighth list column, which Izmeni
        ' later reads back into TextBox8.
        Assert.That(Rows(f.ListView1)(1), [Is].EqualTo("50 x 20|1|Iverica|Bela||||1||"))
        ' Izmeni fills Form20 from the selected row; Button1 writes the changes back.
        f.ListView1.SelectedItems.Clear()
        f.ListView1.Items(1).Selected = True
        f.IzmeniStavkuToolStripMenuItem.PerformClick()
        Assert.That({Forms.Form20.TextBox1.Text, Forms.Form20.TextBox11.Text, Forms.Form20.TextBox8.Text, Forms.Form20.Label7.Text}, [Is].EqualTo({"50", "20", "1", "D Kant 2/22"}))
        Forms.Form20.TextBox11.Text = "25"
        Forms.Form20.TextBox2.Text = "3"
        Forms.Form20.Button1.PerformClick()
        Assert.That(Rows(f.ListView1)(1), [Is].EqualTo("50 x 25|3|Iverica|Bela||||1||"))
        ' The count is still two because Button1 overwrites the selected row instead of adding
        ' one.
        Assert.That(f.ListView1.Items.Count, [Is].EqualTo(2))
        ' Obrisi Stavku asks first; Yes removes the selected row.
        Ui.Run(Sub() f.ObrisiStavkuToolStripMenuItem.PerformClick(), DialogResult.Yes)
        Assert.That(Rows(f.ListView1), [Is].EqualTo({"72 x 56|2|Iverica|Bela|1|||||"}))
    End Sub

    <Test>
    Public Sub SummaryTabTotalsTheRowsAndCyclesItsUnits()
        OpenElement("PictureBox2")
        Dim f = Forms.Form10
        f.TextBox1.Text = "60" : f.TextBox2.Text = "72"
        f.ListView1.Items.Add(New ListViewItem({"72 x 56", "2", "Iverica", "Bela", "1", "", "", "", "", ""}))
        AddRow("71.5", "29.5", "2", "MDF", "", "", "2", "", "", "2")
        AddRow("70", "57", "1", "Lesonit")
        f.TabControl1.SelectedIndex = 1
        Handler(f, "TabControl1_Click")
        Dim summary = f.ListView2.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text).ToArray()
        ' Board area 12282.5 = 72 × 56 × 2 + 71.5 × 29.5 × 2 (8064 + 4218.5); 3990 = 70 × 57 for
        ' the Lesonit row; 144 = 72 × 2 pieces for one edge of the first row; 404 = 2 × 71.5 × 2 +
        ' 2 × 29.5 × 2 for the MDF row's edges.
        Assert.That(summary, [Is].EqualTo({"60", "72", "56", "12282.5", "3990", "0", "144", "404", "0"}))
        Assert.That(f.ListView2.Items(7).Text, [Is].EqualTo("D Kant 2/22"))
        ' Each click on column 1 moves to the next unit: the first gives dm/dm², so the area is
        ' divided by 100 (122.825) and lengths by 10 (14.4); three more clicks bring back cm, so
        ' the cycle has four steps.
        Handler(f, "ListView2_ColumnClick", New ColumnClickEventArgs(1))
        Assert.That(f.Label37.Text, [Is].EqualTo("dm/dm²"))
        Assert.That(f.ListView2.Items(3).SubItems(1).Text, [Is].EqualTo("122.825"))
        Assert.That(f.ListView2.Items(6).SubItems(1).Text, [Is].EqualTo("14.4"))
        For i As Integer = 1 To 3
            Handler(f, "ListView2_ColumnClick", New ColumnClickEventArgs(1))
        Next
        Assert.That(f.ListView2.Columns(1).Text, [Is].EqualTo("Dimenzije (cm/cm²)"))
        Assert.That(f.ListView2.Items(3).SubItems(1).Text, [Is].EqualTo("12282.5"))
        f.TabControl1.SelectedIndex = 0
    End Sub

    <Test>
    Public Sub ChoiceDialogsWriteBackAndCloseTheBackdrop()
        OpenElement("PictureBox21")
        Dim f = Forms.Form10
        Assert.That(f.Panel23.Visible And f.ComboBox9.Text = "Klasicni" And f.ComboBox15.Text = "Ne")
        ' Button8 opens Form22, and choosing RadioButton1 writes "Da" back into ComboBox15.
        Ui.Run(Sub() f.Button8.PerformClick(), New Action(Of Form)(Sub(d) CType(d, Form22).RadioButton1.PerformClick()))
        Assert.That(f.ComboBox15.Text, [Is].EqualTo("Da"))
        Ui.Run(Sub() Handler(f, "ComboBox13_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)), New Action(Of Form)(Sub(d) CType(d, Form23).RadioButton2.PerformClick()))
        Assert.That(f.ComboBox13.Text, [Is].EqualTo("Upusten"))
        ' Closing the dialog without a choice must also close the Form26 backdrop behind it.
        Ui.Run(Sub() f.Button9.PerformClick(), New Action(Of Form)(Sub(d) d.Close()))
        Assert.That(Application.OpenForms.OfType(Of Form26)().Any(), [Is].False)
        ' A second element checks the same write-back on ComboBox14, from "Upusten" to
        ' "Prepusten", again leaving no Form26 open.
        OpenElement("PictureBox1")
        f.ComboBox14.Text = "Upusten"
        Ui.Run(Sub() Handler(f, "ComboBox14_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)), New Action(Of Form)(Sub(d) CType(d, Form23).RadioButton1.PerformClick()))
        Assert.That(f.ComboBox14.Text, [Is].EqualTo("Prepusten"))
        Assert.That(Application.OpenForms.OfType(Of Form26)().Any(), [Is].False)
    End Sub

    <Test>
    Public Sub ComputeGivesTheWorkedExample()
        Assert.That(Compute("PictureBox1", "TextBox1=60", "TextBox5=15", "TextBox11=Hrast", "TextBox12=Hrast"), [Is].EqualTo(Example))
        Dim f = Forms.Form10
        ' After Button1 the form is back at its first step: the decor panel is hidden, Panel5 is
        ' shown and the dimension prompt is restored.
        Assert.That(f.Panel15.Visible Or Not f.Panel5.Visible, [Is].False)
        Assert.That(f.Label1.Text, [Is].EqualTo("Unesite dimenzije Kuhinjskog Elementa"))
    End Sub

    ''' <summary>
    ''' Worked figures: in the wall case 51.4 = 72 − 20 − 0.6 and 19.4 = 20 − 0.6; in the tall case
    ''' 200 = 210 − 10, with doors of 80 − 0.6 and 60 − 0.6; in the corner case 86.4 = 90 − 2 × 1.8,
    ''' with doors of 90 − 0.6 and 60 − 0.6.
    ''' </summary>
    <Test>
    Public Sub ComputeAppliesTheRulesToTheOtherFamilies()
        ' Wall "1/1" with a lower part of 20: a top instead of rails, a shelf, upper and lower doors.
        Assert.That(Compute("PictureBox16", "TextBox1=60", "TextBox2=72", "TextBox4=20", "ComboBox4=1", "TextBox12=Siva"), [Is].EqualTo({
            "72 x 35|2|Iverica|Bela|1|||||", "56.4 x 35|1|Iverica|Bela|1|||||", "56.4 x 35|1|Iverica|Bela|1|||||", "56.4 x 33|1|Iverica|Bela|1|||||",
            "71.5 x 59.5|1|Lesonit|||||||", "51.4 x 59.4|1|Iverica|Bela||2|||2|", "19.4 x 59.4|1|Iverica|Siva||2|||2|"}))
        ' Tall with oven ("1/0/1"): lower door, the oven opening as a niche, upper door over the rest.
        Assert.That(Compute("PictureBox22", "TextBox1=60", "TextBox2=210", "TextBox20=80", "TextBox21=60", "TextBox12=Orah"), [Is].EqualTo({
            "200 x 56|2|Iverica|Bela|1|||||", "56.4 x 56|1|Iverica|Bela|1|||||", "56.4 x 10|2|Iverica|Bela|1|||||", "199.5 x 59.5|1|Lesonit|||||||",
            "79.4 x 59.4|1|Iverica|Bela||2|||2|", "59.4 x 59.4|1|Iverica|Orah||2|||2|"}))
        ' Two drawers beside two doors ("Fioka Leva"/"Fioka Desna"): half-width fronts at TextBox5, each with its decor.
        Assert.That(Compute("PictureBox3", "TextBox1=60", "TextBox5=15", "TextBox14=Orah", "TextBox15=Siva").Skip(4), [Is].EqualTo({
            "14.4 x 29.4|1|Iverica|Orah||2|||2|", "14.4 x 29.4|1|Iverica|Siva||2|||2|", "52.6 x 29.4|2|Iverica|Bela||2|||2|"}))
        ' Corner "1A/1B": carcass of width A, door A and the return door B.
        Assert.That(Compute("PictureBox19", "TextBox1=90", "TextBox19=60"), [Is].EqualTo({
            "68.2 x 56|2|Iverica|Bela|1|||||", "86.4 x 56|1|Iverica|Bela|1|||||", "86.4 x 10|2|Iverica|Bela|1|||||", "67.7 x 89.5|1|Lesonit|||||||",
            "67.6 x 89.4|1|Iverica|Bela||2|||2|", "67.6 x 59.4|1|Iverica|Bela||2|||2|"}))
        ' Hood and dishwasher: fronts only; an MDF decor makes an MDF front.
        Assert.That(Compute("PictureBox26", "TextBox1=60", "TextBox2=40", "TextBox4=15"), [Is].EqualTo({"24.4 x 59.4|1|Iverica|Bela||2|||2|"}))
        Assert.That(Compute("PictureBox24", "TextBox1=60", "TextBox11=MDF"), [Is].EqualTo({"67.6 x 59.4|1|MDF|MDF||2|||2|"}))
    End Sub

    <Test>
    Public Sub TallElementIgnoresTheElementBefore()
        ' No worktop, and the shelves of both parts (ComboBox10 + ComboBox11), after a wall element with shelves as after a base element.
        For Each before As String In {"PictureBox16", "PictureBox1"}
            ' The earlier element only leaves Form10 in a wall or base state; its own rows are not
            ' checked.
            Compute(before, "TextBox1=60", "TextBox2=72", "ComboBox4=2")
            ' The same expected rows for both earlier elements show that nothing carries over; the
            ' 3 shelves are ComboBox10's 2 plus ComboBox11's 1.
            Assert.That(Compute("PictureBox21", "TextBox1=60", "TextBox2=210", "TextBox20=80", "TextBox21=60", "ComboBox10=2", "ComboBox11=1", "TextBox11=Orah", "TextBox13=Orah"), [Is].EqualTo({
                "200 x 56|2|Iverica|Bela|1|||||", "56.4 x 56|1|Iverica|Bela|1|||||", "56.4 x 10|2|Iverica|Bela|1|||||", "56.4 x 54|3|Iverica|Bela|1|||||", "199.5 x 59.5|1|Lesonit|||||||",
                "79.4 x 59.4|1|Iverica|Orah||2|||2|", "59.4 x 59.4|1|Iverica|Bela||2|||2|", "59.4 x 59.4|1|Iverica|Orah||2|||2|"}), before)
        Next
    End Sub

    <Test>
    Public Sub SavedListReadsBackIntoTheKitchenList()
        Dim folder As String = Ui.NewFolder()
        ' Form7's TextBox11 is the project folder that the save writes into.
        Forms.Form7.TextBox11.Text = folder
        Compute("PictureBox1", "TextBox1=60", "TextBox5=15", "TextBox11=Hrast", "TextBox12=Hrast")
        Dim f = Forms.Form10
        Ui.Run(Sub() f.SacuvajToolStripMenuItem.PerformClick(), "Element1.klf")
        Dim file As String = Path.Combine(folder, "Element1.klf")
        ' The file holds the list rows in the same "|"-joined form, one per line.
        Assert.That(IO.File.ReadAllLines(file), [Is].EqualTo(Example))
        Forms.Form8.ListView1.Items.Clear()
        ' Form8's list was cleared first, so the comparison sees only the lines read from the
        ' file.
        Ui.Run(Sub() Handler(Forms.Form1, "DodajKrojnuListuToolStripMenuItem_Click"), file)
        Assert.That(Rows(Forms.Form8.ListView1), [Is].EqualTo(Example))
        ' Obrisi asks first: No keeps the list, Yes clears it; an empty list is not saved.
        Ui.Run(Sub() f.ObrisiToolStripMenuItem.PerformClick(), DialogResult.No)
        Assert.That(f.ListView1.Items.Count, [Is].EqualTo(6))
        Dim shown = Ui.Run(Sub() f.Button7.PerformClick(), DialogResult.Yes)
        Assert.That(shown, [Is].EqualTo({"Da li ste sigurni da zelite da krenete ispocetka?"}))
        Assert.That(f.ListView1.Items.Count, [Is].EqualTo(0))
        ' Button2 refuses to save the list that has just been emptied.
        shown = Ui.Run(Sub() f.Button2.PerformClick(), DialogResult.OK)
        Assert.That(shown, [Is].EqualTo({"Krojna Lista Pojedinacnog Elementa je prazna! Nije moguce Sacuvati praznu Krojnu Listu."}))
    End Sub

    <Test>
    Public Sub PrintCsvAndExcelAreRefusedInTrialAndOtherwiseGetTheRows()
        ' The dishwasher has no mask picture, which the print must survive.
        Compute("PictureBox24", "TextBox1=60", "TextBox11=MDF")
        Dim f = Forms.Form10
        Dim shown = Ui.Run(Sub()
                               f.Button3.PerformClick()
                               f.SacuvajKaocsvToolStripMenuItem.PerformClick()
                               f.PrikaziPodatkeUExceluToolStripMenuItem.PerformClick()
                           End Sub, DialogResult.OK, DialogResult.OK, DialogResult.OK)
        Assert.That(shown, [Is].EqualTo({Trial, Trial, Trial}))
        ' The two 0,4 band headers contain a comma and are therefore quoted; empty cells stay
        ' empty between commas.
        Dim lines() As String = {"Dimenzije (cm),Kom,Materijal,Dezen,""D Kant 0,4"",D Kant 2/22,D Kant 2/42,""K Kant 0,4"",K Kant 2/22,K Kant 2/42", "67.6 x 59.4,1,MDF,MDF,,2,,,2,"}
        Assert.That(PrintedPages().Count, [Is].EqualTo(1))
        ' Hiding ToolStripLabel1 takes the program out of the trial state; Finally shows it again
        ' even if an assert fails.
        Forms.Form1.ToolStripLabel1.Visible = False
        Try
            Dim csv As String = Path.Combine(Ui.NewFolder(), "lista.csv")
            Ui.Run(Sub() f.SacuvajKaocsvToolStripMenuItem.PerformClick(), csv, DialogResult.OK)
            Assert.That(IO.File.ReadAllLines(csv), [Is].EqualTo(lines))
            f.PrikaziPodatkeUExceluToolStripMenuItem.PerformClick()
            ' The spreadsheet view writes the same lines to a fixed-name CSV file in the temp
            ' folder.
            Assert.That(IO.File.ReadAllLines(Path.Combine(Path.GetTempPath(), "Excel.Application.csv")), [Is].EqualTo(lines))
        Finally
            Forms.Form1.ToolStripLabel1.Visible = True
        End Try
    End Sub

    ''' <summary>Prints Form10 through its preview (licence on) and returns the pages.</summary>
    Private Shared Function PrintedPages() As List(Of Bitmap)
        Dim pages As New List(Of Bitmap)
        ' The trial state is lifted only for this print, and Finally restores it even if the
        ' preview fails.
        Forms.Form1.ToolStripLabel1.Visible = False
        Try
            Ui.Run(Sub() Forms.Form10.StampajToolStripMenuItem.PerformClick(), New Action(Of Form)(
                Sub(d)
                    Dim document = CType(d, PrintPreviewDialog).Document
                    ' A PreviewPrintController renders the pages to images instead of sending them
                    ' to a printer; it is reset to Nothing afterwards, and the dialog is closed so
                    ' the call can return.
                    Dim preview As New Drawing.Printing.PreviewPrintController()
                    document.PrintController = preview
                    document.Print()
                    pages.AddRange(preview.GetPreviewPageInfo().Select(Function(p) CType(p.Image, Bitmap)))
                    document.PrintController = Nothing
                    d.Close()
                End Sub))
        Finally
            Forms.Form1.ToolStripLabel1.Visible = True
        End Try
        Return pages
    End Function

    ''' <summary>
    ''' The grid lines crossed at x 42, just inside the tables' left edge (margin 100 - 60) and left
    ''' of any cell text: a table of n rows draws n + 2 (header top, header bottom, each row's bottom).
    ''' </summary>
    Private Shared Function GridLines(page As Bitmap) As Integer
        Dim gray As Integer = Color.DarkGray.ToArgb()
        ' Counts the first pixel of each gray run, a DarkGray pixel with a non-gray pixel above
        ' it, so a line several pixels thick counts once; the range starts at 1 so y − 1 always
        ' exists.
        Return Enumerable.Range(1, page.Height - 1).Count(Function(y) page.GetPixel(42, y).ToArgb() = gray AndAlso page.GetPixel(42, y - 1).ToArgb() <> gray)
    End Function

    <Test>
    Public Sub LongPrintShowsEveryRowOnceAndTheSameCustomerOnEachPage()
        OpenElement("PictureBox24")
        Dim f = Forms.Form10
        ' Seventy rows run the cut list past one page.
        For i As Integer = 1 To 70
            f.ListView1.Items.Add(New ListViewItem({"50 x 20", "1", "Iverica", "Bela", "1", "", "", "", "", ""}))
        Next
        f.TabControl1.SelectedIndex = 1
        ' TabControl1_Click on tab 1 fills the summary list with its 9 rows, which are printed
        ' after the cut list.
        Handler(f, "TabControl1_Click")
        f.TabControl1.SelectedIndex = 0
        Assert.That(f.ListView2.Items.Count, [Is].EqualTo(9))
        ' The customer as the project holds it, shortened in Form2's copy.
        Forms.Form7.TextBox12.Text = "Marko Markovic"
        ' The full and the shortened customer differ, so the header comparison shows that both
        ' pages take the same value.
        Forms.Form2.TextBox6.Text = "Marko"
        Try
            ' The cut list runs onto page 2, where the summary follows it in full.
            Dim pages = PrintedPages()
            Dim lines = pages.Select(AddressOf GridLines).ToArray()
            Assert.That(pages.Count, [Is].EqualTo(2))
            ' By the GridLines rule: 70 + 2 for the cut list, 9 + 2 for the summary, and 2 more
            ' for the cut list's header drawn again on page 2.
            Assert.That(lines.Sum(), [Is].EqualTo(70 + 2 + 9 + 2 + 2))
            ' The header band covers y 55 to 99 and x 0 to 399, read pixel by pixel so two pages
            ' compare as equal arrays.
            Dim header As Func(Of Bitmap, Integer()) = Function(p) (From y In Enumerable.Range(55, 45) From x In Enumerable.Range(0, 400) Select p.GetPixel(x, y).ToArgb()).ToArray()
            Assert.That(header(pages(1)), [Is].EqualTo(header(pages(0))))
            ' The cut list ends four rows short of a full page, so the summary runs onto page 2,
            ' which carries on with the summary alone.
            Dim rows As Integer = lines(0) - 2 - 4
            While f.ListView1.Items.Count > rows
                f.ListView1.Items.RemoveAt(0)
            End While
            lines = PrintedPages().Select(AddressOf GridLines).ToArray()
            Assert.That(lines.Length, [Is].EqualTo(2))
            ' The expected total is the two tables' own lines (rows + 2 and 9 + 2) plus four more.
            Assert.That(lines.Sum(), [Is].EqualTo(rows + 2 + 9 + 2 + 2 + 2))
        Finally
            ' The customer is cleared whatever the outcome, so later prints show none.
            Forms.Form7.TextBox12.Text = ""
        End Try
    End Sub

End Class
