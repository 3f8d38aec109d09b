''' <summary>
''' Exercises the Find Unit dialog. It opens listing every unit, narrows the list as text is typed
''' into its prompt, and on OK sends the converter to the subject, category and row of the chosen
''' unit. Filter characters are matched as plain text, and OK with no matching row leaves the dialog
''' open.
''' </summary>
Public Class SearchTests
    <Fact>
    Public Sub Find_Unit_lists_every_unit_and_filters_it_by_name()
        Start()
        ' The finder's table should hold one row per unit with a non-empty SF, which CountUnits
        ' counts from the shared U array.
        Dim All = Run(Function() Global.Gardefen.UNITS.dtUnits.Rows.Count)
        Dim Listed, Pounds, Cleared As Integer
        Dim Names As New List(Of String)

        Answering(Sub() Main.SearchToolStripMenuItem1.PerformClick(),
                  Sub(Dialog)
                      Dim Finder = CType(Dialog, Global.Gardefen.Unitfinder)
                      Listed = Finder.FinderGridview.Rows.Count
                      ' Setting the text filters the list at once, with no button pressed.
                      Finder.PromptTextBox.Text = "pound"
                      Pounds = Finder.FinderGridview.Rows.Count
                      For Each Row As DataGridViewRow In Finder.FinderGridview.Rows
                          ' Column 3 holds the unit name.
                          Names.Add(CStr(Row.Cells(3).Value))
                      Next
                      Finder.ClearButton.PerformClick()
                      Cleared = Finder.FinderGridview.Rows.Count
                      Finder.CancelButton.PerformClick()
                  End Sub)

        Assert.Equal(Run(Function() CountUnits()), All)
        Assert.Equal(All, Listed)
        ' The filter must narrow the list and still find at least one match.
        Assert.InRange(Pounds, 1, All - 1)
        Assert.All(Names, Sub(Name) Assert.Contains("pound", Name))
        Assert.Equal(All, Cleared)
    End Sub

    Private Function CountUnits() As Integer
        Dim Count = 0
        For Each Unit In Global.Gardefen.UNITS.U
            If Unit.SF <> "" Then Count += 1
        Next
        Return Count
    End Function

    <Fact>
    Public Sub Wildcards_brackets_and_quotes_in_the_filter_are_taken_literally()
        Start()
        Dim Counts As New List(Of Integer)

        Answering(Sub() Main.SearchToolStripMenuItem1.PerformClick(),
                  Sub(Dialog)
                      Dim Finder = CType(Dialog, Global.Gardefen.Unitfinder)
                      ' A lone * or % matching nothing shows that neither acts as a wildcard.
                      ' Likewise, 50% finds only names that hold those exact characters.
                      For Each Typed In {"*", "%", "[", "]", "'", "50%"}
                          Finder.PromptTextBox.Text = Typed
                          Counts.Add(Finder.FinderGridview.Rows.Count)
                      Next
                      Finder.CancelButton.PerformClick()
                  End Sub)

        ' No unit's name holds a wildcard or a bracket; one holds a quote: "acceleration of earth's gravity".
        Assert.Equal({0, 0, 0, 0, 1, 0}, Counts)
    End Sub

    <Fact>
    Public Sub OK_moves_the_converter_to_the_chosen_unit_and_does_nothing_without_one()
        Start()
        Dim StillOpen As Boolean

        Answering(Sub() Main.SearchToolStripMenuItem1.PerformClick(),
                  Sub(Dialog)
                      Dim Finder = CType(Dialog, Global.Gardefen.Unitfinder)
                      ' A filter with no match leaves no row to take, and OK keeps the dialog
                      ' open.
                      Finder.PromptTextBox.Text = "no such unit"
                      Finder.OKButton.PerformClick()
                      StillOpen = Finder.Visible
                      Finder.PromptTextBox.Text = "nautical mile/U.S. gallon"
                      ' Row 0 of the filtered list, in its name column, selects the unit.
                      Finder.FinderGridview.CurrentCell = Finder.FinderGridview.Item(3, 0)
                      Finder.OKButton.PerformClick()
                  End Sub)

        Assert.True(StillOpen)
        Assert.Equal("General", Run(Function() Main.Subject.Text))
        Assert.Equal("Fuel consumption", Run(Function() Main.Category.Text))
        ' The chosen unit becomes the origin at 1 in row 5, and its row is highlighted in the Info
        ' colour.
        Assert.Equal("nmpg", Grid(1, 5))
        Assert.Equal("1.0000", Grid(0, 5))
        Assert.Equal(SystemColors.Info, Run(Function() Main.UnitGridView.Rows(5).DefaultCellStyle.BackColor))

        Answering(Sub() Main.SearchToolStripMenuItem1.PerformClick(),
                  Sub(Dialog)
                      Dim Finder = CType(Dialog, Global.Gardefen.Unitfinder)
                      Finder.PromptTextBox.Text = "degree Rankine"
                      ' The second match for degree Rankine lies in Chemistry, not General, and as
                      ' a temperature it starts at 0.
                      Finder.FinderGridview.CurrentCell = Finder.FinderGridview.Item(3, 1)
                      Finder.OKButton.PerformClick()
                  End Sub)

        Assert.Equal("Chemistry", Run(Function() Main.Subject.Text))
        Assert.Equal("Temperature", Run(Function() Main.Category.Text))
        Assert.Equal("0.0000", Grid(0, 3))
    End Sub
End Class
