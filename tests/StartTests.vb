''' <summary>
''' Tests the main window's state at start and the sorting of the table window, Form3, which a
''' main-window button opens. A header click is simulated by raising OnColumnClick on the list.
''' Column reads the texts of one column, and Numbers parses them with the same space and comma
''' rules that ListViewItemComparer uses. The shown order can then be checked against a LINQ sort.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainWindowLists197CountriesWithFranceSelected()
        Ui.Run(Sub()
                   Dim main = Ui.Start()
                   ' Start returns the very object that the My.Forms default instance gives, so
                   ' code that uses Form1 by default instance sees this window.
                   Assert.Same(PaysDuMonde.My.MyProject.Forms.Form1, main)
                   Assert.Equal(197, main.ListView1.Items.Count)
                   Assert.Equal("France", main.ListView1.SelectedItems(0).Text)
                   Assert.Equal("France", main.Label4.Text)
                   ' France is selected at start, and its figures show spaces between thousands.
                   Assert.Equal("67 813 396 habitants", main.Label6.Text)
                   Assert.Equal("672 051 km²", main.Label8.Text)
               End Sub)
    End Sub

    Private Shared Function Column(table As ListView, index As Integer) As String()
        Return table.Items.Cast(Of ListViewItem)().Select(Function(row) row.SubItems(index).Text).ToArray()
    End Function

    ''' <summary>Opens the table window from the main window's button, as a user does.</summary>
    Private Shared Function OpenTable() As ListView
        ' Start clears the Form3 default instance, so reading Forms.Form3 after the click gives
        ' the table window that this click opened.
        Ui.Start().Button19.PerformClick()
        Return PaysDuMonde.My.MyProject.Forms.Form3.ListView1
    End Function

    Private Shared Sub ClickHeader(table As ListView, index As Integer)
        Ui.Invoke(table, GetType(ListView), "OnColumnClick", New ColumnClickEventArgs(index))
    End Sub

    Private Shared Function Numbers(texts As String()) As Decimal()
        ' Spaces are removed and the comma becomes a point: "1 411 778 724" becomes 1411778724 and
        ' "0,44" becomes 0.44. Parse throws on any other text, so these columns must hold only
        ' numbers.
        Return texts.Select(Function(t) Decimal.Parse(t.Replace(" ", "").Replace(",", "."), Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function

    <Fact>
    Public Sub TableSortsByPopulationAscendingThenDescending()
        Ui.Run(Sub()
                   Dim table = OpenTable()
                   ' All 197 countries are listed, and each row's ImageKey is its own name, so
                   ' every row finds its flag by name.
                   Assert.Equal(197, table.Items.Count)
                   ' Each row shows its own country's flag, "Guinée" and "Guinée équatoriale" included.
                   Assert.All(table.Items.Cast(Of ListViewItem)(), Sub(row) Assert.Equal(row.Text, row.ImageKey))

                   ClickHeader(table, 2)
                   Dim population = Numbers(Column(table, 2))
                   ' Sorting by value puts "804" before "1 411 778 724", whereas a text compare
                   ' would put "8" after "1".
                   Assert.Equal(population.OrderBy(Function(n) n), population)
                   Assert.Equal("Vatican", table.Items(0).Text)
                   Dim names = Column(table, 0).ToList()
                   Assert.True(names.IndexOf("Tuvalu") < names.IndexOf("Djibouti"))

                   ' A second click on the same header reverses the order, so the most populous
                   ' country comes first.
                   ClickHeader(table, 2)
                   population = Numbers(Column(table, 2))
                   Assert.Equal(population.OrderByDescending(Function(n) n), population)
                   Assert.Equal("Chine", table.Items(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TableSortsAreaWithDecimalCommaAndTextColumnsAsText()
        Ui.Run(Sub()
                   Dim table = OpenTable()

                   ClickHeader(table, 3)
                   Dim area = Numbers(Column(table, 3))
                   Assert.Equal(area.OrderBy(Function(n) n), area)
                   ' With its comma read as a point, 0.44 is the smallest area and comes before 2.
                   Assert.Equal("0,44", table.Items(0).SubItems(3).Text)
                   Assert.Equal("2", table.Items(1).SubItems(3).Text)

                   ' The test expects descending order on this first click of the capitals column,
                   ' after one click on the area column. The texts are checked with the
                   ' culture-aware comparer, which matches String.Compare's default.
                   ClickHeader(table, 1)
                   Dim capitals = Column(table, 1)
                   Assert.Equal(capitals.OrderByDescending(Function(t) t, StringComparer.CurrentCulture), capitals)
               End Sub)
    End Sub

End Class
