' General is subject 3: its Fuel consumption is category 3, Length 4 (km row 4, m row 6) and
' Temperature 9 (rows degree C, degree F, K, degree R).
Public Class ConversionTests
    <Fact>
    Public Sub Choosing_a_subject_and_category_lists_its_units_converted_from_the_first()
        Start()

        ' Subject 0, category 0 is Mass concentration. Its first unit starts at 1, so row 6 reads
        ' 1000, and the label cell in column 1 carries the full unit name as its tooltip.
        Choose(0, 0)
        Assert.Equal("Mass concentration", Run(Function() Main.Category.Text))
        Assert.Equal("gram/cubic centimeter", Run(Function() Main.UnitGridView.Item(1, 0).ToolTipText))
        Assert.Equal("1.0000", Grid(0, 0))
        Assert.Equal("1000.0000", Grid(0, 6))
        ' Labels may hold Chr(179), a superscript three, so cubic units print as yd³.
        Assert.Equal("ton/yd" & Chr(179), Grid(1, 10))
        ' The category ends at row 10, and row 11 is left blank in both columns.
        Assert.Equal("", Grid(0, 11))
        Assert.Equal("", Grid(1, 11))

        ' Temperature starts its first unit, degree C, at 0 rather than 1, so degree F reads 32.
        Choose(3, 9)
        Assert.Equal("0.0000", Grid(0, 0))
        Assert.Equal("32.0000", Grid(0, 1))
    End Sub

    <Fact>
    Public Sub A_value_typed_in_a_row_converts_every_unit()
        Start()
        Choose(3, 4)

        ' A valid entry opens no message box, so no captions come back.
        Assert.Empty(Enter(4, "1"))

        ' 1 km in row 4 gives 1000 m in row 6, and row 2 gets its own factor from the same entry.
        Assert.Equal("1000.0000", Grid(0, 6))
        Assert.Equal("3280.8399", Grid(0, 2))
    End Sub

    <Fact>
    Public Sub Temperatures_convert_with_offsets_from_every_scale()
        Start()
        Choose(3, 9)

        ' Each entry becomes the origin on its own scale. 100 degree C gives 212 F, 373.15 K and
        ' 671.67 R; −40 is where C and F meet; 0 K and 491.67 R bring the other scales to absolute
        ' zero and to the ice point.
        Enter(0, "100")
        Assert.Equal({"100.0000", "212.0000", "373.1500", "671.6700"}, {Grid(0, 0), Grid(0, 1), Grid(0, 2), Grid(0, 3)})
        Enter(1, "-40")
        Assert.Equal({"-40.0000", "-40.0000", "233.1500", "419.6700"}, {Grid(0, 0), Grid(0, 1), Grid(0, 2), Grid(0, 3)})
        Enter(2, "0")
        Assert.Equal({"-273.1500", "-459.6700", "0.0000", "0.0000"}, {Grid(0, 0), Grid(0, 1), Grid(0, 2), Grid(0, 3)})
        Enter(3, "491.67")
        Assert.Equal({"0.0000", "32.0000", "273.1500", "491.6700"}, {Grid(0, 0), Grid(0, 1), Grid(0, 2), Grid(0, 3)})
    End Sub

    <Fact>
    Public Sub Input_that_is_not_a_number_or_below_absolute_zero_is_refused_with_a_message()
        Start()
        Choose(3, 4)
        ' A non-number brings a message captioned Invalid Input and leaves the earlier values: row
        ' 4 is still 1 and row 6 is still 1000.
        Assert.Equal({"Invalid Input"}, Enter(4, "abc"))
        Assert.Equal("1.0000", Grid(0, 4))
        Assert.Equal("1000.0000", Grid(0, 6))

        Choose(3, 9)
        ' −300 degree C is below absolute zero and is refused the same way, with the grid left at
        ' its 0 degree C start.
        Assert.Equal({"Invalid Input"}, Enter(0, "-300"))
        Assert.Equal("0.0000", Grid(0, 0))
        Assert.Equal("32.0000", Grid(0, 1))
        ' After −1 K is refused, row 0 reads −273.15, the Celsius value of 0 K.
        Assert.Equal({"Invalid Input"}, Enter(2, "-1"))
        Assert.Equal("-273.1500", Grid(0, 0))
    End Sub

    <Fact>
    Public Sub Clicking_a_unit_label_makes_it_the_origin_at_one_or_zero_for_temperature()
        Start()
        Choose(3, 4)
        ' Clicking the label of row 6 makes m the origin at 1, so km in row 4 drops to 0.001.
        Click(1, 6)
        Assert.Equal("1.0000", Grid(0, 6))
        Assert.Equal("0.0010", Grid(0, 4))

        Choose(3, 9)
        ' For temperature the clicked unit starts at 0, so 0 K puts degree C at −273.15.
        Click(1, 2)
        Assert.Equal("0.0000", Grid(0, 2))
        Assert.Equal("-273.1500", Grid(0, 0))
    End Sub

    ''' <summary>
    ''' Selects the cell first, then calls the form's private CellClick handler with the arguments a
    ''' click on that cell would pass.
    ''' </summary>
    Private Sub Click(ByVal Column As Integer, ByVal Row As Integer)
        Run(Sub() Main.UnitGridView.CurrentCell = Main.UnitGridView.Item(Column, Row))
        Raise(Run(Function() Main), "UnitGridView_CellClick", Run(Function() Main.UnitGridView), New DataGridViewCellEventArgs(Column, Row))
    End Sub

    <Fact>
    Public Sub The_number_format_dialog_reformats_the_grid_and_the_status_bar()
        Start()
        Choose(3, 4)
        ' 1234.5 m in row 6 is wide enough to show a thousands separator.
        Enter(6, "1234.5")

        Answering(Sub() Main.NumberFormatToolStripMenuItem.PerformClick(),
                  Sub(Dialog)
                      ' Index 0 is Fixed, and decimals index 2 gives two decimals, as the status
                      ' text asserted below shows.
                      Dim Format = CType(Dialog, Global.Gardefen.DISPFRM)
                      Format.NumFormatCombo.SelectedIndex = 0
                      Format.ThousandSepChbx.Checked = True
                      Format.Decimcombo.SelectedIndex = 2
                      Format.OKButton.PerformClick()
                  End Sub)

        Assert.Equal("1,234.50", Grid(0, 6))
        ' The status bar spells out the format, the decimals and the separator.
        Assert.Equal("Fixed, 2 decimals, separator", Run(Function() Main.NumberFormatStatusLabel.Text))

        ' Cancel keeps the separator, even after a format without one was picked.
        Answering(Sub() Main.NumberFormatToolStripMenuItem.PerformClick(),
                  Sub(Dialog)
                      Dim Format = CType(Dialog, Global.Gardefen.DISPFRM)
                      Format.NumFormatCombo.SelectedIndex = 1
                      Format.CancelButton.PerformClick()
                  End Sub)
        ' Entering the value again reformats the row, which shows the separator outlived the
        ' cancelled dialog.
        Enter(6, "1234.5")
        Assert.Equal("1,234.50", Grid(0, 6))
    End Sub

    <Fact>
    Public Sub Each_display_format_writes_its_own_notation()
        Start()
        Choose(3, 4)
        Enter(6, "1234.5")

        ' 1234.5 gives 1234.50 in Fixed and 1,234.50 with the separator. Scientific and
        ' engineering agree at E+03 because 3 is already a multiple of three. Row 1 holds 123450,
        ' which engineering writes as 123.45 with exponent 3.
        Assert.Equal({"1234.50", "1,234.50", "1.23E+03", "1.23E+03", "123.45E+03"},
                     {Shown("Fixed", "2", False, 6), Shown("Fixed", "2", True, 6), Shown("Scientific", "2", False, 6),
                      Shown("Engineering", "2", False, 6), Shown("Engineering", "2", False, 1)})
        ' For 0.00123 m, engineering keeps exponent −3 with mantissa 1.23. The km row's 1.23E-06
        ' already sits on a multiple of three, and scientific with 0 decimals rounds it to 1E-06.
        Enter(6, "0.00123")
        Assert.Equal({"1.23E-03", "1.23E-06", "1E-06"},
                     {Shown("Engineering", "2", False, 6), Shown("Engineering", "2", False, 4), Shown("Scientific", "0", False, 4)})
        ' A mantissa that rounds up to 1000 moves to the next exponent.
        Enter(6, "999.9996")
        ' 999.9996 rounds to 1000.00 at two decimals, so the result is 1.00E+03 and not
        ' 1000.00E+00.
        Assert.Equal("1.00E+03", Shown("Engineering", "2", False, 6))
    End Sub

    ''' <summary>
    ''' Sets the shared format fields directly and calls Format_Units, reformatting the grid without
    ''' the dialog. Being shared, the fields stay set for the calls that follow.
    ''' </summary>
    Private Function Shown(ByVal Format As String, ByVal Decimals As String, ByVal Separator As Boolean, ByVal Row As Integer) As String
        Run(Sub()
                Global.Gardefen.UNITS.DisplayFormat = Format
                Global.Gardefen.UNITS.Decim = Decimals
                Global.Gardefen.UNITS.TSepOption = Separator
                Main.Format_Units()
            End Sub)
        Return Grid(0, Row)
    End Function

    <Fact>
    Public Sub Categories_that_are_not_plain_ratios_convert_by_their_own_rules()
        Start()
        ' Fuel consumption: l/100 km (row 0) against mpg (row 3), a reciprocal.
        Choose(3, 3)
        ' With l/100 km at its starting 1, row 3 shows 235.2146 mpg. Being a reciprocal, 10 mpg
        ' gives 235.2146/10 = 23.5215 l/100 km.
        Assert.Equal("235.2146", Grid(0, 3))
        Enter(3, "10")
        Assert.Equal("23.5215", Grid(0, 0))
        Assert.Equal("0.2352", Grid(0, 1))

        ' Moisture content: rows kg/kg d. p., kg/kg w. p., % d. b., % w. b., % solids.
        Choose(5, 8)
        ' 0.25 kg of water per kg of dry solids gives 0.25/1.25 = 0.2 per kg wet, 25 % and 20 % on
        ' those two bases, and 80 % solids.
        Enter(0, "0.25")
        Assert.Equal({"0.2500", "0.2000", "25.0000", "20.0000", "80.0000"}, {Grid(0, 0), Grid(0, 1), Grid(0, 2), Grid(0, 3), Grid(0, 4)})
        ' Entering 80 % solids runs the rules backwards to 0.25 kg/kg on the dry basis.
        Enter(4, "80")
        Assert.Equal("0.2500", Grid(0, 0))

        ' Gravity: Degree API (row 0) against specific gravity (row 3).
        Choose(11, 2)
        ' Degree API is 141.5/SG − 131.5. 30 API gives 141.5/161.5 = 0.8762, and SG 1 gives 10.
        Enter(0, "30")
        Assert.Equal("0.8762", Grid(0, 3))
        Enter(3, "1")
        Assert.Equal("10.0000", Grid(0, 0))

        ' Mass flux: kg/m2-s (row 3) against lb/ft2-s (row 5).
        Choose(5, 7)
        ' Clicking the kg/m2-s label sets it to 1, which is 0.2048 lb/ft2-s at four decimals.
        Click(1, 3)
        Assert.Equal("0.2048", Grid(0, 5))
    End Sub
End Class
