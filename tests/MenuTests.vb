' The Options menu and the grid's copy: copy, font, reset, and the settings kept from one start to the next.
Public Class MenuTests
    ''' <summary>
    ''' The registry key under which the program keeps its settings.
    ''' </summary>
    Private Const Key = "HKEY_CURRENT_USER\Software\Gardefen"

    ''' <summary>
    ''' Builds a single left-button click on column 0 of Row, for the grid's mouse-down and mouse-up
    ''' handlers.
    ''' </summary>
    Private Shared Function Mouse(ByVal Row As Integer) As DataGridViewCellMouseEventArgs
        Return New DataGridViewCellMouseEventArgs(0, Row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Function

    <Fact>
    Public Sub Ctrl_C_copies_the_row_under_the_mouse_and_a_drag_copies_one_row_as_another()
        Start()
        Choose(3, 4)
        Enter(4, "1")
        Dim View = Run(Function() Main.UnitGridView)

        ' Entering row 6 records it as the row under the mouse. Ctrl+C then copies that row's
        ' value and unit symbol to both the text box and the clipboard.
        Raise(Run(Function() Main), "UnitGridView_CellMouseEnter", View, New DataGridViewCellEventArgs(1, 6))
        Raise(Run(Function() Main), "UnitGridView_KeyDown", View, New KeyEventArgs(Keys.Control Or Keys.C))
        Assert.Equal("1000.0000 m", Run(Function() Main.CBRDtbx.Text))
        Assert.Equal("1000.0000 m", Run(Function() Clipboard.GetText()))

        ' Pressing on row 4 and releasing on row 6 writes an equation between the two rows.
        Raise(Run(Function() Main), "UnitGridView_CellMouseDown", View, Mouse(4))
        Raise(Run(Function() Main), "UnitGridView_CellMouseUp", View, Mouse(6))
        Assert.Equal("1.0000 km =1000.0000 m", Run(Function() Main.CBRDtbx.Text))
        Assert.Equal("1.0000 km =1000.0000 m", Run(Function() Clipboard.GetText()))

        ' Pressing and releasing on the same row clears the text box instead.
        Raise(Run(Function() Main), "UnitGridView_CellMouseDown", View, Mouse(6))
        Raise(Run(Function() Main), "UnitGridView_CellMouseUp", View, Mouse(6))
        Assert.Equal("", Run(Function() Main.CBRDtbx.Text))
    End Sub

    <Fact>
    Public Sub A_chosen_font_applies_to_the_window_and_the_status_bar_and_is_kept()
        Start()
        ' As the font dialog's OK does.
        Run(Sub()
                Main.Font = New Font("DejaVu Serif", 12, FontStyle.Bold Or FontStyle.Italic)
                Main.Refresh_Status_Bar()
            End Sub)
        ' The status label reads the font name, the size in points and the style.
        Assert.Equal("DejaVu Serif, 12 pt, Bold Italic", Run(Function() Main.FontStatusLabel.Text))
        ' Controls that take their font from the form, such as Subject, follow the change.
        Assert.Equal("DejaVu Serif", Run(Function() Main.Subject.Font.Name))

        ' The font survives a restart that keeps the registry.
        Start(Keep:=True)
        Assert.Equal("DejaVu Serif, 12 pt, Bold Italic", Run(Function() Main.FontStatusLabel.Text))
    End Sub

    <Fact>
    Public Sub Reset_All_Settings_returns_to_General_Area_in_the_default_format_and_font()
        Start()
        Choose(3, 4)
        Run(Sub()
                Global.Gardefen.UNITS.DisplayFormat = "Scientific"
                Global.Gardefen.UNITS.Decim = "2"
                Global.Gardefen.UNITS.TSepOption = True
                Main.Font = New Font("DejaVu Serif", 12)
                ' Reset is clicked after the format, decimals, separator and font have all been
                ' changed, so each assert below shows a default restored. The selection also moves
                ' from General Length to General Area.
                Main.ResetAllToolStripMenuItem.PerformClick()
            End Sub)

        Assert.Equal("General", Run(Function() Main.Subject.Text))
        Assert.Equal("Area", Run(Function() Main.Category.Text))
        Assert.Equal("1.0000", Grid(0, 0))
        Assert.Equal("Fixed, 4 decimals", Run(Function() Main.NumberFormatStatusLabel.Text))
        Assert.Equal(Control.DefaultFont, Run(Function() Main.Font))
    End Sub

    <Fact>
    Public Sub Exit_stores_the_settings_and_the_next_start_opens_with_them()
        Start()
        Choose(10, 12)
        Run(Sub()
                Global.Gardefen.UNITS.DisplayFormat = "Scientific"
                Global.Gardefen.UNITS.Decim = "2"
                Main.Location = New Point(40, 30)
                Main.ExitToolStripMenuItem.PerformClick()
            End Sub)

        ' Exit has written the subject index to the registry.
        Assert.Equal("10", Convert.ToString(Microsoft.Win32.Registry.GetValue(Key, "Subjindex", Nothing)))
        ' Zeroing the shared indices means the selection after the restart can only come from the
        ' stored values.
        Global.Gardefen.UNITS.Subjindex = 0
        Global.Gardefen.UNITS.Catindex = 0
        Start(Keep:=True)
        Assert.Equal("Mechanics", Run(Function() Main.Subject.Text))
        Assert.Equal("Torque", Run(Function() Main.Category.Text))
        Assert.Equal("Scientific, 2 decimals", Run(Function() Main.NumberFormatStatusLabel.Text))
        ' The window's position is restored as well.
        Assert.Equal(New Point(40, 30), Run(Function() Main.Location))
    End Sub
End Class
