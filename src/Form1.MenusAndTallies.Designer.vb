Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMenusAndTallies()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        'FuelLog
        Me.FuelLog.UseVisualStyleBackColor = True
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(294, 202)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(270, 13)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "The monthly fuel log will occupy this space in the future."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(902, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.toolStripSeparator1, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(148, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(148, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.Image = CType(resources.GetObject("PrintPreviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(148, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.toolStripSeparator3, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.toolStripSeparator4, Me.SelectAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(147, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(147, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomizeToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'CustomizeToolStripMenuItem
        '
        Me.CustomizeToolStripMenuItem.Name = "CustomizeToolStripMenuItem"
        Me.CustomizeToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.CustomizeToolStripMenuItem.Text = "&Customize"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.IndexToolStripMenuItem.Text = "&Index"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(126, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator6, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.toolStripSeparator7, Me.HelpToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(902, 25)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "&New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "&Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "&Print"
        '
        'toolStripSeparator6
        '
        Me.toolStripSeparator6.Name = "toolStripSeparator6"
        Me.toolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'CutToolStripButton
        '
        Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CutToolStripButton.Image = CType(resources.GetObject("CutToolStripButton.Image"), System.Drawing.Image)
        Me.CutToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripButton.Name = "CutToolStripButton"
        Me.CutToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CutToolStripButton.Text = "C&ut"
        '
        'CopyToolStripButton
        '
        Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CopyToolStripButton.Image = CType(resources.GetObject("CopyToolStripButton.Image"), System.Drawing.Image)
        Me.CopyToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripButton.Name = "CopyToolStripButton"
        Me.CopyToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.CopyToolStripButton.Text = "&Copy"
        '
        'PasteToolStripButton
        '
        Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PasteToolStripButton.Image = CType(resources.GetObject("PasteToolStripButton.Image"), System.Drawing.Image)
        Me.PasteToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripButton.Name = "PasteToolStripButton"
        Me.PasteToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PasteToolStripButton.Text = "&Paste"
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 679)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(902, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel1.Text = "Ready"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ShiftNotes)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 454)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(473, 170)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Shift Notes"
        '
        'ShiftNotes
        '
        Me.ShiftNotes.Location = New System.Drawing.Point(8, 13)
        Me.ShiftNotes.Name = "ShiftNotes"
        Me.ShiftNotes.Size = New System.Drawing.Size(456, 148)
        Me.ShiftNotes.TabIndex = 0
        Me.ShiftNotes.Text = ""
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(606, 454)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 13)
        Me.Label16.TabIndex = 9
        Me.Label16.Text = "City"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(639, 454)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "County"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(489, 473)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(113, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Incidents (Dispatched)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(505, 516)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(97, 13)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Assist Other Officer"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(701, 583)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Business Checks"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(513, 579)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Written Warnings"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(485, 494)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(117, 13)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Incidents (Self Initiated)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(511, 537)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(91, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Citations (Moving)"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(488, 559)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(114, 13)
        Me.Label24.TabIndex = 18
        Me.Label24.Text = "Citations (Non-Moving)"
        '
        'DispatchCity
        '
        Me.DispatchCity.FormattingEnabled = True
        Me.DispatchCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.DispatchCity.Location = New System.Drawing.Point(600, 469)
        Me.DispatchCity.MaxDropDownItems = 20
        Me.DispatchCity.Name = "DispatchCity"
        Me.DispatchCity.Size = New System.Drawing.Size(43, 21)
        Me.DispatchCity.TabIndex = 19
        '
        'SICity
        '
        Me.SICity.FormattingEnabled = True
        Me.SICity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.SICity.Location = New System.Drawing.Point(600, 490)
        Me.SICity.MaxDropDownItems = 20
        Me.SICity.Name = "SICity"
        Me.SICity.Size = New System.Drawing.Size(43, 21)
        Me.SICity.TabIndex = 20
        '
        'AssistCity
        '
        Me.AssistCity.FormattingEnabled = True
        Me.AssistCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.AssistCity.Location = New System.Drawing.Point(600, 511)
        Me.AssistCity.MaxDropDownItems = 20
        Me.AssistCity.Name = "AssistCity"
        Me.AssistCity.Size = New System.Drawing.Size(43, 21)
        Me.AssistCity.TabIndex = 21
        '
        'MovingCity
        '
        Me.MovingCity.FormattingEnabled = True
        Me.MovingCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.MovingCity.Location = New System.Drawing.Point(600, 533)
        Me.MovingCity.MaxDropDownItems = 20
        Me.MovingCity.Name = "MovingCity"
        Me.MovingCity.Size = New System.Drawing.Size(43, 21)
        Me.MovingCity.TabIndex = 22
        '
        'NonMovingCity
        '
        Me.NonMovingCity.FormattingEnabled = True
        Me.NonMovingCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.NonMovingCity.Location = New System.Drawing.Point(600, 554)
        Me.NonMovingCity.MaxDropDownItems = 20
        Me.NonMovingCity.Name = "NonMovingCity"
        Me.NonMovingCity.Size = New System.Drawing.Size(43, 21)
        Me.NonMovingCity.TabIndex = 23
        '
        'WrittenCity
        '
        Me.WrittenCity.FormattingEnabled = True
        Me.WrittenCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.WrittenCity.Location = New System.Drawing.Point(600, 576)
        Me.WrittenCity.MaxDropDownItems = 20
        Me.WrittenCity.Name = "WrittenCity"
        Me.WrittenCity.Size = New System.Drawing.Size(43, 21)
        Me.WrittenCity.TabIndex = 24
        '
        'VerbalCity
        '
        Me.VerbalCity.FormattingEnabled = True
        Me.VerbalCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.VerbalCity.Location = New System.Drawing.Point(600, 598)
        Me.VerbalCity.MaxDropDownItems = 20
        Me.VerbalCity.Name = "VerbalCity"
        Me.VerbalCity.Size = New System.Drawing.Size(43, 21)
        Me.VerbalCity.TabIndex = 25
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(519, 624)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(83, 13)
        Me.Label25.TabIndex = 26
        Me.Label25.Text = "Obligated Hours"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(496, 647)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 13)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "Non Obligated Hours"
        '
        'ObligatedCity
        '
        Me.ObligatedCity.FormattingEnabled = True
        Me.ObligatedCity.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.ObligatedCity.Location = New System.Drawing.Point(600, 620)
        Me.ObligatedCity.MaxDropDownItems = 20
        Me.ObligatedCity.Name = "ObligatedCity"
        Me.ObligatedCity.Size = New System.Drawing.Size(43, 21)
        Me.ObligatedCity.TabIndex = 28
        '
        'ObligatedCounty
        '
        Me.ObligatedCounty.FormattingEnabled = True
        Me.ObligatedCounty.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.ObligatedCounty.Location = New System.Drawing.Point(643, 620)
        Me.ObligatedCounty.MaxDropDownItems = 20
        Me.ObligatedCounty.Name = "ObligatedCounty"
        Me.ObligatedCounty.Size = New System.Drawing.Size(43, 21)
        Me.ObligatedCounty.TabIndex = 36
        '
        'VerbalCounty
        '
        Me.VerbalCounty.FormattingEnabled = True
        Me.VerbalCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.VerbalCounty.Location = New System.Drawing.Point(643, 598)
        Me.VerbalCounty.MaxDropDownItems = 20
        Me.VerbalCounty.Name = "VerbalCounty"
        Me.VerbalCounty.Size = New System.Drawing.Size(43, 21)
        Me.VerbalCounty.TabIndex = 35
        '
        'WrittenCounty
        '
        Me.WrittenCounty.FormattingEnabled = True
        Me.WrittenCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.WrittenCounty.Location = New System.Drawing.Point(643, 576)
        Me.WrittenCounty.MaxDropDownItems = 20
        Me.WrittenCounty.Name = "WrittenCounty"
        Me.WrittenCounty.Size = New System.Drawing.Size(43, 21)
        Me.WrittenCounty.TabIndex = 34
        '
        'NonMovingCounty
        '
        Me.NonMovingCounty.FormattingEnabled = True
        Me.NonMovingCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.NonMovingCounty.Location = New System.Drawing.Point(643, 554)
        Me.NonMovingCounty.MaxDropDownItems = 20
        Me.NonMovingCounty.Name = "NonMovingCounty"
        Me.NonMovingCounty.Size = New System.Drawing.Size(43, 21)
        Me.NonMovingCounty.TabIndex = 33
        '
        'MovingCounty
        '
        Me.MovingCounty.FormattingEnabled = True
        Me.MovingCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.MovingCounty.Location = New System.Drawing.Point(643, 533)
        Me.MovingCounty.MaxDropDownItems = 20
        Me.MovingCounty.Name = "MovingCounty"
        Me.MovingCounty.Size = New System.Drawing.Size(43, 21)
        Me.MovingCounty.TabIndex = 32
        '
        'AssistCounty
        '
        Me.AssistCounty.FormattingEnabled = True
        Me.AssistCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.AssistCounty.Location = New System.Drawing.Point(643, 511)
        Me.AssistCounty.MaxDropDownItems = 20
        Me.AssistCounty.Name = "AssistCounty"
        Me.AssistCounty.Size = New System.Drawing.Size(43, 21)
        Me.AssistCounty.TabIndex = 31
        '
        'SICounty
        '
        Me.SICounty.FormattingEnabled = True
        Me.SICounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.SICounty.Location = New System.Drawing.Point(643, 490)
        Me.SICounty.MaxDropDownItems = 20
        Me.SICounty.Name = "SICounty"
        Me.SICounty.Size = New System.Drawing.Size(43, 21)
        Me.SICounty.TabIndex = 30
        '
        'DispatchCounty
        '
        Me.DispatchCounty.FormattingEnabled = True
        Me.DispatchCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.DispatchCounty.Location = New System.Drawing.Point(643, 469)
        Me.DispatchCounty.MaxDropDownItems = 20
        Me.DispatchCounty.Name = "DispatchCounty"
        Me.DispatchCounty.Size = New System.Drawing.Size(43, 21)
        Me.DispatchCounty.TabIndex = 29
        '
        'CountyJustice
        '
        Me.CountyJustice.FormattingEnabled = True
        Me.CountyJustice.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.CountyJustice.Location = New System.Drawing.Point(831, 620)
        Me.CountyJustice.MaxDropDownItems = 20
        Me.CountyJustice.Name = "CountyJustice"
        Me.CountyJustice.Size = New System.Drawing.Size(43, 21)
        Me.CountyJustice.TabIndex = 44
        '
        'ReportsCounty
        '
        Me.ReportsCounty.FormattingEnabled = True
        Me.ReportsCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ReportsCounty.Location = New System.Drawing.Point(831, 598)
        Me.ReportsCounty.MaxDropDownItems = 20
        Me.ReportsCounty.Name = "ReportsCounty"
        Me.ReportsCounty.Size = New System.Drawing.Size(43, 21)
        Me.ReportsCounty.TabIndex = 43
        '
        'PremCounty
        '
        Me.PremCounty.FormattingEnabled = True
        Me.PremCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.PremCounty.Location = New System.Drawing.Point(831, 576)
        Me.PremCounty.MaxDropDownItems = 20
        Me.PremCounty.Name = "PremCounty"
        Me.PremCounty.Size = New System.Drawing.Size(43, 21)
        Me.PremCounty.TabIndex = 42
        '
        'AnimalCounty
        '
        Me.AnimalCounty.FormattingEnabled = True
        Me.AnimalCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.AnimalCounty.Location = New System.Drawing.Point(831, 554)
        Me.AnimalCounty.MaxDropDownItems = 20
        Me.AnimalCounty.Name = "AnimalCounty"
        Me.AnimalCounty.Size = New System.Drawing.Size(43, 21)
        Me.AnimalCounty.TabIndex = 41
        '
        'PDCounty
        '
        Me.PDCounty.FormattingEnabled = True
        Me.PDCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.PDCounty.Location = New System.Drawing.Point(831, 533)
        Me.PDCounty.MaxDropDownItems = 20
        Me.PDCounty.Name = "PDCounty"
        Me.PDCounty.Size = New System.Drawing.Size(43, 21)
        Me.PDCounty.TabIndex = 40
        '
        'PICounty
        '
        Me.PICounty.FormattingEnabled = True
        Me.PICounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.PICounty.Location = New System.Drawing.Point(831, 511)
        Me.PICounty.MaxDropDownItems = 20
        Me.PICounty.Name = "PICounty"
        Me.PICounty.Size = New System.Drawing.Size(43, 21)
        Me.PICounty.TabIndex = 39
        '
        'DUICounty
        '
        Me.DUICounty.FormattingEnabled = True
        Me.DUICounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.DUICounty.Location = New System.Drawing.Point(831, 490)
        Me.DUICounty.MaxDropDownItems = 20
        Me.DUICounty.Name = "DUICounty"
        Me.DUICounty.Size = New System.Drawing.Size(43, 21)
        Me.DUICounty.TabIndex = 38
        '
        'ArrestsCounty
        '
        Me.ArrestsCounty.FormattingEnabled = True
        Me.ArrestsCounty.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ArrestsCounty.Location = New System.Drawing.Point(831, 469)
        Me.ArrestsCounty.MaxDropDownItems = 20
        Me.ArrestsCounty.Name = "ArrestsCounty"
        Me.ArrestsCounty.Size = New System.Drawing.Size(43, 21)
        Me.ArrestsCounty.TabIndex = 37
        '
        'CityJustice
        '
        Me.CityJustice.FormattingEnabled = True
        Me.CityJustice.Items.AddRange(New Object() {"0", ".5", "1", "1.5", "2", "2.5", "3", "3.5", "4", "4.5", "5", "5.5", "6", "6.5", "7", "7.5", "8", "8.5", "9", "9.5", "10", "10.5", "11", "11.5", "12", "12.5", "13", "13.5", "14", "14.5", "15"})
        Me.CityJustice.Location = New System.Drawing.Point(790, 620)
        Me.CityJustice.MaxDropDownItems = 20
        Me.CityJustice.Name = "CityJustice"
        Me.CityJustice.Size = New System.Drawing.Size(43, 21)
        Me.CityJustice.TabIndex = 52
        '
        'ReportsCity
        '
        Me.ReportsCity.FormattingEnabled = True
        Me.ReportsCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ReportsCity.Location = New System.Drawing.Point(790, 598)
        Me.ReportsCity.MaxDropDownItems = 20
        Me.ReportsCity.Name = "ReportsCity"
        Me.ReportsCity.Size = New System.Drawing.Size(43, 21)
        Me.ReportsCity.TabIndex = 51
        '
        'PremCity
        '
        Me.PremCity.FormattingEnabled = True
        Me.PremCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.PremCity.Location = New System.Drawing.Point(790, 576)
        Me.PremCity.MaxDropDownItems = 20
        Me.PremCity.Name = "PremCity"
        Me.PremCity.Size = New System.Drawing.Size(43, 21)
        Me.PremCity.TabIndex = 50
        '
        'AnimalCity
        '
        Me.AnimalCity.FormattingEnabled = True
        Me.AnimalCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.AnimalCity.Location = New System.Drawing.Point(790, 554)
        Me.AnimalCity.MaxDropDownItems = 20
        Me.AnimalCity.Name = "AnimalCity"
        Me.AnimalCity.Size = New System.Drawing.Size(43, 21)
        Me.AnimalCity.TabIndex = 49
        '
        'PDCity
        '
        Me.PDCity.FormattingEnabled = True
        Me.PDCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.PDCity.Location = New System.Drawing.Point(790, 533)
        Me.PDCity.MaxDropDownItems = 20
        Me.PDCity.Name = "PDCity"
        Me.PDCity.Size = New System.Drawing.Size(43, 21)
        Me.PDCity.TabIndex = 48
        '
        'PICity
        '
        Me.PICity.FormattingEnabled = True
        Me.PICity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.PICity.Location = New System.Drawing.Point(790, 511)
        Me.PICity.MaxDropDownItems = 20
        Me.PICity.Name = "PICity"
        Me.PICity.Size = New System.Drawing.Size(43, 21)
        Me.PICity.TabIndex = 47
        '
        'DUICity
        '
        Me.DUICity.FormattingEnabled = True
        Me.DUICity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.DUICity.Location = New System.Drawing.Point(790, 490)
        Me.DUICity.MaxDropDownItems = 20
        Me.DUICity.Name = "DUICity"
        Me.DUICity.Size = New System.Drawing.Size(43, 21)
        Me.DUICity.TabIndex = 46
        '
        'ArrestsCity
        '
        Me.ArrestsCity.FormattingEnabled = True
        Me.ArrestsCity.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ArrestsCity.Location = New System.Drawing.Point(790, 469)
        Me.ArrestsCity.MaxDropDownItems = 20
        Me.ArrestsCity.Name = "ArrestsCity"
        Me.ArrestsCity.Size = New System.Drawing.Size(43, 21)
        Me.ArrestsCity.TabIndex = 45
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(822, 454)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 13)
        Me.Label27.TabIndex = 53
        Me.Label27.Text = "County"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(794, 454)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(28, 13)
        Me.Label28.TabIndex = 54
        Me.Label28.Text = "City"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(750, 474)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(39, 13)
        Me.Label29.TabIndex = 55
        Me.Label29.Text = "Arrests"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(728, 496)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 13)
        Me.Label30.TabIndex = 56
        Me.Label30.Text = "DUI Arrests"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(721, 517)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(68, 13)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "10-50 (Injury)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
    End Sub

End Class
