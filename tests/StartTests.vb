''' <summary>
''' On a first start with an empty registry, Start returns the default Converter form. That form
''' lists 14 subjects and opens on General Area in Fixed format with four decimals, with acre at 1
''' in row 0 and row 8 at 4046.8730.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub First_start_opens_the_converter_on_General_Area_in_the_default_format()
        Dim MainForm = Start()

        Assert.Same(Run(Function() Main), MainForm)
        Assert.Equal(14, Run(Function() Main.SubListBox.Items.Count))
        Assert.Equal("General", Run(Function() Main.Subject.Text))
        Assert.Equal("Area", Run(Function() Main.Category.Text))
        Assert.Equal("Fixed, 4 decimals", Run(Function() Main.NumberFormatStatusLabel.Text))
        Assert.Equal("acre", Grid(1, 0))
        Assert.Equal("1.0000", Grid(0, 0))
        Assert.Equal("4046.8730", Grid(0, 8))
    End Sub
End Class
