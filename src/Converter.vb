' Runs a unit-converter window. It restores saved settings from the current user's registry, fills
' a 15-row grid with the units of the chosen subject and category, converts one entered value into
' every unit of that category, and writes the results back in the chosen number format. Control
' passes from the subject list to the category list to Convert_Units, which fills the shared
' Numberval array, and then to Format_Units, which writes that array into grid column 0.
' Subjindex, Catindex, Originindex and Originvalue are state that the handlers share and reset
' before each conversion. Load must add the grid rows and call Load_Units before
' Initialize_Converter. With Option Compare Text, checks against names such as "Temperature"
' ignore case.
Option Compare Text
Imports System.ComponentModel
Imports System.Runtime.InteropServices.Marshal
Imports System.Linq


Partial Friend Class Converter
    Inherits System.Windows.Forms.Form

    ' Days of the trial, counted from the install date.
    Private Const Trial_Period_Days As Integer = 30

    ''' <summary>
    ''' Rebuilds the subject list from the non-empty names in Subj and reselects the stored
    ''' Subjindex. That selection raises the subject handler and, through it, the category handler.
    ''' The category handler is then called directly, so the unit column is filled even when the
    ''' selection did not change. It finishes by converting a start value from the current origin
    ''' row.
    ''' </summary>
    Public Sub Initialize_Converter()
        With SubListBox
            .Items.Clear()
            For i = 0 To 15
                If Subj(i) <> "" Then .Items.Add(Subj(i))
            Next i
            .SelectedIndex = CInt(Subjindex)
        End With

        CatListBox_SelectedIndexChanged()

        ' Temperature starts at 0 and is converted with offsets. Every other category starts at 1,
        ' so each row shows how much of its unit equals one origin unit.
        If Cats(Subjindex, Catindex) = "Temperature" Then
            Originvalue = 0
        Else
            Originvalue = 1
        End If


        Convert_Units(Originvalue, Originindex, Subjindex, Catindex)

        Format_Units()

    End Sub  'Initialize_Converter

    ''' <summary>
    ''' Fills Numberval for every row whose short name SF is set, starting from Value in row
    ''' Orgindex; rows with an empty SF are left as they were. For a plain ratio, an origin SC of
    ''' 1000 and a Value of 2 give X = 0.002, so a row with SC 100 gets 0.2.
    ''' </summary>
    Public Sub Convert_Units(ByVal Value As Double, ByVal Orgindex As Integer, ByVal Sbindex As Long, ByVal Ctindex As Long)
        Dim k As Integer
        ' X is the value in the category's base unit, the unit whose SC is 1.
        Dim X As Double = Value / U(Sbindex, Ctindex, Orgindex).SC

        ' Four categories are not plain ratios. Their SC values hold each unit's value where the
        ' base unit reads 1, so their units are picked by row, in the order of UNITS.Load_Units.vb.
        Select Case Cats(Sbindex, Ctindex)
            Case "Fuel consumption"
                ' Rows 0 and 1 are volume per distance; the rest, distance per volume, are reciprocal.
                If Orgindex > 1 Then X = 1 / (Value * U(Sbindex, Ctindex, Orgindex).SC)
            ' Row 1 at 0.2 gives X = 0.2 / 0.8 = 0.25. Row 3 at 20 and row 4 at 80 give the same
            ' X. Rows 0 and 2 keep the plain ratio set above.
            Case "Moisture content"
                ' The base X is kg water/kg dry product; the wet-basis rows hold w = X / (1 + X).
                Select Case Orgindex
                    Case 1
                        X = Value / (1 - Value)
                    Case 3
                        X = Value / (100 - Value)
                    Case 4
                        X = (100 - Value) / Value
                End Select
            ' An API reading of 10 gives X = 141.5 / 141.5 = 1.
            Case "Gravity"
                ' The base is specific gravity; row 0 is Degree API = 141.5 / SG - 131.5.
                If Orgindex = 0 Then X = 141.5 / (Value + 131.5)
        End Select

        ' Each row first gets the plain ratio. The category cases below then overwrite the rows
        ' that are not plain ratios.
        For k = 0 To 15
            If U(Sbindex, Ctindex, k).SF <> "" Then
                Numberval(k) = X * U(Sbindex, Ctindex, k).SC
                Select Case Cats(Sbindex, Ctindex)
                    Case "Temperature"
                        ' Temperature ignores X. Each pair of units has its own factor and offset
                        ' in Tempscale and Tempoffset, indexed by origin row and target row.
                        Numberval(k) = Value * Tempscale(Orgindex, k) + Tempoffset(Orgindex, k)
                    Case "Fuel consumption"
                        ' A consumption of 20 in a distance-per-volume row with SC 1 gives X =
                        ' 0.05. A row with SC 2 then reads 1 / 0.1 = 10.
                        If k > 1 Then Numberval(k) = 1 / (X * U(Sbindex, Ctindex, k).SC)
                    Case "Moisture content"
                        ' With X = 0.25, rows 1, 3 and 4 read 0.2, 20 and 80, which inverts the
                        ' origin formulas above.
                        Select Case k
                            Case 1
                                Numberval(k) = X / (1 + X)
                            Case 3
                                Numberval(k) = 100 * X / (1 + X)
                            Case 4
                                Numberval(k) = 100 / (1 + X)
                        End Select
                    Case "Gravity"
                        ' X = 1 reads back as 141.5 - 131.5 = 10 degrees.
                        If k = 0 Then Numberval(k) = 141.5 / X - 131.5
                End Select
            End If
        Next k
    End Sub  'Convert_Units

    ''' <summary>
    ''' Writes Numberval into column 0 of each grid row, using DisplayFormat and Decim decimals.
    ''' Rows without a unit are blanked, so values from a previous category do not remain.
    ''' </summary>
    Public Sub Format_Units()
        Dim k As Integer
        Dim E As Integer
        Dim M As Double
        ' Digits holds Decim zeros, so a Decim of 4 gives the scientific pattern "0.0000E+00", and
        ' 12345 shows as 1.2345E+04.
        Dim Digits As String = New String("0"c, CInt(Decim))

        With UnitGridView
            For k = 0 To .Rows.Count - 1
                If U(Subjindex, Catindex, k).SF = "" Then
                    .Item(0, k).Value = ""
                Else
                    Select Case DisplayFormat
                        Case "Scientific"
                            .Item(0, k).Value = Numberval(k).ToString("0." & Digits & "E+00")
                        Case "Engineering"
                            ' The exponent is a multiple of 3, so the mantissa runs from 1 to below 1000.
                            E = 0
                            ' Zero, infinity and NaN keep E = 0, because Log10 gives no usable
                            ' exponent for them.
                            If Numberval(k) <> 0 And Not Double.IsInfinity(Numberval(k)) And Not Double.IsNaN(Numberval(k)) Then
                                ' For 12345, Log10 is about 4.09 and floor(1.36) = 1, so E = 3 and
                                ' the mantissa is 12.345. For 0.00123, floor(-0.97) = -1, so E =
                                ' -3 and the mantissa is 1.23.
                                E = 3 * CInt(Math.Floor(Math.Log10(Math.Abs(Numberval(k))) / 3))
                                ' Rounding can carry the mantissa to 1000. For example, 999.996 at
                                ' 2 decimals rounds to 1000.00, so E moves up to 3 and the value
                                ' shows as 1.00E+03.
                                If Math.Round(Math.Abs(Numberval(k) / 10 ^ E), CInt(Decim)) >= 1000 Then E += 3
                            End If
                            M = Numberval(k) / 10 ^ E
                            ' The custom format "+00;-00" writes a sign and two digits, so E = 3
                            ' gives E+03 and E = -6 gives E-06.
                            .Item(0, k).Value = M.ToString("F" & Decim) & "E" & E.ToString("+00;-00")
                        Case Else
                            ' Fixed and any other format: N adds the current culture's group
                            ' separators and F does not; both use Decim decimals.
                            If TSepOption Then
                                .Item(0, k).Value = Numberval(k).ToString("N" & Decim)
                            Else
                                .Item(0, k).Value = Numberval(k).ToString("F" & Decim)
                            End If
                    End Select
                End If
            Next k
        End With
    End Sub  'Format_Units

    ''' <summary>
    ''' The startup order matters. Registry settings come before the font and the license check that
    ''' use them. The grid rows exist before any method writes into them. ConverterHasLoaded is set
    ''' only after Initialize_Converter, so the restored category survives the first subject
    ''' selection.
    ''' </summary>
    Public Sub Converter_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' The board serial is read first because the license check below is made against it.
        MotherboardID = MBSerialNumber()

        Get_Registry_Settings()

        If Not FontObject Is Nothing Then Font = DeserializeFontObject(CType(FontObject, String))

        LicenseKeyIsValid = IsValidLicenseKey(LicenseKey, MotherboardID)
        ' Remaining_Days depends on DemoInstallDate, which Get_Registry_Settings reads or creates.
        Get_Remaining_Days()

        ' If the registry left Decim unset, the defaults supply the subject, category and number
        ' format.
        If IsNothing(Decim) Then
            Get_Default_Settings()
        End If

        'Add 15 empty rows to Unit GridView
        Dim i As Int32 = 0
        ' Add returns the new row's index. The loop stops once index 14 is added, leaving 15 rows
        ' numbered 0 to 14.
        Do
            With UnitGridView.Rows
                i = .Add(New Object() {""})
            End With
            i += 1
        Loop Until i > 14
        ' Mono draws the first row a pixel shorter than the rest, too short at 18 to show its text.
        UnitGridView.Rows(0).Height = 19

        Load_Units()

        Initialize_Converter()

        ' Started after Load_Units, because DoWork reads U, Subj and Cats to build the search
        ' table.
        BackgroundWorker1.RunWorkerAsync()

        ConverterHasLoaded = True

        ' A saved position that is missing, negative, or past 80 percent of the screen width or
        ' height centres the form instead. On a 1920-pixel-wide screen, any X above 1536 is
        ' rejected.
        If IsNothing(XLocation) Or IsNothing(YLocation) Or XLocation < 0 Or YLocation < 0 _
            Or
         XLocation > 0.8 * My.Computer.Screen.Bounds.Size.Width Or
         YLocation > 0.8 * My.Computer.Screen.Bounds.Size.Height Then
            CenterToScreen()
        Else
            Location = New System.Drawing.Point(XLocation, YLocation)
        End If


        Refresh_Status_Bar()
        Show()

    End Sub

    ''' <summary>
    ''' Shows the number format, such as "Fixed, 4 decimals, separator", and the font as name, size
    ''' and style. Styles that include Underline or Strikeout match no case and show no style word.
    ''' </summary>
    Public Sub Refresh_Status_Bar()
        Dim S As String
        If TSepOption Then
            S = ", separator"
        Else
            S = ""
        End If
        NumberFormatStatusLabel.Text = DisplayFormat & ", " & Decim & " decimals" & S
        Dim T As String
        Select Case Font.Style
            Case FontStyle.Regular
                T = ", Regular"
            Case FontStyle.Bold
                T = ", Bold"
            Case FontStyle.Italic
                T = ", Italic"
            Case FontStyle.Bold Or FontStyle.Italic
                T = ", Bold Italic"
            Case Else
                T = ""

        End Select
        FontStatusLabel.Text = Font.Name & ", " & Font.Size & " pt" & T

    End Sub 'Refresh_Status_Bar


    Private Sub Quickmenu_Click()
        QINST.Show()
    End Sub  'Quickmenu_Click

    ''' <summary>
    ''' Fills the category list from the chosen subject's non-empty names among its first 13 slots.
    ''' During startup Catindex keeps its restored value; after load, a new subject always opens at
    ''' its first category. Setting CatListBox.SelectedIndex raises the category handler, which does
    ''' the conversion.
    ''' </summary>
    Private Sub SubListBox_SelectedIndexChanged() Handles SubListBox.SelectedIndexChanged  'Enables unit selection
        With Unittable
            .Text = ""
        End With

        Subjindex = SubListBox.SelectedIndex
        Subject.Text = SubListBox.Text

        With CatListBox
            .Items.Clear()
            For j = 0 To 12
                If Cats(Subjindex, j) <> "" Then .Items.Add(Cats(Subjindex, j))
            Next j
        End With
        If ConverterHasLoaded Then Catindex = 0
        CatListBox.SelectedIndex = CInt(Catindex)
    End Sub

    ''' <summary>
    ''' Puts the chosen category's short unit names into column 1, with the long names as tooltips.
    ''' Outside a search, it then converts a start value from row 0 and highlights that row.
    ''' </summary>
    Private Sub CatListBox_SelectedIndexChanged() Handles CatListBox.SelectedIndexChanged
        Dim k As Integer

        Catindex = CatListBox.SelectedIndex
        Category.Text = CatListBox.Text

        ' Column 1 lists the units, with the long name as the tooltip; rows past the last unit are blank.
        With UnitGridView
            For k = 0 To .Rows.Count - 1
                .Item(1, k).Value = U(Subjindex, Catindex, k).SF
                .Item(1, k).ToolTipText = U(Subjindex, Catindex, k).LF
            Next k
        End With

        ' Unitfinder moves the lists and converts from its own unit.
        If FindInProgress Then Exit Sub

        ' The previous origin row belongs to another unit list, so the new category starts from
        ' row 0.
        Originindex = 0
        If Cats(Subjindex, Catindex) = "Temperature" Then
            Originvalue = 0
        Else
            Originvalue = 1
        End If

        Convert_Units(Originvalue, Originindex, Subjindex, Catindex)

        Format_Units()
        Recolor_Grid(Originindex)
    End Sub  'CatListBox_SelectedIndexChanged

    Private Sub Unitlabel_Keypress()
    End Sub

    ''' <summary>
    ''' A click in column 1 makes that unit the origin and resets the values to one unit (0 for
    ''' temperature). A click in column 0 clears the value cell and opens it for typing; the Enter
    ''' key is then handled in UnitGridView_KeyUp.
    ''' </summary>
    Private Sub UnitGridView_CellClick(ByVal sender As System.Windows.Forms.DataGridView, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UnitGridView.CellClick

        ' A blank cell is either a row past the last unit or a value cell already cleared for
        ' typing, so the click is ignored.
        If UnitGridView.CurrentCell.Value = "" Then Exit Sub

        If e.ColumnIndex = 1 Then
            Originindex = e.RowIndex
            If Cats(Subjindex, Catindex) = "Temperature" Then      'Initialisatiewaarde van originvalue verschillend naargelang subject, als eerste waarde steken we "temperature" in
                Originvalue = 0
            Else
                Originvalue = 1
            End If

            Convert_Units(Originvalue, Originindex, Subjindex, Catindex)

            Format_Units()

        Else
            Dim row As Integer = e.RowIndex

            ' Format_Units restores any value cell cleared by an earlier click before this row is
            ' highlighted and cleared for input.
            Format_Units()
            Recolor_Grid(row)
            With UnitGridView
                .CurrentCell = UnitGridView(0, row)
                .CurrentCell.Value = ""
                .BeginEdit(True)
            End With

        End If
    End Sub  'UnitGridView_CellClick


    Private Sub UnitGridView_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub UnitGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub

    Private Sub UnitGridView_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
    End Sub

    ''' <summary>
    ''' Fallback used when no settings were saved: subject 3, the first category, fixed format with
    ''' 4 decimals, no separator and no license key.
    ''' </summary>
    Public Sub Get_Default_Settings()
        Subjindex = 3 'if subject is "globaal", opent applicatie in globaal subject
        Catindex = 0
        DisplayFormat = "Fixed"
        Decim = 4
        TSepOption = False
        LicenseKey = ""
    End Sub
    ''' <summary>
    ''' Reads each saved setting from the program's key under HKEY_CURRENT_USER. GetValue returns
    ''' the given default when the key or value is missing, so CLng turns a missing index into 0.
    ''' </summary>
    Public Sub Get_Registry_Settings()
        Subjindex = CLng(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Subjindex", Nothing))
        Catindex = CLng(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Catindex", Nothing))
        DisplayFormat = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Displayformat", Nothing)
        Decim = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Decim", Nothing)
        TSepOption = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Separator", TSepOption)
        LicenseKey = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "LicenseKey", "")
        XLocation = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "XLocation", Nothing)
        YLocation = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "YLocation", Nothing)
        FontObject = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Appfont", Nothing)
        DemoInstallDate = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Gardefen", "Demo210InstallDate", Nothing)
        ' On first run the install date is missing, so the current time is written under two value
        ' names and used at once; later runs read it back.
        If DemoInstallDate = Nothing Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "DemoInstallDate", Now)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Demo210InstallDate", Now)
            DemoInstallDate = Now
        End If
    End Sub 'Get_Registry_Settings

    Public Function MBSerialNumber() As String
        ' The board's serial number from WMI. Mono has no WMI and throws NotImplementedException;
        ' the ID is then empty and the program still starts.
        Try
            For Each Board As System.Management.ManagementObject In New System.Management.ManagementObjectSearcher("SELECT SerialNumber FROM Win32_BaseBoard").Get()
                ' Only the first board is used, because the loop returns on it; if WMI reports no
                ' board, the empty string below is returned.
                Return CStr(Board("SerialNumber"))
            Next
        Catch ex As NotImplementedException
        End Try
        Return ""
    End Function 'MBSerialNumber

    Public Sub Get_Remaining_Days()
        ' Only whole days count. An install 10.9 days ago gives 30 - 10 = 20, and after 30 days
        ' the result turns negative.
        Remaining_Days = Trial_Period_Days - Now.Subtract(DemoInstallDate).Days
    End Sub 'Get_Remaining_Days

    ''' <summary>
    ''' Stores the values that Get_Registry_Settings reads back. The form's Left and Top are saved
    ''' as the position and the font as an invariant string; the license key and install date are
    ''' not written here.
    ''' </summary>
    Public Sub Save_Registry_Settings()
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Subjindex", Subjindex)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Catindex", Catindex)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Displayformat", DisplayFormat)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Decim", Decim)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Separator", TSepOption)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "XLocation", Left)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "YLocation", Top)

        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gardefen", "Appfont", SerializeFontObject(Font))

    End Sub 'Save_Registry_Settings


    Private Sub Converter_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Saving on Closing keeps the last subject, category, format, position and font for the
        ' next start.
        Save_Registry_Settings()
    End Sub 'Converter_Closing

    ''' <summary>
    ''' Uses the same defaults as Get_Default_Settings, except that the license key is kept and the
    ''' font returns to the default. Nothing reaches the registry until the form closes.
    ''' </summary>
    Private Sub ResetAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetAllToolStripMenuItem.Click

        Subjindex = 3 'if subject is "globaal", opent applicatie in globaal subject
        Catindex = 0
        DisplayFormat = "Fixed"
        Decim = 4
        TSepOption = False
        Font = DefaultFont

        Initialize_Converter()
        Refresh_Status_Bar()

    End Sub 'ResetAllToolstripmenuitem_click

    Private Sub UnitGridView_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub UnitGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub
    Private Sub UnitGridView_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

    End Sub
    ''' <summary>
    ''' Gives the origin row the tooltip background colour and every other row white, then focuses
    ''' the grid. An Orgindex outside 0 to 14 leaves all rows white.
    ''' </summary>
    Public Sub Recolor_Grid(ByVal Orgindex As Integer)
        With UnitGridView
            Dim row As Integer
            .CurrentCell = .Item(1, 13)

            For row = 0 To .Rows.Count - 1      'Kleur terug zetten van vorige rij 
                With UnitGridView
                    If row = Orgindex Then
                        .Rows(row).DefaultCellStyle.BackColor = SystemColors.Info
                    Else
                        .Rows(row).DefaultCellStyle.BackColor = Color.White
                    End If
                End With
            Next row
        End With
        UnitGridView.Select()
    End Sub
    Private Sub LicenseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Gardefenfrm.ShowDialog()
    End Sub  'LicenseToolStripMenuItem_Click

    Private Sub CatListBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UnitGridView_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs)
    End Sub

    Private Sub UnitGridView_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs)

    End Sub

    ''' <summary>
    ''' A click on a numeric value cell clears all cell-level highlights and marks that row. It then
    ''' opens the emptied cell for editing without selecting its content. Cell styles override the
    ''' row colours that Recolor_Grid sets, so they are reset here.
    ''' </summary>
    Private Sub UnitGridView_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UnitGridView.CellContentClick

        Dim i As Int32

        If e.ColumnIndex = 0 Then
            If Not IsNumeric(UnitGridView.CurrentCell.Value) Then Exit Sub

            With UnitGridView
                For i = 0 To .Rows.Count - 1
                    .Item(0, i).Style.BackColor = Color.White
                    .Item(1, i).Style.BackColor = Color.White
                Next i

                .Item(0, e.RowIndex).Style.BackColor = SystemColors.Info
                .Item(1, e.RowIndex).Style.BackColor = SystemColors.Info
                .CurrentCell.Value = ""
                .BeginEdit(False)
            End With
        End If

    End Sub  'UnitGridView_CellContentClick

    ''' <summary>
    ''' Enter converts the typed value from the row that was just edited.
    ''' </summary>
    Private Sub UnitGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitGridView.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' By the time KeyUp arrives, the grid has moved the current cell one row down, so the
            ' edited row is the one above it.
            Originindex = (UnitGridView.CurrentCell.RowIndex) - 1
            Dim S As String
            Dim Newoneshot As Double
            ' Spaces are removed before parsing, and any text that is still not numeric is
            ' replaced by 1.
            S = UnitGridView.Item(0, Originindex).Value.replace(" ", "")
            If Not IsNumeric(S) Then
                MsgBox("Input must be a number.", , "Invalid Input")
                S = "1"
            End If
            Newoneshot = CDbl(S)

            ' Per the messages, rows 0 to 3 hold Celsius, Fahrenheit, Kelvin and Rankine. A value
            ' below absolute zero becomes 0 in that unit, so -300 in row 0 converts as 0.
            If Cats(Subjindex, Catindex) = "Temperature" Then      'Initialisatiewaarde van originvalue verschillend naargelang subject, als eerste waarde steken we "temperature" in
                Select Case Originindex
                    Case 0
                        If Newoneshot < -273.15 Then
                            MsgBox("Celsius temperature cannot be less than -273.15 (absolute zero).", , "Invalid Input")
                            Newoneshot = 0
                        End If

                    Case 1
                        If Newoneshot < -459.67 Then
                            MsgBox("Fahrenheit temperature cannot be less than -459.67 (absolute zero).", , "Invalid Input")
                            Newoneshot = 0
                        End If

                    Case 2
                        If Newoneshot < 0 Then
                            MsgBox("Kelvin temperature cannot be less than 0 (absolute zero).", , "Invalid Input")
                            Newoneshot = 0
                        End If

                    Case 3
                        If Newoneshot < 0 Then
                            MsgBox("Rankine temperature cannot be less than 0 (absolute zero).", , "Invalid Input")
                            Newoneshot = 0
                        End If

                End Select
            End If


            Convert_Units(Newoneshot, Originindex, Subjindex, Catindex)

            Format_Units()

            e.Handled = True
        End If


    End Sub  'UnitGridView_KeyUp

    Private Sub QuickInstructionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        QINST.Show()

    End Sub  'QuickInstructionsToolStripMenuItem_Click

    ''' <summary>
    ''' Remembers the row under the mouse for Ctrl+C and shows the long-name tooltips only over the
    ''' unit column.
    ''' </summary>
    Private Sub UnitGridView_CellMouseEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UnitGridView.CellMouseEnter

        ClipboardRowIndex = e.RowIndex

        UnitGridView.ShowCellToolTips = (e.ColumnIndex = 1)


    End Sub

    Private Sub ClipBoardLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DecimalLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The row where a mouse press starts becomes the drag source read in CellMouseUp.
    ''' </summary>
    Private Sub UnitGridView_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles UnitGridView.CellMouseDown
        DragIndex = e.RowIndex


    End Sub

    Private Sub ClipBoardLabel_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)

    End Sub

    Private Sub UnitGridView_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles UnitGridView.DragEnter

    End Sub

    Private Sub UnitGridView_KeyDown(ByVal sender As System.Windows.Forms.DataGridView, ByVal e As System.Windows.Forms.KeyEventArgs) Handles UnitGridView.KeyDown
        ' Ctrl+C with no other modifier copies the value and unit of the row under the mouse, not
        ' the selected row, as in "3.2808 ft".
        If e.KeyCode = Keys.C AndAlso e.Modifiers = Keys.Control Then
            CBRDtbx.Text = UnitGridView.Item(0, ClipboardRowIndex).Value & " " & UnitGridView.Item(1, ClipboardRowIndex).Value

            My.Computer.Clipboard.SetText(CBRDtbx.Text)
            e.Handled = True
        End If

    End Sub

    Private Sub StatusStrip1_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)

    End Sub

    Private Sub StatusStrip1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)

        e.Effect = DragDropEffects.Copy

    End Sub

    Private Sub StatusStrip1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)

    End Sub

    Private Sub UnitGridView_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles UnitGridView.DragOver

    End Sub

    Private Sub UnitGridView_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles UnitGridView.CellMouseUp


        DropIndex = e.RowIndex


        ' Releasing on another row copies both rows as an equation, such as "1.0000 m =3.2808 ft",
        ' with no space after the equals sign. Releasing on the same row clears the text.
        If Not DropIndex = DragIndex Then
            CBRDtbx.Text = UnitGridView.Item(0, DragIndex).Value & " " & UnitGridView.Item(1, DragIndex).Value & " =" & UnitGridView.Item(0, DropIndex).Value & " " & UnitGridView.Item(1, DropIndex).Value

            My.Computer.Clipboard.SetText(CBRDtbx.Text)

            ' A drag from the origin row reapplies its highlight and returns focus to the grid.
            If DragIndex = Originindex Then
                Recolor_Grid(Originindex)
            End If
        Else
            CBRDtbx.Text = ""
        End If

    End Sub

    Private Sub QuickInstructionsToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuickInstructionsToolStripMenuItem.Click
        ' Opens the instructions window 200 pixels left of and 100 pixels above the converter's
        ' corner.
        QINST.Location = New Point(Left - 200, Top - 100)


        QINST.Show()

    End Sub

    Private Sub LicenseToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles LicenseToolStripMenuItem.Click
        Gardefenfrm.ShowDialog()
    End Sub

    Private Sub UnitGridView_MouseEnter(ByVal sender As System.Windows.Forms.DataGridView, ByVal e As System.EventArgs) Handles UnitGridView.MouseEnter


    End Sub

    Private Sub UnitGridView_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles UnitGridView.MouseWheel


    End Sub

    Private Sub SubListBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubListBox.SelectedIndexChanged

    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click

    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click

    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FontToolStripMenuItem.Click
        ' The dialog opens with the current font. Only a confirmed choice changes the form font
        ' and the status bar.
        FontDialog1.Font = Font

        If Not FontDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Font = FontDialog1.Font
            Refresh_Status_Bar()
        End If

    End Sub


    ''' <summary>
    ''' Turns a saved font string back into a Font with the invariant-culture FontConverter. On any
    ''' failure, the form's current font is kept.
    ''' </summary>
    Private Function DeserializeFontObject(ByVal Fnt As String) As Font

        Dim FontConv As FontConverter = New FontConverter

        Try
            Return CType(FontConv.ConvertFromInvariantString(Fnt), Font)
        Catch
            Return Font
        End Try

    End Function

    ''' <summary>
    ''' Inverse of DeserializeFontObject; an empty string is returned if the conversion fails.
    ''' </summary>
    Private Function SerializeFontObject(ByVal Fnt As Font) As String

        Dim FontConv As FontConverter = New FontConverter

        Try
            Return FontConv.ConvertToInvariantString(Fnt)
        Catch
            Return String.Empty
        End Try
    End Function

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub



    Private Sub SearchToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem1.Click
        Unitfinder.ShowDialog()
    End Sub



    Private Sub NumberFormatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumberFormatToolStripMenuItem.Click
        DISPFRM.ShowDialog()
    End Sub

    Private Sub ToolStripStatusLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel1.Click

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Builds the table that Unitfinder searches: one row for each unit, with its indexes first.
        Dim Table As New System.Data.DataTable
        Dim Sb As Integer, Ct As Integer, k As Integer

        With Table.Columns
            .Add("Subjindex", GetType(Integer))
            .Add("Catindex", GetType(Integer))
            .Add("Unitindex", GetType(Integer))
            .Add("Unitname", GetType(String))
            .Add("Subject", GetType(String))
            .Add("Category", GetType(String))
        End With

        ' All 16 subjects, 16 categories and 16 unit rows are scanned (4096 slots). Only slots
        ' with a short name become rows, and the stored name is the long one.
        For Sb = 0 To 15
            For Ct = 0 To 15
                For k = 0 To 15
                    If U(Sb, Ct, k).SF <> "" Then Table.Rows.Add(Sb, Ct, k, U(Sb, Ct, k).LF, Subj(Sb), Cats(Sb, Ct))
                Next k
            Next Ct
        Next Sb

        ' The table is assigned inside DoWork on the worker thread. RunWorkerCompleted adds
        ' nothing afterwards.
        dtUnits = Table
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub
End Class
