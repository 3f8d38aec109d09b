' Shows a number-format dialog that loads the saved format, thousands-separator choice and decimal
' count into its controls, and saves them back only when OK is clicked. Picking Scientific or
' Engineering disables and clears the separator box. OK then closes the form and has Converter
' reformat units and refresh its status bar. Text comparison makes the format-name checks ignore
' letter case.
Option Compare Text

Partial Public Class DISPFRM
   Private Sub DisplayFormat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
      With NumFormatCombo
         .Items.Clear()
         .Items.Add("Fixed")
         .Items.Add("Scientific")
         .Items.Add("Engineering")
      End With

      ' If DisplayFormat matches none of the three names, no item is selected and the separator
      ' box keeps its designer state.
      Select Case DisplayFormat
         Case "Fixed"
            NumFormatCombo.SelectedIndex = 0
            ThousandSepChbx.Enabled = True
         Case "Scientific"
            NumFormatCombo.SelectedIndex = 1
            ThousandSepChbx.Enabled = False
         Case "Engineering"
            NumFormatCombo.SelectedIndex = 2
            ThousandSepChbx.Enabled = False
      End Select

      ' Setting SelectedIndex above already ran NumFormatCombo_SelectedIndexChanged. The box then
      ' shows the saved TSepOption, which the dialog changes only on OK.
      ThousandSepChbx.Checked = TSepOption

      With Decimcombo
         .Items.Clear()

         For i = 0 To 9
            .Items.Add(i)
         Next

         ' Items run 0 to 9 in order, so Decim "3" selects the item 3.
         .SelectedIndex = CInt(Decim)
      End With
   End Sub

   Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
   End Sub

   Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
      Select Case NumFormatCombo.SelectedIndex
         Case 0
            DisplayFormat = "Fixed"
         Case 1
            DisplayFormat = "Scientific"
         Case 2
            DisplayFormat = "Engineering"
      End Select

      TSepOption = ThousandSepChbx.Checked

      ' The index equals the digit shown, so choosing 4 stores "4".
      Decim = CStr(Decimcombo.SelectedIndex)
      Me.Close()

      ' These run after the new settings are stored, so Converter formats with them.
      Converter.Format_Units()
      Converter.Refresh_Status_Bar()
   End Sub

   Private Sub NumFormatCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumFormatCombo.SelectedIndexChanged
      Select Case NumFormatCombo.SelectedIndex
         Case 0
            ThousandSepChbx.Enabled = True
         ' Clearing the box here means OK saves TSepOption as False for these formats.
         Case 1, 2
            ThousandSepChbx.Enabled = False
            ThousandSepChbx.Checked = False
      End Select
   End Sub
End Class
