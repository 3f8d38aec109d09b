''' <summary>
''' Opens Quick Instructions from the menu twice, closing it in between, to check that the window
''' can be shown again once closed. Each time, with the converter at (300, 250), it appears visible
''' at (100, 150) and holds the copy instructions.
''' </summary>
Public Class QuickInstructionsTests
    <Fact>
    Public Sub The_menu_opens_the_instructions_beside_the_window_again_after_closing()
        Start()
        For Each Opening In {1, 2}
            Run(Sub()
                    Main.Location = New Point(300, 250)
                    Main.QuickInstructionsToolStripMenuItem.PerformClick()
                End Sub)
            Dim Shown = Run(Function() Global.Gardefen.My.MyProject.Forms.QINST)

            Assert.True(Run(Function() Shown.Visible))
            Assert.Equal(New Point(100, 150), Run(Function() Shown.Location))
            Assert.Contains("Ctrl+C copies the row under the mouse", Run(Function() Shown.InstructionsTextBox.Text))
            Run(Sub() Shown.Close())
        Next
    End Sub
End Class
