<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Converter
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
    'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents SubListBox As System.Windows.Forms.ListBox
	Public WithEvents Subject As System.Windows.Forms.TextBox
	Public WithEvents Subjframe As System.Windows.Forms.GroupBox
	Public WithEvents Category As System.Windows.Forms.TextBox
	Public WithEvents Catframe As System.Windows.Forms.GroupBox
	Public WithEvents Oneshot As System.Windows.Forms.ListBox
	Public WithEvents Reinitialize As System.Windows.Forms.TextBox
	Public WithEvents Pencil As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Converter))
        Me.Subjframe = New System.Windows.Forms.GroupBox()
        Me.Subject = New System.Windows.Forms.TextBox()
        Me.SubListBox = New System.Windows.Forms.ListBox()
        Me.Catframe = New System.Windows.Forms.GroupBox()
        Me.CatListBox = New System.Windows.Forms.ListBox()
        Me.Category = New System.Windows.Forms.TextBox()
        Me.Oneshot = New System.Windows.Forms.ListBox()
        Me.Reinitialize = New System.Windows.Forms.TextBox()
        Me.Pencil = New System.Windows.Forms.Label()
        Me.Unittable = New System.Windows.Forms.GroupBox()
        Me.UnitGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NumberFormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SearchToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickInstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CBRDtbx = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.NumberFormatStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FontStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.Subjframe.SuspendLayout()
        Me.Catframe.SuspendLayout()
        Me.Unittable.SuspendLayout()
        CType(Me.UnitGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Subjframe
        '
        Me.Subjframe.BackColor = System.Drawing.SystemColors.Control
        Me.Subjframe.Controls.Add(Me.Subject)
        Me.Subjframe.Controls.Add(Me.SubListBox)
        Me.Subjframe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Subjframe.Location = New System.Drawing.Point(7, 27)
        Me.Subjframe.Name = "Subjframe"
        Me.Subjframe.Padding = New System.Windows.Forms.Padding(0)
        Me.Subjframe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Subjframe.Size = New System.Drawing.Size(174, 286)
        Me.Subjframe.TabIndex = 6
        Me.Subjframe.TabStop = False
        Me.Subjframe.Text = "Subject"
        '
        'Subject
        '
        Me.Subject.AcceptsReturn = True
        Me.Subject.BackColor = System.Drawing.SystemColors.Highlight
        Me.Subject.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Subject.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Subject.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Subject.Location = New System.Drawing.Point(8, 18)
        Me.Subject.MaxLength = 0
        Me.Subject.Name = "Subject"
        Me.Subject.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Subject.Size = New System.Drawing.Size(158, 20)
        Me.Subject.TabIndex = 7
        Me.Subject.TabStop = False
        '
        'SubListBox
        '
        Me.SubListBox.BackColor = System.Drawing.SystemColors.Window
        Me.SubListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubListBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SubListBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SubListBox.Location = New System.Drawing.Point(8, 44)
        Me.SubListBox.Name = "SubListBox"
        Me.SubListBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SubListBox.Size = New System.Drawing.Size(158, 236)
        Me.SubListBox.TabIndex = 8
        '
        'Catframe
        '
        Me.Catframe.BackColor = System.Drawing.SystemColors.Control
        Me.Catframe.Controls.Add(Me.CatListBox)
        Me.Catframe.Controls.Add(Me.Category)
        Me.Catframe.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Catframe.Location = New System.Drawing.Point(187, 27)
        Me.Catframe.Name = "Catframe"
        Me.Catframe.Padding = New System.Windows.Forms.Padding(0)
        Me.Catframe.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Catframe.Size = New System.Drawing.Size(174, 286)
        Me.Catframe.TabIndex = 3
        Me.Catframe.TabStop = False
        Me.Catframe.Text = "Category"
        '
        'CatListBox
        '
        Me.CatListBox.BackColor = System.Drawing.SystemColors.Window
        Me.CatListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CatListBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.CatListBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CatListBox.Location = New System.Drawing.Point(8, 44)
        Me.CatListBox.Name = "CatListBox"
        Me.CatListBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CatListBox.Size = New System.Drawing.Size(158, 236)
        Me.CatListBox.TabIndex = 9
        '
        'Category
        '
        Me.Category.AcceptsReturn = True
        Me.Category.BackColor = System.Drawing.SystemColors.Highlight
        Me.Category.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Category.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Category.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Category.Location = New System.Drawing.Point(8, 18)
        Me.Category.MaxLength = 0
        Me.Category.Name = "Category"
        Me.Category.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Category.Size = New System.Drawing.Size(158, 20)
        Me.Category.TabIndex = 4
        Me.Category.TabStop = False
        '
        'Oneshot
        '
        Me.Oneshot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oneshot.Cursor = System.Windows.Forms.Cursors.Default
        Me.Oneshot.Location = New System.Drawing.Point(706, 2)
        Me.Oneshot.Name = "Oneshot"
        Me.Oneshot.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Oneshot.Size = New System.Drawing.Size(77, 15)
        Me.Oneshot.Sorted = True
        Me.Oneshot.TabIndex = 1
        Me.Oneshot.Visible = False
        '
        'Reinitialize
        '
        Me.Reinitialize.AcceptsReturn = True
        Me.Reinitialize.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Reinitialize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Reinitialize.Location = New System.Drawing.Point(59, 110)
        Me.Reinitialize.MaxLength = 0
        Me.Reinitialize.Name = "Reinitialize"
        Me.Reinitialize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reinitialize.Size = New System.Drawing.Size(18, 13)
        Me.Reinitialize.TabIndex = 2
        Me.Reinitialize.TabStop = False
        Me.Reinitialize.Text = " "
        Me.Reinitialize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Pencil
        '
        Me.Pencil.BackColor = System.Drawing.SystemColors.Window
        Me.Pencil.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pencil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Pencil.Location = New System.Drawing.Point(104, 8)
        Me.Pencil.Name = "Pencil"
        Me.Pencil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Pencil.Size = New System.Drawing.Size(9, 9)
        Me.Pencil.TabIndex = 0
        Me.Pencil.Visible = False
        '
        'Unittable
        '
        Me.Unittable.BackColor = System.Drawing.SystemColors.Control
        Me.Unittable.Controls.Add(Me.UnitGridView)
        Me.Unittable.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Unittable.Location = New System.Drawing.Point(367, 27)
        Me.Unittable.Name = "Unittable"
        Me.Unittable.Padding = New System.Windows.Forms.Padding(0)
        Me.Unittable.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Unittable.Size = New System.Drawing.Size(230, 286)
        Me.Unittable.TabIndex = 6
        Me.Unittable.TabStop = False
        '
        'UnitGridView
        '
        Me.UnitGridView.AllowUserToAddRows = False
        Me.UnitGridView.AllowUserToDeleteRows = False
        Me.UnitGridView.AllowUserToResizeColumns = False
        Me.UnitGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle47
        Me.UnitGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UnitGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.UnitGridView.ColumnHeadersHeight = 36
        Me.UnitGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.UnitGridView.ColumnHeadersVisible = False
        Me.UnitGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle38.SelectionBackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle38.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle38.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.UnitGridView.DefaultCellStyle = DataGridViewCellStyle38
        Me.UnitGridView.Location = New System.Drawing.Point(9, 19)
        Me.UnitGridView.MultiSelect = False
        Me.UnitGridView.Name = "UnitGridView"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.UnitGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.UnitGridView.RowHeadersVisible = False
        Me.UnitGridView.RowHeadersWidth = 82
        Me.UnitGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.UnitGridView.RowTemplate.Height = 18
        Me.UnitGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.UnitGridView.Size = New System.Drawing.Size(211, 260)
        Me.UnitGridView.TabIndex = 70
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.NullValue = Nothing
        DataGridViewCellStyle36.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "UnitQuantity"
        Me.DataGridViewTextBoxColumn1.MinimumWidth = 125
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 125
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle37.SelectionForeColor = System.Drawing.SystemColors.WindowText
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle37
        Me.DataGridViewTextBoxColumn2.Frozen = True
        Me.DataGridViewTextBoxColumn2.HeaderText = "UnitLabel"
        Me.DataGridViewTextBoxColumn2.MinimumWidth = 84
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.Width = 84
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NumberFormatToolStripMenuItem, Me.FontToolStripMenuItem, Me.ResetAllToolStripMenuItem, Me.ToolStripMenuItem6, Me.ExitToolStripMenuItem})
        Me.HelpToolStripMenuItem.ForeColor = System.Drawing.Color.Black
        Me.HelpToolStripMenuItem.Image = CType(resources.GetObject("HelpToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.HelpToolStripMenuItem.Text = "&Options"
        '
        'NumberFormatToolStripMenuItem
        '
        Me.NumberFormatToolStripMenuItem.Image = CType(resources.GetObject("NumberFormatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NumberFormatToolStripMenuItem.Name = "NumberFormatToolStripMenuItem"
        Me.NumberFormatToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.NumberFormatToolStripMenuItem.Text = "Number &Format"
        '
        'FontToolStripMenuItem
        '
        Me.FontToolStripMenuItem.Image = CType(resources.GetObject("FontToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FontToolStripMenuItem.Name = "FontToolStripMenuItem"
        Me.FontToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.FontToolStripMenuItem.Text = "&Font"
        '
        'ResetAllToolStripMenuItem
        '
        Me.ResetAllToolStripMenuItem.Image = CType(resources.GetObject("ResetAllToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ResetAllToolStripMenuItem.Name = "ResetAllToolStripMenuItem"
        Me.ResetAllToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ResetAllToolStripMenuItem.Text = "&Reset All Settings"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(177, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem, Me.SearchToolStripMenuItem1, Me.HelpToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(605, 24)
        Me.MenuStrip1.TabIndex = 51
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SearchToolStripMenuItem1
        '
        Me.SearchToolStripMenuItem1.Image = CType(resources.GetObject("SearchToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem1.Name = "SearchToolStripMenuItem1"
        Me.SearchToolStripMenuItem1.Size = New System.Drawing.Size(70, 20)
        Me.SearchToolStripMenuItem1.Text = "&Search"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.HelpToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.QuickInstructionsToolStripMenuItem, Me.LicenseToolStripMenuItem})
        Me.HelpToolStripMenuItem1.ForeColor = System.Drawing.Color.Black
        Me.HelpToolStripMenuItem1.Image = CType(resources.GetObject("HelpToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(60, 20)
        Me.HelpToolStripMenuItem1.Text = "&Help"
        '
        'QuickInstructionsToolStripMenuItem
        '
        Me.QuickInstructionsToolStripMenuItem.Image = CType(resources.GetObject("QuickInstructionsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuickInstructionsToolStripMenuItem.Name = "QuickInstructionsToolStripMenuItem"
        Me.QuickInstructionsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.QuickInstructionsToolStripMenuItem.Text = "Quick &Instructions"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Image = My.Resources.Resources.SECUR06
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LicenseToolStripMenuItem.Text = "&License"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(31, 322)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Clipboard:"
        '
        'CBRDtbx
        '
        Me.CBRDtbx.Location = New System.Drawing.Point(96, 318)
        Me.CBRDtbx.Name = "CBRDtbx"
        Me.CBRDtbx.Size = New System.Drawing.Size(491, 20)
        Me.CBRDtbx.TabIndex = 53
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 320)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 54
        Me.PictureBox1.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.NumberFormatStatusLabel, Me.ToolStripStatusLabel3, Me.FontStatusLabel})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 344)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(605, 22)
        Me.StatusStrip1.TabIndex = 55
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(98, 17)
        Me.ToolStripStatusLabel1.Text = "Number Format: "
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumberFormatStatusLabel
        '
        Me.NumberFormatStatusLabel.AutoSize = False
        Me.NumberFormatStatusLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.NumberFormatStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.NumberFormatStatusLabel.ForeColor = System.Drawing.Color.Black
        Me.NumberFormatStatusLabel.Name = "NumberFormatStatusLabel"
        Me.NumberFormatStatusLabel.Size = New System.Drawing.Size(180, 17)
        Me.NumberFormatStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(40, 17)
        Me.ToolStripStatusLabel3.Text = " Font: "
        Me.ToolStripStatusLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FontStatusLabel
        '
        Me.FontStatusLabel.AutoSize = False
        Me.FontStatusLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.FontStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.FontStatusLabel.ForeColor = System.Drawing.Color.Black
        Me.FontStatusLabel.Name = "FontStatusLabel"
        Me.FontStatusLabel.Size = New System.Drawing.Size(267, 17)
        Me.FontStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        '
        'Converter
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(605, 366)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.CBRDtbx)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Unittable)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Subjframe)
        Me.Controls.Add(Me.Catframe)
        Me.Controls.Add(Me.Oneshot)
        Me.Controls.Add(Me.Reinitialize)
        Me.Controls.Add(Me.Pencil)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(109, 186)
        Me.MaximizeBox = False
        Me.Name = "Converter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gardefen Unit Converter"
        Me.Subjframe.ResumeLayout(False)
        Me.Subjframe.PerformLayout()
        Me.Catframe.ResumeLayout(False)
        Me.Catframe.PerformLayout()
        Me.Unittable.ResumeLayout(False)
        CType(Me.UnitGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Unittable As System.Windows.Forms.GroupBox
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents UnitGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CBRDtbx As System.Windows.Forms.TextBox
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickInstructionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LicenseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents CatListBox As System.Windows.Forms.ListBox
    Friend WithEvents FontToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumberFormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents NumberFormatStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FontStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
#End Region
End Class
