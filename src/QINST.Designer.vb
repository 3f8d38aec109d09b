<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QINST
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.InstructionsTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'InstructionsTextBox
        '
        Me.InstructionsTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InstructionsTextBox.Multiline = True
        Me.InstructionsTextBox.Name = "InstructionsTextBox"
        Me.InstructionsTextBox.ReadOnly = True
        Me.InstructionsTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.InstructionsTextBox.TabIndex = 0
        Me.InstructionsTextBox.TabStop = False
        Me.InstructionsTextBox.Text = "1. Choose a subject, then a category." & vbCrLf & _
            "2. Click a value, type a number and press Enter: every unit shows the same quantity." & vbCrLf & _
            "3. Click a unit's label to convert from one of that unit." & vbCrLf & _
            "4. Rest the mouse on a label for the unit's full name." & vbCrLf & _
            "5. Ctrl+C copies the row under the mouse; a drag from one row to another copies ""value unit =value unit""." & vbCrLf & _
            "6. Options holds Number Format, Font, Reset All Settings and Exit." & vbCrLf & _
            "7. Search finds a unit by name." & vbCrLf & _
            "8. Help > License shows the licence."
        '
        'QINST
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 130)
        Me.Controls.Add(Me.InstructionsTextBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "QINST"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Quick Instructions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InstructionsTextBox As System.Windows.Forms.TextBox

End Class
