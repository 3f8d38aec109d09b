<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DISPFRM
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DISPFRM))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumFormatCombo = New System.Windows.Forms.ComboBox()
        Me.ThousandSepChbx = New System.Windows.Forms.CheckBox()
        Me.Decimcombo = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(29, 16)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Format"
        '
        'NumFormatCombo
        '
        Me.NumFormatCombo.FormattingEnabled = True
        Me.NumFormatCombo.Location = New System.Drawing.Point(29, 40)
        Me.NumFormatCombo.Margin = New System.Windows.Forms.Padding(2)
        Me.NumFormatCombo.Name = "NumFormatCombo"
        Me.NumFormatCombo.Size = New System.Drawing.Size(166, 21)
        Me.NumFormatCombo.TabIndex = 1
        '
        'ThousandSepChbx
        '
        Me.ThousandSepChbx.AutoSize = True
        Me.ThousandSepChbx.Location = New System.Drawing.Point(29, 73)
        Me.ThousandSepChbx.Margin = New System.Windows.Forms.Padding(2)
        Me.ThousandSepChbx.Name = "ThousandSepChbx"
        Me.ThousandSepChbx.Size = New System.Drawing.Size(123, 17)
        Me.ThousandSepChbx.TabIndex = 2
        Me.ThousandSepChbx.Text = "Thousand Separator"
        Me.ThousandSepChbx.UseVisualStyleBackColor = True
        '
        'Decimcombo
        '
        Me.Decimcombo.FormattingEnabled = True
        Me.Decimcombo.Location = New System.Drawing.Point(110, 100)
        Me.Decimcombo.Margin = New System.Windows.Forms.Padding(2)
        Me.Decimcombo.Name = "Decimcombo"
        Me.Decimcombo.Size = New System.Drawing.Size(84, 21)
        Me.Decimcombo.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 102)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Decimals:"
        '
        'OKButton
        '
        Me.OKButton.Location = New System.Drawing.Point(26, 136)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(70, 29)
        Me.OKButton.TabIndex = 5
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'CancelButton
        '
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(120, 133)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(74, 31)
        Me.CancelButton.TabIndex = 6
        Me.CancelButton.Text = "Cancel"
        Me.CancelButton.UseVisualStyleBackColor = True
        '
        'DISPFRM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        MyBase.CancelButton = Me.CancelButton
        Me.ClientSize = New System.Drawing.Size(220, 174)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Decimcombo)
        Me.Controls.Add(Me.ThousandSepChbx)
        Me.Controls.Add(Me.NumFormatCombo)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DISPFRM"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Number Format"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumFormatCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThousandSepChbx As System.Windows.Forms.CheckBox
    Friend WithEvents Decimcombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button

End Class
