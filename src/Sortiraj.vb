''' <summary>
''' Realizuje sortiranje kod rada sa listom
''' </summary>
Public Class Sortiraj
    Implements IComparer

    ''' <summary>
    ''' Index into SubItems; it must be below each item's subitem count or Compare throws.
    ''' </summary>
    Private col As Integer
    Private order As SortOrder
    ''' <summary>
    ''' By default the first column is sorted ascending.
    ''' </summary>
    Public Sub New()
        col = 0
        order = SortOrder.Ascending
    End Sub
    Public Sub New(ByVal column As Integer, ByVal order As SortOrder)
        col = column
        Me.order = order
    End Sub

    ''' <summary>
    ''' Funkcija za sortiranje kod rada sa lista view-om
    ''' </summary>
    ''' <param name="x">Prva stavka liste koju treba uporediti</param>
    ''' <param name="y">Druga stavka liste koju treba uporediti</param>
    ''' <returns>0 ukoliko su obe vrednosti iste, broj manji od nule ako je vrednost <c>x</c> manja od 
    ''' vrednosti <c>y</c>, broj veći od nule ako je vrednost <c>x</c> veća od vrednosti <c>y</c></returns>
    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        Dim rezultat As Integer
        ' A pair is compared as dates only when both texts parse as dates, then as numbers only
        ' when both are numeric, otherwise as text. Numbers are read with the current culture, as
        ' IsNumeric reads them.
        If (IsDate(CType(x, ListViewItem).SubItems(col).Text) And IsDate(CType(y, ListViewItem).SubItems(col).Text)) Then
            Dim datum1 As Date = Date.Parse(CType(x, ListViewItem).SubItems(col).Text)
            Dim datum2 As Date = Date.Parse(CType(y, ListViewItem).SubItems(col).Text)
            rezultat = Date.Compare(datum1, datum2)
        Else
            If (IsNumeric(CType(x, ListViewItem).SubItems(col).Text) And IsNumeric(CType(y, ListViewItem).SubItems(col).Text)) Then
                rezultat = CDbl(CType(x, ListViewItem).SubItems(col).Text).CompareTo(CDbl(CType(y, ListViewItem).SubItems(col).Text))
            Else
                rezultat = String.Compare(CType(x, ListViewItem).SubItems(col).Text, CType(y, ListViewItem).SubItems(col).Text)
            End If
        End If
        ' Descending flips the sign, so a result of 1 becomes -1.
        If order = SortOrder.Descending Then
            rezultat *= -1
        End If
        Return rezultat
    End Function 'Compare

End Class
