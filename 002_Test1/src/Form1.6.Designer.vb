Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'NachnameDataGridViewTextBoxColumn1
        '
        NachnameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'StrasseDataGridViewTextBoxColumn
        '
        StrasseDataGridViewTextBoxColumn.DataPropertyName = "Strasse"
        StrasseDataGridViewTextBoxColumn.HeaderText = "Strasse"
        StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        StrasseDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrtDataGridViewTextBoxColumn
        '
        OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        OrtDataGridViewTextBoxColumn.ReadOnly = True
        '
        'VersnrDataGridViewTextBoxColumn
        '
        VersnrDataGridViewTextBoxColumn.DataPropertyName = "Versnr"
        VersnrDataGridViewTextBoxColumn.HeaderText = "Versnr"
        VersnrDataGridViewTextBoxColumn.Name = "VersnrDataGridViewTextBoxColumn"
        VersnrDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SteuerIDDataGridViewTextBoxColumn
        '
        SteuerIDDataGridViewTextBoxColumn.DataPropertyName = "SteuerID"
        SteuerIDDataGridViewTextBoxColumn.HeaderText = "SteuerID"
        SteuerIDDataGridViewTextBoxColumn.Name = "SteuerIDDataGridViewTextBoxColumn"
        SteuerIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FrwKVDataGridViewTextBoxColumn
        '
        FrwKVDataGridViewTextBoxColumn.DataPropertyName = "FrwKV"
        FrwKVDataGridViewTextBoxColumn.HeaderText = "FrwKV"
        FrwKVDataGridViewTextBoxColumn.Name = "FrwKVDataGridViewTextBoxColumn"
        FrwKVDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FrwPVDataGridViewTextBoxColumn
        '
        FrwPVDataGridViewTextBoxColumn.DataPropertyName = "FrwPV"
        FrwPVDataGridViewTextBoxColumn.HeaderText = "FrwPV"
        FrwPVDataGridViewTextBoxColumn.Name = "FrwPVDataGridViewTextBoxColumn"
        FrwPVDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AGZuschKVDataGridViewTextBoxColumn
        '
        AGZuschKVDataGridViewTextBoxColumn.DataPropertyName = "AGZuschKV"
        AGZuschKVDataGridViewTextBoxColumn.HeaderText = "AGZuschKV"
        AGZuschKVDataGridViewTextBoxColumn.Name = "AGZuschKVDataGridViewTextBoxColumn"
        AGZuschKVDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AGZuschPVDataGridViewTextBoxColumn
        '
        AGZuschPVDataGridViewTextBoxColumn.DataPropertyName = "AGZuschPV"
        AGZuschPVDataGridViewTextBoxColumn.HeaderText = "AGZuschPV"
        AGZuschPVDataGridViewTextBoxColumn.Name = "AGZuschPVDataGridViewTextBoxColumn"
        AGZuschPVDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AuszahlungDataGridViewTextBoxColumn
        '
        AuszahlungDataGridViewTextBoxColumn.DataPropertyName = "Auszahlung"
        AuszahlungDataGridViewTextBoxColumn.HeaderText = "Auszahlung"
        AuszahlungDataGridViewTextBoxColumn.Name = "AuszahlungDataGridViewTextBoxColumn"
        AuszahlungDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AuszahlungLfdDataGridViewTextBoxColumn
        '
        AuszahlungLfdDataGridViewTextBoxColumn.DataPropertyName = "AuszahlungLfd"
        AuszahlungLfdDataGridViewTextBoxColumn.HeaderText = "AuszahlungLfd"
        AuszahlungLfdDataGridViewTextBoxColumn.Name = "AuszahlungLfdDataGridViewTextBoxColumn"
        AuszahlungLfdDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AuszahlungEinDataGridViewTextBoxColumn
        '
        AuszahlungEinDataGridViewTextBoxColumn.DataPropertyName = "AuszahlungEin"
        AuszahlungEinDataGridViewTextBoxColumn.HeaderText = "AuszahlungEin"
        AuszahlungEinDataGridViewTextBoxColumn.Name = "AuszahlungEinDataGridViewTextBoxColumn"
        AuszahlungEinDataGridViewTextBoxColumn.ReadOnly = True
        '
        'FirmenstammBindingSource
        '
        Me.FirmenstammBindingSource.DataMember = "Firmenstamm"
        Me.FirmenstammBindingSource.DataSource = Me.Test1DataSet
        '
        'PersonalstammBindingNavigator
        '
        Me.PersonalstammBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PersonalstammBindingNavigator.BindingSource = Me.PersonalstammBindingSource
        Me.PersonalstammBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PersonalstammBindingNavigator.DeleteItem = Nothing
        Me.PersonalstammBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.PersonalstammBindingNavigatorSaveItem, Me.PersonalstammBindingNavigatorCancelItem})
        Me.PersonalstammBindingNavigator.Location = New System.Drawing.Point(0, 28)
        Me.PersonalstammBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PersonalstammBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PersonalstammBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PersonalstammBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PersonalstammBindingNavigator.Name = "PersonalstammBindingNavigator"
        Me.PersonalstammBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PersonalstammBindingNavigator.Size = New System.Drawing.Size(1002, 27)
        Me.PersonalstammBindingNavigator.TabIndex = 1
        Me.PersonalstammBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(56, 24)
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        Me.BindingNavigatorAddNewItem.ToolTipText = "Neuer Datensatz"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(55, 24)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Datensätze."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        Me.BindingNavigatorMoveFirstItem.ToolTipText = "Erster Datensatz"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
        Me.BindingNavigatorMovePreviousItem.ToolTipText = "Vorheriger Datensatz"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(58, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktueller Datensatz"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Nächste verschieben"
        Me.BindingNavigatorMoveNextItem.ToolTipText = "Nächster Datensatz"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
        Me.BindingNavigatorMoveLastItem.ToolTipText = "Letzter Datensatz"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(82, 24)
        Me.BindingNavigatorDeleteItem.Text = "Löschen"
        Me.BindingNavigatorDeleteItem.ToolTipText = "Datensatz löschen"
        '
        'PersonalstammBindingNavigatorSaveItem
        '
        Me.PersonalstammBindingNavigatorSaveItem.Image = CType(resources.GetObject("PersonalstammBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.PersonalstammBindingNavigatorSaveItem.Name = "PersonalstammBindingNavigatorSaveItem"
        Me.PersonalstammBindingNavigatorSaveItem.Size = New System.Drawing.Size(98, 24)
        Me.PersonalstammBindingNavigatorSaveItem.Text = " Speichern"
        Me.PersonalstammBindingNavigatorSaveItem.ToolTipText = "Datensatz speichern"
        '
        'PersonalstammBindingNavigatorCancelItem
        '
        Me.PersonalstammBindingNavigatorCancelItem.Image = CType(resources.GetObject("PersonalstammBindingNavigatorCancelItem.Image"), System.Drawing.Image)
        Me.PersonalstammBindingNavigatorCancelItem.Name = "PersonalstammBindingNavigatorCancelItem"
        Me.PersonalstammBindingNavigatorCancelItem.Size = New System.Drawing.Size(107, 24)
        Me.PersonalstammBindingNavigatorCancelItem.Text = "Rückgängig"
        Me.PersonalstammBindingNavigatorCancelItem.ToolTipText = "Datensatzänderung  rückgängig"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem1, Me.BearbeitenToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HilfeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 2, 0, 2)
        Me.MenuStrip1.Size = New System.Drawing.Size(1002, 28)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem1
        '
        Me.DateiToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.toolStripSeparator, Me.SpeichernToolStripMenuItem, Me.SpeichernunterToolStripMenuItem, Me.toolStripSeparator1, Me.DruckenToolStripMenuItem, Me.SeitenansichtToolStripMenuItem, Me.toolStripSeparator2, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem1.Name = "DateiToolStripMenuItem1"
        Me.DateiToolStripMenuItem1.Size = New System.Drawing.Size(57, 24)
        Me.DateiToolStripMenuItem1.Text = "&Datei"
        '
        'NeuToolStripMenuItem
        '
        Me.NeuToolStripMenuItem.Image = CType(resources.GetObject("NeuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NeuToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NeuToolStripMenuItem.Name = "NeuToolStripMenuItem"
        Me.NeuToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NeuToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.NeuToolStripMenuItem.Text = "&Neu"
        Me.NeuToolStripMenuItem.Visible = False
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.Image = CType(resources.GetObject("ÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÖffnenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.ÖffnenToolStripMenuItem.Text = "Ö&ffnen"
        Me.ÖffnenToolStripMenuItem.Visible = False
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(194, 6)
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Image = CType(resources.GetObject("SpeichernToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SpeichernToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.SpeichernToolStripMenuItem.Text = "&Speichern"
        '
        'SpeichernunterToolStripMenuItem
        '
        Me.SpeichernunterToolStripMenuItem.Name = "SpeichernunterToolStripMenuItem"
        Me.SpeichernunterToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.SpeichernunterToolStripMenuItem.Text = "Speichern &unter"
        Me.SpeichernunterToolStripMenuItem.Visible = False
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(194, 6)
        Me.toolStripSeparator1.Visible = False
        '
        'DruckenToolStripMenuItem
        '
        Me.DruckenToolStripMenuItem.Image = CType(resources.GetObject("DruckenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DruckenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.DruckenToolStripMenuItem.Name = "DruckenToolStripMenuItem"
        Me.DruckenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.DruckenToolStripMenuItem.Text = "&Drucken"
        Me.DruckenToolStripMenuItem.Visible = False
        '
        'SeitenansichtToolStripMenuItem
        '
        Me.SeitenansichtToolStripMenuItem.Image = CType(resources.GetObject("SeitenansichtToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SeitenansichtToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SeitenansichtToolStripMenuItem.Name = "SeitenansichtToolStripMenuItem"
        Me.SeitenansichtToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.SeitenansichtToolStripMenuItem.Text = "&Seitenansicht"
        Me.SeitenansichtToolStripMenuItem.Visible = False
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(194, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = CType(resources.GetObject("BeendenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(197, 24)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RückgängigToolStripMenuItem, Me.LöschenToolStripMenuItem, Me.WiederholenToolStripMenuItem, Me.toolStripSeparator3, Me.AusschneidenToolStripMenuItem, Me.KopierenToolStripMenuItem, Me.EinfügenToolStripMenuItem, Me.toolStripSeparator4, Me.AlleauswählenToolStripMenuItem})
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(93, 24)
        Me.BearbeitenToolStripMenuItem.Text = "&Bearbeiten"
        '
        'RückgängigToolStripMenuItem
        '
        Me.RückgängigToolStripMenuItem.Image = CType(resources.GetObject("RückgängigToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RückgängigToolStripMenuItem.Name = "RückgängigToolStripMenuItem"
        Me.RückgängigToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.RückgängigToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.RückgängigToolStripMenuItem.Text = "&Rückgängig"
        '
        'LöschenToolStripMenuItem
        '
        Me.LöschenToolStripMenuItem.Image = CType(resources.GetObject("LöschenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LöschenToolStripMenuItem.Name = "LöschenToolStripMenuItem"
        Me.LöschenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.Delete
        Me.LöschenToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.LöschenToolStripMenuItem.Text = "&Löschen"
        Me.LöschenToolStripMenuItem.Visible = False
        '
        'WiederholenToolStripMenuItem
        '
        Me.WiederholenToolStripMenuItem.Name = "WiederholenToolStripMenuItem"
        Me.WiederholenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.WiederholenToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.WiederholenToolStripMenuItem.Text = "Wiede&rholen"
        Me.WiederholenToolStripMenuItem.Visible = False
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(220, 6)
        Me.toolStripSeparator3.Visible = False
        '
        'AusschneidenToolStripMenuItem
        '
        Me.AusschneidenToolStripMenuItem.Image = CType(resources.GetObject("AusschneidenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AusschneidenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AusschneidenToolStripMenuItem.Name = "AusschneidenToolStripMenuItem"
        Me.AusschneidenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.AusschneidenToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.AusschneidenToolStripMenuItem.Text = "&Ausschneiden"
        Me.AusschneidenToolStripMenuItem.Visible = False
        '
        'KopierenToolStripMenuItem
        '
        Me.KopierenToolStripMenuItem.Image = CType(resources.GetObject("KopierenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KopierenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.KopierenToolStripMenuItem.Name = "KopierenToolStripMenuItem"
        Me.KopierenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.KopierenToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.KopierenToolStripMenuItem.Text = "&Kopieren"
        Me.KopierenToolStripMenuItem.Visible = False
        '
        'EinfügenToolStripMenuItem
        '
        Me.EinfügenToolStripMenuItem.Image = CType(resources.GetObject("EinfügenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EinfügenToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.EinfügenToolStripMenuItem.Name = "EinfügenToolStripMenuItem"
        Me.EinfügenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.EinfügenToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.EinfügenToolStripMenuItem.Text = "&Einfügen"
        Me.EinfügenToolStripMenuItem.Visible = False
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(220, 6)
        Me.toolStripSeparator4.Visible = False
        '
        'AlleauswählenToolStripMenuItem
        '
        Me.AlleauswählenToolStripMenuItem.Name = "AlleauswählenToolStripMenuItem"
        Me.AlleauswählenToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.AlleauswählenToolStripMenuItem.Text = "&Alle auswählen"
        Me.AlleauswählenToolStripMenuItem.Visible = False
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnpassenToolStripMenuItem, Me.OptionenToolStripMenuItem, Me.GesetzlicheWerteToolStripMenuItem, Me.LohnsteuertabellenToolStripMenuItem, Me.FirmenstammToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.ExtrasToolStripMenuItem.Text = "E&xtras"
        '
        'AnpassenToolStripMenuItem
        '
        Me.AnpassenToolStripMenuItem.Name = "AnpassenToolStripMenuItem"
        Me.AnpassenToolStripMenuItem.Size = New System.Drawing.Size(257, 24)
        Me.AnpassenToolStripMenuItem.Text = "&Anpassen"
        Me.AnpassenToolStripMenuItem.Visible = False
        '
        'OptionenToolStripMenuItem
        '
        Me.OptionenToolStripMenuItem.Name = "OptionenToolStripMenuItem"
        Me.OptionenToolStripMenuItem.Size = New System.Drawing.Size(257, 24)
        Me.OptionenToolStripMenuItem.Text = "&Optionen"
        Me.OptionenToolStripMenuItem.Visible = False
        '
        'GesetzlicheWerteToolStripMenuItem
        '
        Me.GesetzlicheWerteToolStripMenuItem.Image = CType(resources.GetObject("GesetzlicheWerteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GesetzlicheWerteToolStripMenuItem.Name = "GesetzlicheWerteToolStripMenuItem"
        Me.GesetzlicheWerteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.GesetzlicheWerteToolStripMenuItem.Size = New System.Drawing.Size(257, 24)
        Me.GesetzlicheWerteToolStripMenuItem.Text = "&Gesetzliche Werte"
        '
        'LohnsteuertabellenToolStripMenuItem
        '
        Me.LohnsteuertabellenToolStripMenuItem.Image = CType(resources.GetObject("LohnsteuertabellenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LohnsteuertabellenToolStripMenuItem.Name = "LohnsteuertabellenToolStripMenuItem"
        Me.LohnsteuertabellenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LohnsteuertabellenToolStripMenuItem.Size = New System.Drawing.Size(257, 24)
        Me.LohnsteuertabellenToolStripMenuItem.Text = "&Lohnsteuertabellen"
        '
        'FirmenstammToolStripMenuItem
        '
        Me.FirmenstammToolStripMenuItem.Image = CType(resources.GetObject("FirmenstammToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FirmenstammToolStripMenuItem.Name = "FirmenstammToolStripMenuItem"
        Me.FirmenstammToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.FirmenstammToolStripMenuItem.Size = New System.Drawing.Size(257, 24)
        Me.FirmenstammToolStripMenuItem.Text = "Firmenstamm"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InhaltToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SuchenToolStripMenuItem, Me.toolStripSeparator5, Me.InfoToolStripMenuItem})
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(53, 24)
        Me.HilfeToolStripMenuItem.Text = "&Hilfe"
        '
        'InhaltToolStripMenuItem
        '
        Me.InhaltToolStripMenuItem.Image = CType(resources.GetObject("InhaltToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InhaltToolStripMenuItem.Name = "InhaltToolStripMenuItem"
        Me.InhaltToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.InhaltToolStripMenuItem.Text = "I&nhalt"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.IndexToolStripMenuItem.Text = "&Index"
        Me.IndexToolStripMenuItem.Visible = False
        '
        'SuchenToolStripMenuItem
        '
        Me.SuchenToolStripMenuItem.Name = "SuchenToolStripMenuItem"
        Me.SuchenToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.SuchenToolStripMenuItem.Text = "&Suchen"
        Me.SuchenToolStripMenuItem.Visible = False
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(160, 6)
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Image = CType(resources.GetObject("InfoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(163, 24)
        Me.InfoToolStripMenuItem.Text = "Inf&o..."
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'PersonalstammDataGridView
        '
        Me.PersonalstammDataGridView.AllowUserToAddRows = False
        Me.PersonalstammDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PersonalstammDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.PersonalstammDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PersonalstammDataGridView.AutoGenerateColumns = False
        Me.PersonalstammDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PersonalstammDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Firmennummer, Me.PersNummerDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.NachnameDataGridViewTextBoxColumn, Me.GeburtsdatumDataGridViewTextBoxColumn1, Me.EintrittDataGridViewTextBoxColumn1, Me.Austritt, Me.SteuerklasseDataGridViewTextBoxColumn1, Me.KinderfreibetragDataGridViewTextBoxColumn1, Me.FaktorDataGridViewTextBoxColumn1, Me.KirchensteuerDataGridViewTextBoxColumn1, Me.MFreibetragDataGridViewTextBoxColumn1, Me.JFreibetragDataGridViewTextBoxColumn1, Me.BasisPrivateKV, Me.BasisPrivatePV, Me.AGZuschussDataGridViewCheckBoxColumn1, Me.BgruppeKVDataGridViewTextBoxColumn1, Me.BgruppeRVDataGridViewTextBoxColumn1, Me.BgruppeAVDataGridViewTextBoxColumn1, Me.BgruppePVDataGridViewTextBoxColumn1, Me.PrivateKVDataGridViewTextBoxColumn1, Me.PrivatePVDataGridViewTextBoxColumn1, Me.Krankenkasse, Me.PVZuschlagDataGridViewCheckBoxColumn1, Me.PVSachsenDataGridViewCheckBoxColumn1, Me.BBGOstDataGridViewCheckBoxColumn1, Me.GleitzoneDataGridViewCheckBoxColumn1, Me.GleitzoneRVDataGridViewCheckBoxColumn1, Me.Gleit2012, Me.MinijobDataGridViewCheckBoxColumn1, Me.PausteuerDataGridViewCheckBoxColumn1, Me.Mehrfach, Me.UmlageU1, Me.UmlageU2, Me.SteuertageDataGridViewTextBoxColumn1, Me.SVTageDataGridViewTextBoxColumn1, Me.GehaltDataGridViewTextBoxColumn1, Me.EinmalbezugDataGridViewTextBoxColumn1, Me.AbfindungDataGridViewTextBoxColumn1, Me.AbfindungEinmalDataGridViewTextBoxColumn1, Me.JubiläumDataGridViewTextBoxColumn1, Me.NettolfdDataGridViewTextBoxColumn1, Me.NettoeinmalDataGridViewTextBoxColumn1, Me.VWLAG, Me.VWLAN, Me.VersorgungsbezugDataGridViewTextBoxColumn1, Me.SVBruttoVB, Me.ErstbezugsjahrDataGridViewTextBoxColumn1, Me.VbezerstjahrDataGridViewTextBoxColumn1, Me.SonsterstjahrDataGridViewTextBoxColumn1, Me.SterbegeldDataGridViewTextBoxColumn1, Me.SonstVBDataGridViewTextBoxColumn1, Me.AbfindungVBDataGridViewTextBoxColumn1, Me.JubiläumVBDataGridViewTextBoxColumn1, Me.Bemerkung})
        Me.PersonalstammDataGridView.DataSource = Me.PersonalstammBindingSource
        Me.PersonalstammDataGridView.Location = New System.Drawing.Point(3, 590)
        Me.PersonalstammDataGridView.Name = "PersonalstammDataGridView"
        Me.PersonalstammDataGridView.ReadOnly = True
        Me.PersonalstammDataGridView.ShowRowErrors = False
        Me.PersonalstammDataGridView.Size = New System.Drawing.Size(994, 120)
        Me.PersonalstammDataGridView.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.PersonalstammDataGridView, "Gesamter Personalstamm")
        '
        'Firmennummer
        '
        Me.Firmennummer.DataPropertyName = "Firmennummer"
        Me.Firmennummer.HeaderText = "Firma"
        Me.Firmennummer.Name = "Firmennummer"
        Me.Firmennummer.ReadOnly = True
        Me.Firmennummer.Width = 68
        '
        'PersNummerDataGridViewTextBoxColumn
        '
        Me.PersNummerDataGridViewTextBoxColumn.DataPropertyName = "PersNummer"
        Me.PersNummerDataGridViewTextBoxColumn.HeaderText = "Persnr"
        Me.PersNummerDataGridViewTextBoxColumn.Name = "PersNummerDataGridViewTextBoxColumn"
        Me.PersNummerDataGridViewTextBoxColumn.ReadOnly = True
        Me.PersNummerDataGridViewTextBoxColumn.Width = 68
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        Me.VornameDataGridViewTextBoxColumn.ReadOnly = True
        Me.VornameDataGridViewTextBoxColumn.Width = 81
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        Me.NachnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.NachnameDataGridViewTextBoxColumn.Width = 92
        '
        'GeburtsdatumDataGridViewTextBoxColumn1
        '
        Me.GeburtsdatumDataGridViewTextBoxColumn1.DataPropertyName = "Geburtsdatum"
        Me.GeburtsdatumDataGridViewTextBoxColumn1.HeaderText = "Geburt"
        Me.GeburtsdatumDataGridViewTextBoxColumn1.Name = "GeburtsdatumDataGridViewTextBoxColumn1"
        Me.GeburtsdatumDataGridViewTextBoxColumn1.ReadOnly = True
        Me.GeburtsdatumDataGridViewTextBoxColumn1.Width = 75
        '
        'EintrittDataGridViewTextBoxColumn1
        '
        Me.EintrittDataGridViewTextBoxColumn1.DataPropertyName = "Eintritt"
        Me.EintrittDataGridViewTextBoxColumn1.HeaderText = "Eintritt"
        Me.EintrittDataGridViewTextBoxColumn1.Name = "EintrittDataGridViewTextBoxColumn1"
        Me.EintrittDataGridViewTextBoxColumn1.ReadOnly = True
        Me.EintrittDataGridViewTextBoxColumn1.Width = 75
        '
        'Austritt
        '
        Me.Austritt.DataPropertyName = "Austritt"
        Me.Austritt.HeaderText = "Austritt"
        Me.Austritt.Name = "Austritt"
        Me.Austritt.ReadOnly = True
        Me.Austritt.Width = 75
        '
        'SteuerklasseDataGridViewTextBoxColumn1
        '
        Me.SteuerklasseDataGridViewTextBoxColumn1.DataPropertyName = "Steuerklasse"
        Me.SteuerklasseDataGridViewTextBoxColumn1.HeaderText = "Stkl"
        Me.SteuerklasseDataGridViewTextBoxColumn1.Name = "SteuerklasseDataGridViewTextBoxColumn1"
        Me.SteuerklasseDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SteuerklasseDataGridViewTextBoxColumn1.Width = 58
        '
        'KinderfreibetragDataGridViewTextBoxColumn1
        '
        Me.KinderfreibetragDataGridViewTextBoxColumn1.DataPropertyName = "Kinderfreibetrag"
        DataGridViewCellStyle2.Format = "N1"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.KinderfreibetragDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle2
        Me.KinderfreibetragDataGridViewTextBoxColumn1.HeaderText = "Kfrei"
        Me.KinderfreibetragDataGridViewTextBoxColumn1.Name = "KinderfreibetragDataGridViewTextBoxColumn1"
        Me.KinderfreibetragDataGridViewTextBoxColumn1.ReadOnly = True
        Me.KinderfreibetragDataGridViewTextBoxColumn1.Width = 61
        '
        'FaktorDataGridViewTextBoxColumn1
        '
        Me.FaktorDataGridViewTextBoxColumn1.DataPropertyName = "Faktor"
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.FaktorDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle3
        Me.FaktorDataGridViewTextBoxColumn1.HeaderText = "Faktor"
        Me.FaktorDataGridViewTextBoxColumn1.Name = "FaktorDataGridViewTextBoxColumn1"
        Me.FaktorDataGridViewTextBoxColumn1.ReadOnly = True
        Me.FaktorDataGridViewTextBoxColumn1.Width = 68
        '
        'KirchensteuerDataGridViewTextBoxColumn1
        '
        Me.KirchensteuerDataGridViewTextBoxColumn1.DataPropertyName = "Kirchensteuer"
        Me.KirchensteuerDataGridViewTextBoxColumn1.HeaderText = "Kirchensteuer"
        Me.KirchensteuerDataGridViewTextBoxColumn1.Name = "KirchensteuerDataGridViewTextBoxColumn1"
        Me.KirchensteuerDataGridViewTextBoxColumn1.ReadOnly = True
        Me.KirchensteuerDataGridViewTextBoxColumn1.Width = 110
        '
        'MFreibetragDataGridViewTextBoxColumn1
        '
        Me.MFreibetragDataGridViewTextBoxColumn1.DataPropertyName = "MFreibetrag"
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.MFreibetragDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle4
        Me.MFreibetragDataGridViewTextBoxColumn1.HeaderText = "Mtl.Freib."
        Me.MFreibetragDataGridViewTextBoxColumn1.Name = "MFreibetragDataGridViewTextBoxColumn1"
        Me.MFreibetragDataGridViewTextBoxColumn1.ReadOnly = True
        Me.MFreibetragDataGridViewTextBoxColumn1.Width = 85
        '
        'JFreibetragDataGridViewTextBoxColumn1
        '
        Me.JFreibetragDataGridViewTextBoxColumn1.DataPropertyName = "JFreibetrag"
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.JFreibetragDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle5
        Me.JFreibetragDataGridViewTextBoxColumn1.HeaderText = "JahrFreib."
        Me.JFreibetragDataGridViewTextBoxColumn1.Name = "JFreibetragDataGridViewTextBoxColumn1"
        Me.JFreibetragDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JFreibetragDataGridViewTextBoxColumn1.Width = 85
        '
        'BasisPrivateKV
        '
        Me.BasisPrivateKV.DataPropertyName = "BasisPrivateKV"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.BasisPrivateKV.DefaultCellStyle = DataGridViewCellStyle6
        Me.BasisPrivateKV.HeaderText = "BasisPriv.KV"
        Me.BasisPrivateKV.Name = "BasisPrivateKV"
        Me.BasisPrivateKV.ReadOnly = True
        Me.BasisPrivateKV.Width = 85
        '
        'BasisPrivatePV
        '
        Me.BasisPrivatePV.DataPropertyName = "BasisPrivatePV"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.BasisPrivatePV.DefaultCellStyle = DataGridViewCellStyle7
        Me.BasisPrivatePV.HeaderText = "BasisPriv.PV"
        Me.BasisPrivatePV.Name = "BasisPrivatePV"
        Me.BasisPrivatePV.ReadOnly = True
        Me.BasisPrivatePV.Width = 85
        '
        'AGZuschussDataGridViewCheckBoxColumn1
        '
        Me.AGZuschussDataGridViewCheckBoxColumn1.DataPropertyName = "AGZuschuss"
        Me.AGZuschussDataGridViewCheckBoxColumn1.HeaderText = "AG- Zu"
        Me.AGZuschussDataGridViewCheckBoxColumn1.Name = "AGZuschussDataGridViewCheckBoxColumn1"
        Me.AGZuschussDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.AGZuschussDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AGZuschussDataGridViewCheckBoxColumn1.Width = 70
        '
        'BgruppeKVDataGridViewTextBoxColumn1
        '
        Me.BgruppeKVDataGridViewTextBoxColumn1.DataPropertyName = "BgruppeKV"
        Me.BgruppeKVDataGridViewTextBoxColumn1.HeaderText = "BG KV"
        Me.BgruppeKVDataGridViewTextBoxColumn1.Name = "BgruppeKVDataGridViewTextBoxColumn1"
        Me.BgruppeKVDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BgruppeKVDataGridViewTextBoxColumn1.Width = 91
        '
        'BgruppeRVDataGridViewTextBoxColumn1
        '
        Me.BgruppeRVDataGridViewTextBoxColumn1.DataPropertyName = "BgruppeRV"
        Me.BgruppeRVDataGridViewTextBoxColumn1.HeaderText = "BG RV"
        Me.BgruppeRVDataGridViewTextBoxColumn1.Name = "BgruppeRVDataGridViewTextBoxColumn1"
        Me.BgruppeRVDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BgruppeRVDataGridViewTextBoxColumn1.Width = 91
        '
        'BgruppeAVDataGridViewTextBoxColumn1
        '
        Me.BgruppeAVDataGridViewTextBoxColumn1.DataPropertyName = "BgruppeAV"
        Me.BgruppeAVDataGridViewTextBoxColumn1.HeaderText = "BG AV"
        Me.BgruppeAVDataGridViewTextBoxColumn1.Name = "BgruppeAVDataGridViewTextBoxColumn1"
        Me.BgruppeAVDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BgruppeAVDataGridViewTextBoxColumn1.Width = 91
        '
        'BgruppePVDataGridViewTextBoxColumn1
        '
        Me.BgruppePVDataGridViewTextBoxColumn1.DataPropertyName = "BgruppePV"
        Me.BgruppePVDataGridViewTextBoxColumn1.HeaderText = "BG PV"
        Me.BgruppePVDataGridViewTextBoxColumn1.Name = "BgruppePVDataGridViewTextBoxColumn1"
        Me.BgruppePVDataGridViewTextBoxColumn1.ReadOnly = True
        Me.BgruppePVDataGridViewTextBoxColumn1.Width = 91
        '
        'PrivateKVDataGridViewTextBoxColumn1
        '
        Me.PrivateKVDataGridViewTextBoxColumn1.DataPropertyName = "PrivateKV"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.PrivateKVDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle8
        Me.PrivateKVDataGridViewTextBoxColumn1.HeaderText = "Priv. KV"
        Me.PrivateKVDataGridViewTextBoxColumn1.Name = "PrivateKVDataGridViewTextBoxColumn1"
        Me.PrivateKVDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PrivateKVDataGridViewTextBoxColumn1.Width = 85
        '
        'PrivatePVDataGridViewTextBoxColumn1
        '
        Me.PrivatePVDataGridViewTextBoxColumn1.DataPropertyName = "PrivatePV"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.PrivatePVDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle9
        Me.PrivatePVDataGridViewTextBoxColumn1.HeaderText = "Priv. PV"
        Me.PrivatePVDataGridViewTextBoxColumn1.Name = "PrivatePVDataGridViewTextBoxColumn1"
        Me.PrivatePVDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PrivatePVDataGridViewTextBoxColumn1.Width = 85
        '
        'Krankenkasse
        '
        Me.Krankenkasse.DataPropertyName = "Krankenkasse"
        Me.Krankenkasse.HeaderText = "Krankenkasse"
        Me.Krankenkasse.Name = "Krankenkasse"
        Me.Krankenkasse.ReadOnly = True
        '
        'PVZuschlagDataGridViewCheckBoxColumn1
        '
        Me.PVZuschlagDataGridViewCheckBoxColumn1.DataPropertyName = "PVZuschlag"
        Me.PVZuschlagDataGridViewCheckBoxColumn1.HeaderText = "PV-Zuschl."
        Me.PVZuschlagDataGridViewCheckBoxColumn1.Name = "PVZuschlagDataGridViewCheckBoxColumn1"
        Me.PVZuschlagDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.PVZuschlagDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PVZuschlagDataGridViewCheckBoxColumn1.Width = 70
        '
        'PVSachsenDataGridViewCheckBoxColumn1
        '
        Me.PVSachsenDataGridViewCheckBoxColumn1.DataPropertyName = "PVSachsen"
        Me.PVSachsenDataGridViewCheckBoxColumn1.HeaderText = "PV-Sachs."
        Me.PVSachsenDataGridViewCheckBoxColumn1.Name = "PVSachsenDataGridViewCheckBoxColumn1"
        Me.PVSachsenDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.PVSachsenDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PVSachsenDataGridViewCheckBoxColumn1.Width = 70
        '
        'BBGOstDataGridViewCheckBoxColumn1
        '
        Me.BBGOstDataGridViewCheckBoxColumn1.DataPropertyName = "BBGOst"
        Me.BBGOstDataGridViewCheckBoxColumn1.HeaderText = "BBG-Ost"
        Me.BBGOstDataGridViewCheckBoxColumn1.Name = "BBGOstDataGridViewCheckBoxColumn1"
        Me.BBGOstDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.BBGOstDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BBGOstDataGridViewCheckBoxColumn1.Width = 70
        '
        'GleitzoneDataGridViewCheckBoxColumn1
        '
        Me.GleitzoneDataGridViewCheckBoxColumn1.DataPropertyName = "Gleitzone"
        Me.GleitzoneDataGridViewCheckBoxColumn1.HeaderText = "Gleitzone"
        Me.GleitzoneDataGridViewCheckBoxColumn1.Name = "GleitzoneDataGridViewCheckBoxColumn1"
        Me.GleitzoneDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.GleitzoneDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GleitzoneDataGridViewCheckBoxColumn1.Width = 70
        '
        'GleitzoneRVDataGridViewCheckBoxColumn1
        '
        Me.GleitzoneRVDataGridViewCheckBoxColumn1.DataPropertyName = "GleitzoneRV"
        Me.GleitzoneRVDataGridViewCheckBoxColumn1.HeaderText = "GleitzoneRV"
        Me.GleitzoneRVDataGridViewCheckBoxColumn1.Name = "GleitzoneRVDataGridViewCheckBoxColumn1"
        Me.GleitzoneRVDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.GleitzoneRVDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GleitzoneRVDataGridViewCheckBoxColumn1.Width = 70
        '
        'Gleit2012
        '
        Me.Gleit2012.DataPropertyName = "Gleit2012"
        Me.Gleit2012.HeaderText = "Gleit2012"
        Me.Gleit2012.Name = "Gleit2012"
        Me.Gleit2012.ReadOnly = True
        Me.Gleit2012.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Gleit2012.Width = 70
        '
        'MinijobDataGridViewCheckBoxColumn1
        '
        Me.MinijobDataGridViewCheckBoxColumn1.DataPropertyName = "Minijob"
        Me.MinijobDataGridViewCheckBoxColumn1.HeaderText = "Minijob"
        Me.MinijobDataGridViewCheckBoxColumn1.Name = "MinijobDataGridViewCheckBoxColumn1"
        Me.MinijobDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.MinijobDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MinijobDataGridViewCheckBoxColumn1.Width = 70
        '
        'PausteuerDataGridViewCheckBoxColumn1
        '
        Me.PausteuerDataGridViewCheckBoxColumn1.DataPropertyName = "Pausteuer"
        Me.PausteuerDataGridViewCheckBoxColumn1.HeaderText = "Pausteuer"
        Me.PausteuerDataGridViewCheckBoxColumn1.Name = "PausteuerDataGridViewCheckBoxColumn1"
        Me.PausteuerDataGridViewCheckBoxColumn1.ReadOnly = True
        Me.PausteuerDataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PausteuerDataGridViewCheckBoxColumn1.Width = 70
        '
        'Mehrfach
        '
        Me.Mehrfach.DataPropertyName = "Mehrfach"
        Me.Mehrfach.HeaderText = "Mehrfach"
        Me.Mehrfach.Name = "Mehrfach"
        Me.Mehrfach.ReadOnly = True
        Me.Mehrfach.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Mehrfach.Width = 70
        '
        'UmlageU1
        '
        Me.UmlageU1.DataPropertyName = "UmlageU1"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.UmlageU1.DefaultCellStyle = DataGridViewCellStyle10
        Me.UmlageU1.HeaderText = "U1 %"
        Me.UmlageU1.Name = "UmlageU1"
        Me.UmlageU1.ReadOnly = True
        Me.UmlageU1.Width = 60
        '
        'UmlageU2
        '
        Me.UmlageU2.DataPropertyName = "UmlageU2"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.UmlageU2.DefaultCellStyle = DataGridViewCellStyle11
        Me.UmlageU2.HeaderText = "U2 %"
        Me.UmlageU2.Name = "UmlageU2"
        Me.UmlageU2.ReadOnly = True
        Me.UmlageU2.Width = 60
        '
        'SteuertageDataGridViewTextBoxColumn1
        '
        Me.SteuertageDataGridViewTextBoxColumn1.DataPropertyName = "Steuertage"
        Me.SteuertageDataGridViewTextBoxColumn1.HeaderText = "St-Tage"
        Me.SteuertageDataGridViewTextBoxColumn1.Name = "SteuertageDataGridViewTextBoxColumn1"
        Me.SteuertageDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SteuertageDataGridViewTextBoxColumn1.Width = 58
        '
        'SVTageDataGridViewTextBoxColumn1
        '
        Me.SVTageDataGridViewTextBoxColumn1.DataPropertyName = "SVTage"
        Me.SVTageDataGridViewTextBoxColumn1.HeaderText = "SV-Tage"
        Me.SVTageDataGridViewTextBoxColumn1.Name = "SVTageDataGridViewTextBoxColumn1"
        Me.SVTageDataGridViewTextBoxColumn1.ReadOnly = True
        Me.SVTageDataGridViewTextBoxColumn1.Width = 58
        '
        'GehaltDataGridViewTextBoxColumn1
        '
        Me.GehaltDataGridViewTextBoxColumn1.DataPropertyName = "Gehalt"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N2"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.GehaltDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle12
        Me.GehaltDataGridViewTextBoxColumn1.HeaderText = "Gehalt"
        Me.GehaltDataGridViewTextBoxColumn1.Name = "GehaltDataGridViewTextBoxColumn1"
        Me.GehaltDataGridViewTextBoxColumn1.ReadOnly = True
        Me.GehaltDataGridViewTextBoxColumn1.Width = 85
        '
        'EinmalbezugDataGridViewTextBoxColumn1
        '
        Me.EinmalbezugDataGridViewTextBoxColumn1.DataPropertyName = "Einmalbezug"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.EinmalbezugDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle13
        Me.EinmalbezugDataGridViewTextBoxColumn1.HeaderText = "Einmalbezug"
        Me.EinmalbezugDataGridViewTextBoxColumn1.Name = "EinmalbezugDataGridViewTextBoxColumn1"
        Me.EinmalbezugDataGridViewTextBoxColumn1.ReadOnly = True
        Me.EinmalbezugDataGridViewTextBoxColumn1.Width = 85
        '
        'AbfindungDataGridViewTextBoxColumn1
        '
        Me.AbfindungDataGridViewTextBoxColumn1.DataPropertyName = "Abfindung"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.AbfindungDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle14
        Me.AbfindungDataGridViewTextBoxColumn1.HeaderText = "Abfindung"
        Me.AbfindungDataGridViewTextBoxColumn1.Name = "AbfindungDataGridViewTextBoxColumn1"
        Me.AbfindungDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AbfindungDataGridViewTextBoxColumn1.Width = 85
        '
        'AbfindungEinmalDataGridViewTextBoxColumn1
        '
        Me.AbfindungEinmalDataGridViewTextBoxColumn1.DataPropertyName = "AbfindungEinmal"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.AbfindungEinmalDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle15
        Me.AbfindungEinmalDataGridViewTextBoxColumn1.HeaderText = "AbfindungEin"
        Me.AbfindungEinmalDataGridViewTextBoxColumn1.Name = "AbfindungEinmalDataGridViewTextBoxColumn1"
        Me.AbfindungEinmalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.AbfindungEinmalDataGridViewTextBoxColumn1.Width = 85
        '
        'JubiläumDataGridViewTextBoxColumn1
        '
        Me.JubiläumDataGridViewTextBoxColumn1.DataPropertyName = "Jubiläum"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.JubiläumDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle16
        Me.JubiläumDataGridViewTextBoxColumn1.HeaderText = "Jubiläum"
        Me.JubiläumDataGridViewTextBoxColumn1.Name = "JubiläumDataGridViewTextBoxColumn1"
        Me.JubiläumDataGridViewTextBoxColumn1.ReadOnly = True
        Me.JubiläumDataGridViewTextBoxColumn1.Width = 85
        '
        'NettolfdDataGridViewTextBoxColumn1
        '
        Me.NettolfdDataGridViewTextBoxColumn1.DataPropertyName = "Nettolfd"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.NettolfdDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle17
        Me.NettolfdDataGridViewTextBoxColumn1.HeaderText = "Nettolfd"
        Me.NettolfdDataGridViewTextBoxColumn1.Name = "NettolfdDataGridViewTextBoxColumn1"
        Me.NettolfdDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NettolfdDataGridViewTextBoxColumn1.Width = 85
        '
        'NettoeinmalDataGridViewTextBoxColumn1
        '
        Me.NettoeinmalDataGridViewTextBoxColumn1.DataPropertyName = "Nettoeinmal"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.NettoeinmalDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle18
        Me.NettoeinmalDataGridViewTextBoxColumn1.HeaderText = "Nettoeinmal"
        Me.NettoeinmalDataGridViewTextBoxColumn1.Name = "NettoeinmalDataGridViewTextBoxColumn1"
        Me.NettoeinmalDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NettoeinmalDataGridViewTextBoxColumn1.Width = 85
        '
        'VWLAG
        '
        Me.VWLAG.DataPropertyName = "VWLAG"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "n2"
        Me.VWLAG.DefaultCellStyle = DataGridViewCellStyle19
        Me.VWLAG.HeaderText = "VWL-AG"
        Me.VWLAG.Name = "VWLAG"
        Me.VWLAG.ReadOnly = True
        Me.VWLAG.Width = 85
        '
        'VWLAN
        '
        Me.VWLAN.DataPropertyName = "VWLAN"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "n2"
        Me.VWLAN.DefaultCellStyle = DataGridViewCellStyle20
        Me.VWLAN.HeaderText = "VWL-AN"
        Me.VWLAN.Name = "VWLAN"
        Me.VWLAN.ReadOnly = True
        Me.VWLAN.Width = 85
        '
        'VersorgungsbezugDataGridViewTextBoxColumn1
        '
        Me.VersorgungsbezugDataGridViewTextBoxColumn1.DataPropertyName = "Versorgungsbezug"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.VersorgungsbezugDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle21
        Me.VersorgungsbezugDataGridViewTextBoxColumn1.HeaderText = "Versbezug"
        Me.VersorgungsbezugDataGridViewTextBoxColumn1.Name = "VersorgungsbezugDataGridViewTextBoxColumn1"
        Me.VersorgungsbezugDataGridViewTextBoxColumn1.ReadOnly = True
        Me.VersorgungsbezugDataGridViewTextBoxColumn1.Width = 85
        '
        'SVBruttoVB
        '
        Me.SVBruttoVB.DataPropertyName = "SVBruttoVB"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "n2"
        Me.SVBruttoVB.DefaultCellStyle = DataGridViewCellStyle22
        Me.SVBruttoVB.HeaderText = "SVBruttoVB"
        Me.SVBruttoVB.Name = "SVBruttoVB"
        Me.SVBruttoVB.ReadOnly = True
        Me.SVBruttoVB.Width = 85
        '
        'ErstbezugsjahrDataGridViewTextBoxColumn1
        '
        Me.ErstbezugsjahrDataGridViewTextBoxColumn1.DataPropertyName = "Erstbezugsjahr"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn1.HeaderText = "Erstjahr"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn1.Name = "ErstbezugsjahrDataGridViewTextBoxColumn1"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn1.ReadOnly = True
        Me.ErstbezugsjahrDataGridViewTextBoxColumn1.Width = 56
        '
        'VbezerstjahrDataGridViewTextBoxColumn1
        '
        Me.VbezerstjahrDataGridViewTextBoxColumn1.DataPropertyName = "Vbezerstjahr"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.VbezerstjahrDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle23
        Me.VbezerstjahrDataGridViewTextBoxColumn1.HeaderText = "Vbezerstjahr"
        Me.VbezerstjahrDataGridViewTextBoxColumn1.Name = "VbezerstjahrDataGridViewTextBoxColumn1"

    End Sub

End Class
