Option Compare Text
Public Class Unitfinder

    Private Sub UnitFinder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '------------------------------------------------------------------------------------------------------------------------------
        ' SUBROUTINE: Initializes various aspects of Unit Finder
        '------------------------------------------------------------------------------------------------------------------------------
        PromptTextBox.Clear()
        With FinderGridview
            .DataSource = UNITS.dtUnits
            ' Columns 0 to 2 hold the subject, category and unit indexes that the OK handler reads
            ' back, so they must stay at these positions even while hidden.
            .Columns(0).Visible = False
            .Columns(1).Visible = False
            .Columns(2).Visible = False
            .Columns(3).Width = 280
            .Columns(3).HeaderText = "Unit Name"
            .Columns(4).Width = 150
            .Columns(4).HeaderText = "Subject"
            .Columns(5).Width = 150
            .Columns(5).HeaderText = "Category"
        End With
        PromptTextBox.Select()
    End Sub

    Private Sub PromptTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PromptTextBox.TextChanged
        '------------------------------------------------------------------------------------------------------------------------------
        ' SUBROUTINE: Updates program when the prompt text changes
        '------------------------------------------------------------------------------------------------------------------------------
        ' The grid is bound to dtUnits, so filtering its DefaultView filters the grid. Typing
        ' "50%" gives the filter Unitname LIKE '%50[%]%'.
        UNITS.dtUnits.DefaultView.RowFilter = "Unitname" & " LIKE " & "'%" & EscapeLikeValue(PromptTextBox.Text) & "%'"

    End Sub

    ''' <summary>
    ''' Wrapping wildcard and bracket characters in brackets makes them literal in a LIKE pattern.
    ''' Quotes are doubled because the value sits inside a quoted literal, so "a'b*" becomes
    ''' "a''b[*]".
    ''' </summary>
    Private Shared Function EscapeLikeValue(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each ch As Char In value
            Select Case ch
                Case "["c, "]"c, "*"c, "%"c
                    sb.Append("[").Append(ch).Append("]")
                Case "'"c
                    sb.Append("''")
                Case Else
                    sb.Append(ch)
            End Select
        Next
        Return sb.ToString()
    End Function

    Private Sub UnitListBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        '------------------------------------------------------------------------------------------------------------------------------
        ' SUBROUTINE: Causes clear of the text in PromptTextBox upon click action
        '------------------------------------------------------------------------------------------------------------------------------
        PromptTextBox.Text = ""
        PromptTextBox.Select() 'feels better to have text box selected when clear button is clicked

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        '------------------------------------------------------------------------------------------------------------------------------
        ' SUBROUTINE: Triggers close of UnitFinder (default when click on x)
        '------------------------------------------------------------------------------------------------------------------------------
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        '------------------------------------------------------------------------------------------------------------------------------
        ' SUBROUTINE: Update Converter form selections for appropriate unit selected from UnitFinder
        '------------------------------------------------------------------------------------------------------------------------------
        If IsNothing(FinderGridview.CurrentRow) Then Exit Sub
        Dim n As Long, c As Long, u As Long
        'CurrentRow = The curretly selected row (zero indexed)
        'Index= the specified cell's index within its current row

        n = FinderGridview(0, FinderGridview.CurrentRow.Index).Value  'index number of the currently selected subject 
        c = FinderGridview(1, FinderGridview.CurrentRow.Index).Value  'index number of the currently selected category 
        u = FinderGridview(2, FinderGridview.CurrentRow.Index).Value  'index number of the currently selected unit
        Me.Close()
        Dim m As Double
        ' Raised before the converter lists change and lowered only after Recolor_Grid, so the
        ' flag spans every step of the update.
        UNITS.FindInProgress = True
        ' Subject is set before category, since Cats is indexed by subject, then category.
        Converter.SubListBox.SelectedIndex = FinderGridview(0, FinderGridview.CurrentRow.Index).Value
        Converter.CatListBox.SelectedIndex = FinderGridview(1, FinderGridview.CurrentRow.Index).Value
        ' Option Compare Text makes this match case-insensitive.
        If UNITS.Cats(n, c) = "Temperature" Then
            m = 0           'related to whether or not a temperature unit conversion is occurring 
        Else
            m = 1
        End If
        ' The results must be converted before they are formatted and highlighted.
        Converter.Convert_Units(m, u, n, c)
        Converter.Format_Units()
        Converter.Recolor_Grid(u)

        UNITS.FindInProgress = False
    End Sub
End Class
