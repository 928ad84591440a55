Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(16, 28)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 10
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(284, 262)
        Me.TableLayoutPanel5.TabIndex = 17
        '
        'VWLANTextBox
        '
        Me.VWLANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "VWLAN", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.VWLANTextBox.Location = New System.Drawing.Point(164, 235)
        Me.VWLANTextBox.Name = "VWLANTextBox"
        Me.VWLANTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VWLANTextBox.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.VWLANTextBox, "Vermögenswirksame Leistungen ")
        '
        'NettoeinmalTextBox
        '
        Me.NettoeinmalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nettoeinmal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.NettoeinmalTextBox.Location = New System.Drawing.Point(164, 177)
        Me.NettoeinmalTextBox.Name = "NettoeinmalTextBox"
        Me.NettoeinmalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NettoeinmalTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.NettoeinmalTextBox, "Nettobezug einmal - Hochrechnung auf Brutto")
        '
        'AbfindungEinmalTextBox
        '
        Me.AbfindungEinmalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AbfindungEinmal", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.AbfindungEinmalTextBox.Location = New System.Drawing.Point(164, 61)
        Me.AbfindungEinmalTextBox.Name = "AbfindungEinmalTextBox"
        Me.AbfindungEinmalTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AbfindungEinmalTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.AbfindungEinmalTextBox, "Abfindung als Einmalbezug - SV-frei")
        '
        'NettolfdTextBox
        '
        Me.NettolfdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nettolfd", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.NettolfdTextBox.Location = New System.Drawing.Point(164, 148)
        Me.NettolfdTextBox.Name = "NettolfdTextBox"
        Me.NettolfdTextBox.Size = New System.Drawing.Size(100, 23)
        Me.NettolfdTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.NettolfdTextBox, "Nettobezug lfd - Hochrechnung auf Brutto")
        '
        'JubiläumTextBox
        '
        Me.JubiläumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Jubiläum", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.JubiläumTextBox.Location = New System.Drawing.Point(164, 119)
        Me.JubiläumTextBox.Name = "JubiläumTextBox"
        Me.JubiläumTextBox.Size = New System.Drawing.Size(100, 23)
        Me.JubiläumTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.JubiläumTextBox, "Jubiläum als Bezug für mehrere Kalenderjahre - SV-pfl als Einmalbezug")
        '
        'AbfindungTextBox
        '
        Me.AbfindungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Abfindung", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.AbfindungTextBox.Location = New System.Drawing.Point(164, 90)
        Me.AbfindungTextBox.Name = "AbfindungTextBox"
        Me.AbfindungTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AbfindungTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.AbfindungTextBox, "Abfindung als Bezug für mehrere Kalenderjahre - SV-frei")
        '
        'EinmalbezugTextBox
        '
        Me.EinmalbezugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Einmalbezug", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.EinmalbezugTextBox.Location = New System.Drawing.Point(164, 32)
        Me.EinmalbezugTextBox.Name = "EinmalbezugTextBox"
        Me.EinmalbezugTextBox.Size = New System.Drawing.Size(100, 23)
        Me.EinmalbezugTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.EinmalbezugTextBox, "Summe der Einmalbezüge")
        '
        'GehaltTextBox
        '
        Me.GehaltTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Gehalt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.GehaltTextBox.Location = New System.Drawing.Point(164, 3)
        Me.GehaltTextBox.Name = "GehaltTextBox"
        Me.GehaltTextBox.Size = New System.Drawing.Size(100, 23)
        Me.GehaltTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.GehaltTextBox, "Gehalt/Monatslohn als lfd. Bezug")
        '
        'VWLAGTextBox
        '
        Me.VWLAGTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "VWLAG", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.VWLAGTextBox.Location = New System.Drawing.Point(164, 206)
        Me.VWLAGTextBox.Name = "VWLAGTextBox"
        Me.VWLAGTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VWLAGTextBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.VWLAGTextBox, "VWL-AG Anteil")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.NachnameLabel2)
        Me.GroupBox3.Controls.Add(Me.VornameLabel2)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(988, 72)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(113, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 17)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Label5"
        '
        'NachnameLabel2
        '
        Me.NachnameLabel2.AutoSize = True
        Me.NachnameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel2.ForeColor = System.Drawing.Color.Black
        Me.NachnameLabel2.Location = New System.Drawing.Point(337, 19)
        Me.NachnameLabel2.Name = "NachnameLabel2"
        Me.NachnameLabel2.Size = New System.Drawing.Size(57, 17)
        Me.NachnameLabel2.TabIndex = 5
        Me.NachnameLabel2.Text = "Label1"
        '
        'VornameLabel2
        '
        Me.VornameLabel2.AutoSize = True
        Me.VornameLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel2.ForeColor = System.Drawing.Color.Black
        Me.VornameLabel2.Location = New System.Drawing.Point(261, 19)
        Me.VornameLabel2.Name = "VornameLabel2"
        Me.VornameLabel2.Size = New System.Drawing.Size(57, 17)
        Me.VornameLabel2.TabIndex = 3
        Me.VornameLabel2.Text = "Label1"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label6)
        Me.TabPage6.Controls.Add(Me.ButtonEchtabrechnung)
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.NachnameLabel5)
        Me.TabPage6.Controls.Add(Me.VornameLabel5)
        Me.TabPage6.Controls.Add(Me.AbrechnungDateTimePicker)
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Location = New System.Drawing.Point(4, 26)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(994, 507)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Abrechnung"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(202, 19)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Label6"
        '
        'ButtonEchtabrechnung
        '
        Me.ButtonEchtabrechnung.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonEchtabrechnung.Location = New System.Drawing.Point(815, 10)
        Me.ButtonEchtabrechnung.Name = "ButtonEchtabrechnung"
        Me.ButtonEchtabrechnung.Size = New System.Drawing.Size(169, 30)
        Me.ButtonEchtabrechnung.TabIndex = 7
        Me.ButtonEchtabrechnung.Text = "Echtabrechnung"
        Me.ToolTip1.SetToolTip(Me.ButtonEchtabrechnung, "Echtabrechnung für alle durchführen")
        Me.ButtonEchtabrechnung.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Green
        Me.Label37.Location = New System.Drawing.Point(405, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(75, 20)
        Me.Label37.TabIndex = 6
        Me.Label37.Text = "Label37"
        '
        'NachnameLabel5
        '
        Me.NachnameLabel5.AutoSize = True
        Me.NachnameLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel5.ForeColor = System.Drawing.Color.Black
        Me.NachnameLabel5.Location = New System.Drawing.Point(336, 30)
        Me.NachnameLabel5.Name = "NachnameLabel5"
        Me.NachnameLabel5.Size = New System.Drawing.Size(66, 17)
        Me.NachnameLabel5.TabIndex = 5
        Me.NachnameLabel5.Text = "Label37"
        '
        'VornameLabel5
        '
        Me.VornameLabel5.AutoSize = True
        Me.VornameLabel5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel5.ForeColor = System.Drawing.Color.Black
        Me.VornameLabel5.Location = New System.Drawing.Point(265, 30)
        Me.VornameLabel5.Name = "VornameLabel5"
        Me.VornameLabel5.Size = New System.Drawing.Size(66, 17)
        Me.VornameLabel5.TabIndex = 3
        Me.VornameLabel5.Text = "Label37"
        '
        'AbrechnungDateTimePicker
        '
        Me.AbrechnungDateTimePicker.CustomFormat = "MMMMyyy"
        Me.AbrechnungDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.AbrechnungDateTimePicker.Location = New System.Drawing.Point(9, 15)
        Me.AbrechnungDateTimePicker.MaxDate = New Date(2014, 12, 31, 0, 0, 0, 0)
        Me.AbrechnungDateTimePicker.MinDate = New Date(2010, 1, 1, 0, 0, 0, 0)
        Me.AbrechnungDateTimePicker.Name = "AbrechnungDateTimePicker"
        Me.AbrechnungDateTimePicker.Size = New System.Drawing.Size(160, 23)
        Me.AbrechnungDateTimePicker.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.AbrechnungDateTimePicker, "Auswahl des Abrechnungszeitraums")
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.Label38)
        Me.GroupBox9.Controls.Add(Me.TextBox1)
        Me.GroupBox9.Controls.Add(Me.DataGridView2)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 46)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(981, 459)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Abrechnung"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Green
        Me.Label38.Location = New System.Drawing.Point(648, 19)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 20)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "Label3"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(676, 265)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(104, 23)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.Visible = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.ButtonFace
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column6, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView2.Location = New System.Drawing.Point(17, 19)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 20
        Me.DataGridView2.Size = New System.Drawing.Size(615, 434)
        Me.DataGridView2.TabIndex = 0
        '
        'Column1
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column6
        '
        DataGridViewCellStyle3.Format = "N3"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column6.HeaderText = "%"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column6.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = "Gesamt"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column2.Width = 110
        '
        'Column3
        '
        Me.Column3.HeaderText = "lfd. Bezug"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 110
        '
        'Column4
        '
        Me.Column4.HeaderText = "Einmalbezug"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column4.Width = 110
        '
        'Column5
        '
        Me.Column5.HeaderText = "Abfind./Jubil."
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column5.Width = 110
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 26)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(994, 507)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Lohnkonto"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.LohnkontoDataGridView)
        Me.GroupBox7.Controls.Add(Me.NachnameLabel4)
        Me.GroupBox7.Controls.Add(Me.VornameLabel4)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox7.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(988, 505)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Lohnkonto"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 4
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel7.Controls.Add(Me.Button1, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Button4, 3, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Button3, 2, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.Button2, 1, 0)
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(9, 399)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 1
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(749, 51)
        Me.TableLayoutPanel7.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.TableLayoutPanel7, "Anzeige des gesamten Lohnkontos")
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(125, 29)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Gesamt"
        Me.ToolTip1.SetToolTip(Me.Button1, "Anzeige des gesamten Lohnkontos")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(500, 3)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(205, 29)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Abrechnung Einmal"
        Me.ToolTip1.SetToolTip(Me.Button4, "Anzeige der Abrechnung aus Einmal- und Mehrjahresbezügen")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(322, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(172, 29)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "Abrechnung Lfd"
        Me.ToolTip1.SetToolTip(Me.Button3, "Anzeige der Abrechnung aus lfd. Bezügen")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(134, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(182, 29)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "Abrechnung Gesamt"
        Me.ToolTip1.SetToolTip(Me.Button2, "Anzeige der gesamten Abrechnung")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(6, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Label7"
        '
        'LohnkontoDataGridView
        '
        Me.LohnkontoDataGridView.AllowUserToAddRows = False
        Me.LohnkontoDataGridView.AllowUserToDeleteRows = False
        Me.LohnkontoDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LohnkontoDataGridView.AutoGenerateColumns = False
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LohnkontoDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.LohnkontoDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LohnkontoDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.PersnrDataGridViewTextBoxColumn, Me.JahrDataGridViewTextBoxColumn, Me.MonatDataGridViewTextBoxColumn, Me.GeburtsdatumDataGridViewTextBoxColumn, Me.EintrittDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn2, Me.SteuerklasseDataGridViewTextBoxColumn, Me.KinderfreibetragDataGridViewTextBoxColumn, Me.FaktorDataGridViewTextBoxColumn, Me.KirchensteuerDataGridViewTextBoxColumn, Me.MFreibetragDataGridViewTextBoxColumn, Me.JFreibetragDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn77, Me.AGZuschussDataGridViewCheckBoxColumn, Me.LktoIDDataGridViewTextBoxColumn, Me.BgruppeKVDataGridViewTextBoxColumn, Me.BgruppeRVDataGridViewTextBoxColumn, Me.BgruppeAVDataGridViewTextBoxColumn, Me.BgruppePVDataGridViewTextBoxColumn, Me.PrivateKVDataGridViewTextBoxColumn, Me.PrivatePVDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn78, Me.PVZuschlagDataGridViewCheckBoxColumn, Me.PVSachsenDataGridViewCheckBoxColumn, Me.BBGOstDataGridViewCheckBoxColumn, Me.GleitzoneDataGridViewCheckBoxColumn, Me.GleitzoneRVDataGridViewCheckBoxColumn, Me.DataGridViewCheckBoxColumn17, Me.MinijobDataGridViewCheckBoxColumn, Me.PausteuerDataGridViewCheckBoxColumn, Me.DataGridViewCheckBoxColumn18, Me.SteuertageDataGridViewTextBoxColumn, Me.SVTageDataGridViewTextBoxColumn, Me.GehaltDataGridViewTextBoxColumn, Me.EinmalbezugDataGridViewTextBoxColumn, Me.AbfindungEinmalDataGridViewTextBoxColumn, Me.AbfindungDataGridViewTextBoxColumn, Me.JubiläumDataGridViewTextBoxColumn, Me.NettolfdDataGridViewTextBoxColumn, Me.NettoeinmalDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn79, Me.VersorgungsbezugDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn80, Me.ErstbezugsjahrDataGridViewTextBoxColumn, Me.VbezerstjahrDataGridViewTextBoxColumn, Me.SonsterstjahrDataGridViewTextBoxColumn, Me.SterbegeldDataGridViewTextBoxColumn, Me.SonstVBDataGridViewTextBoxColumn, Me.AbfindungVBDataGridViewTextBoxColumn, Me.JubiläumVBDataGridViewTextBoxColumn, Me.SteuerbruttoDataGridViewTextBoxColumn, Me.SteuerbruttoLfdDataGridViewTextBoxColumn, Me.SteuerbruttoEinDataGridViewTextBoxColumn, Me.SteuerbruttoMehrDataGridViewTextBoxColumn, Me.VersorgungsbruttoDataGridViewTextBoxColumn, Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn, Me.VersorgungsbruttoEinDataGridViewTextBoxColumn, Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn, Me.KVBruttoDataGridViewTextBoxColumn, Me.KVBruttolfd, Me.KVBruttoein, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82, Me.RVBruttoDataGridViewTextBoxColumn, Me.RVBruttolfd, Me.RVBruttoein, Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.AVBruttoDataGridViewTextBoxColumn, Me.AVBruttolfd, Me.AVBruttoein, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.PVBruttoDataGridViewTextBoxColumn, Me.PVBruttolfd, Me.PVBruttoein, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.KVGleitbruttoDataGridViewTextBoxColumn, Me.RVGleitbruttoDataGridViewTextBoxColumn, Me.AVGleitbruttoDataGridViewTextBoxColumn, Me.PVGleitbruttoDataGridViewTextBoxColumn, Me.NettobruttoLfdDataGridViewTextBoxColumn, Me.NettobruttoEinDataGridViewTextBoxColumn, Me.LohnsteuerDataGridViewTextBoxColumn, Me.LohnsteuerLfdDataGridViewTextBoxColumn, Me.LohnsteuerEinDataGridViewTextBoxColumn, Me.LohnsteuerMehrDataGridViewTextBoxColumn, Me.KirchensteuerGesDataGridViewTextBoxColumn, Me.KirchensteuerLfdDataGridViewTextBoxColumn, Me.KirchensteuerEinDataGridViewTextBoxColumn, Me.KirchensteuerMehrDataGridViewTextBoxColumn, Me.SolizuschlagDataGridViewTextBoxColumn, Me.SolizuschlagLfdDataGridViewTextBoxColumn, Me.SolizuschlagEinDataGridViewTextBoxColumn, Me.SolizuschlagMehrDataGridViewTextBoxColumn, Me.PausteuerANDataGridViewTextBoxColumn, Me.PausteuerANLfdDataGridViewTextBoxColumn, Me.PausteuerANEinDataGridViewTextBoxColumn, Me.KVANant, Me.KVANantlfd, Me.KVANantein, Me.RVANant, Me.RVANantlfd, Me.RVANantein, Me.AVANant, Me.AVANantlfd, Me.AVANantein, Me.PVANant, Me.PVANantlfd, Me.PVANantein, Me.NettolohnDataGridViewTextBoxColumn, Me.NettolohnLfd, Me.NettolohnEin, Me.vwlann, Me.FrwKV, Me.AGZuschKV, Me.FrwPV, Me.AGZuschPV, Me.Auszahlung, Me.AuszahlungLfd, Me.AuszahlungEin, Me.KVAGant, Me.KVAGantlfd, Me.KVAGantein, Me.RVAGant, Me.RVAGantlfd, Me.RVAGantein, Me.AVAGant, Me.AVAGantlfd, Me.AVAGantein, Me.PVAGant, Me.PVAGantlfd, Me.PVAGantein, Me.PausteuerAGDataGridViewTextBoxColumn, Me.PausteuerAGLfdDataGridViewTextBoxColumn, Me.PausteuerAGEinDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn90, Me.InsolvenzGes, Me.InsolvenzLfd, Me.InsolvenzEin, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.GehaltJahr, Me.EinmalbezugJahr, Me.NettolfdJahr, Me.NettoeinmalJahr, Me.LohnsteuerJahr, Me.SolizuschlagJahr, Me.KirchensteuerJahr, Me.SteuerbruttoJahr, Me.KVBruttoJahr, Me.RVBruttoJahr, Me.AVBruttoJahr, Me.PVBruttoJahr, Me.KVANantJahr, Me.RVANantJahr, Me.AVANantJahr, Me.PVANantJahr, Me.PausteuerANJahr, Me.VersbezJahr, Me.VersbruttoJahr})
        Me.LohnkontoDataGridView.DataSource = Me.LohnkontoBindingSource
        Me.LohnkontoDataGridView.Location = New System.Drawing.Point(4, 52)
        Me.LohnkontoDataGridView.Name = "LohnkontoDataGridView"
        Me.LohnkontoDataGridView.ReadOnly = True
        Me.LohnkontoDataGridView.Size = New System.Drawing.Size(985, 331)
        Me.LohnkontoDataGridView.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Firmennummer"
        Me.DataGridViewTextBoxColumn1.Frozen = True
        Me.DataGridViewTextBoxColumn1.HeaderText = "Firma"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 68
        '
        'PersnrDataGridViewTextBoxColumn
        '
        Me.PersnrDataGridViewTextBoxColumn.DataPropertyName = "Persnr"
        Me.PersnrDataGridViewTextBoxColumn.Frozen = True
        Me.PersnrDataGridViewTextBoxColumn.HeaderText = "Persnr"
        Me.PersnrDataGridViewTextBoxColumn.Name = "PersnrDataGridViewTextBoxColumn"
        Me.PersnrDataGridViewTextBoxColumn.ReadOnly = True
        Me.PersnrDataGridViewTextBoxColumn.Width = 68
        '
        'JahrDataGridViewTextBoxColumn
        '
        Me.JahrDataGridViewTextBoxColumn.DataPropertyName = "Jahr"
        Me.JahrDataGridViewTextBoxColumn.Frozen = True
        Me.JahrDataGridViewTextBoxColumn.HeaderText = "Jahr"
        Me.JahrDataGridViewTextBoxColumn.Name = "JahrDataGridViewTextBoxColumn"
        Me.JahrDataGridViewTextBoxColumn.ReadOnly = True
        Me.JahrDataGridViewTextBoxColumn.Width = 56
        '
        'MonatDataGridViewTextBoxColumn
        '
        Me.MonatDataGridViewTextBoxColumn.DataPropertyName = "Monat"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.MonatDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.MonatDataGridViewTextBoxColumn.Frozen = True
        Me.MonatDataGridViewTextBoxColumn.HeaderText = "Monat"
        Me.MonatDataGridViewTextBoxColumn.Name = "MonatDataGridViewTextBoxColumn"
        Me.MonatDataGridViewTextBoxColumn.ReadOnly = True
        Me.MonatDataGridViewTextBoxColumn.Width = 67
        '
        'GeburtsdatumDataGridViewTextBoxColumn
        '
        Me.GeburtsdatumDataGridViewTextBoxColumn.DataPropertyName = "Geburtsdatum"
        Me.GeburtsdatumDataGridViewTextBoxColumn.HeaderText = "Geburt"
        Me.GeburtsdatumDataGridViewTextBoxColumn.Name = "GeburtsdatumDataGridViewTextBoxColumn"
        Me.GeburtsdatumDataGridViewTextBoxColumn.ReadOnly = True
        Me.GeburtsdatumDataGridViewTextBoxColumn.Width = 75
        '
        'EintrittDataGridViewTextBoxColumn
        '
        Me.EintrittDataGridViewTextBoxColumn.DataPropertyName = "Eintritt"
        Me.EintrittDataGridViewTextBoxColumn.HeaderText = "Eintritt"
        Me.EintrittDataGridViewTextBoxColumn.Name = "EintrittDataGridViewTextBoxColumn"
        Me.EintrittDataGridViewTextBoxColumn.ReadOnly = True
        Me.EintrittDataGridViewTextBoxColumn.Width = 75
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Austritt"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Austritt"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 75
        '
        'SteuerklasseDataGridViewTextBoxColumn
        '
        Me.SteuerklasseDataGridViewTextBoxColumn.DataPropertyName = "Steuerklasse"
        Me.SteuerklasseDataGridViewTextBoxColumn.HeaderText = "Steuer klasse"
        Me.SteuerklasseDataGridViewTextBoxColumn.Name = "SteuerklasseDataGridViewTextBoxColumn"
        Me.SteuerklasseDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuerklasseDataGridViewTextBoxColumn.Width = 58
        '
        'KinderfreibetragDataGridViewTextBoxColumn
        '
        Me.KinderfreibetragDataGridViewTextBoxColumn.DataPropertyName = "Kinderfreibetrag"
        DataGridViewCellStyle9.Format = "N1"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.KinderfreibetragDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.KinderfreibetragDataGridViewTextBoxColumn.HeaderText = "Kinder freib."
        Me.KinderfreibetragDataGridViewTextBoxColumn.Name = "KinderfreibetragDataGridViewTextBoxColumn"
        Me.KinderfreibetragDataGridViewTextBoxColumn.ReadOnly = True
        Me.KinderfreibetragDataGridViewTextBoxColumn.Width = 61
        '
        'FaktorDataGridViewTextBoxColumn
        '
        Me.FaktorDataGridViewTextBoxColumn.DataPropertyName = "Faktor"
        DataGridViewCellStyle10.Format = "N3"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.FaktorDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle10
        Me.FaktorDataGridViewTextBoxColumn.HeaderText = "Faktor"
        Me.FaktorDataGridViewTextBoxColumn.Name = "FaktorDataGridViewTextBoxColumn"
        Me.FaktorDataGridViewTextBoxColumn.ReadOnly = True
        Me.FaktorDataGridViewTextBoxColumn.Width = 68
        '
        'KirchensteuerDataGridViewTextBoxColumn
        '
        Me.KirchensteuerDataGridViewTextBoxColumn.DataPropertyName = "Kirchensteuer"
        Me.KirchensteuerDataGridViewTextBoxColumn.HeaderText = "Kirchensteuer"
        Me.KirchensteuerDataGridViewTextBoxColumn.Name = "KirchensteuerDataGridViewTextBoxColumn"
        Me.KirchensteuerDataGridViewTextBoxColumn.ReadOnly = True
        Me.KirchensteuerDataGridViewTextBoxColumn.Width = 110
        '
        'MFreibetragDataGridViewTextBoxColumn
        '
        Me.MFreibetragDataGridViewTextBoxColumn.DataPropertyName = "MFreibetrag"
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.MFreibetragDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle11
        Me.MFreibetragDataGridViewTextBoxColumn.HeaderText = "Monatl. Freibetrag"
        Me.MFreibetragDataGridViewTextBoxColumn.Name = "MFreibetragDataGridViewTextBoxColumn"
        Me.MFreibetragDataGridViewTextBoxColumn.ReadOnly = True
        Me.MFreibetragDataGridViewTextBoxColumn.Width = 85
        '
        'JFreibetragDataGridViewTextBoxColumn
        '
        Me.JFreibetragDataGridViewTextBoxColumn.DataPropertyName = "JFreibetrag"
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.JFreibetragDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle12
        Me.JFreibetragDataGridViewTextBoxColumn.HeaderText = "Jahres Freibetrag"
        Me.JFreibetragDataGridViewTextBoxColumn.Name = "JFreibetragDataGridViewTextBoxColumn"
        Me.JFreibetragDataGridViewTextBoxColumn.ReadOnly = True
        Me.JFreibetragDataGridViewTextBoxColumn.Width = 85
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "BasisPrivateKV"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn3.HeaderText = "Basis PrivateKV"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 85
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "BasisPrivatePV"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "N2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.DataGridViewTextBoxColumn77.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridViewTextBoxColumn77.HeaderText = "Basis PrivatePV"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        Me.DataGridViewTextBoxColumn77.ReadOnly = True
        Me.DataGridViewTextBoxColumn77.Width = 85
        '
        'AGZuschussDataGridViewCheckBoxColumn
        '
        Me.AGZuschussDataGridViewCheckBoxColumn.DataPropertyName = "AGZuschuss"
        Me.AGZuschussDataGridViewCheckBoxColumn.HeaderText = "AG Zuschuss"
        Me.AGZuschussDataGridViewCheckBoxColumn.Name = "AGZuschussDataGridViewCheckBoxColumn"
        Me.AGZuschussDataGridViewCheckBoxColumn.ReadOnly = True
        Me.AGZuschussDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.AGZuschussDataGridViewCheckBoxColumn.Width = 70
        '
        'LktoIDDataGridViewTextBoxColumn
        '
        Me.LktoIDDataGridViewTextBoxColumn.DataPropertyName = "LktoID"
        Me.LktoIDDataGridViewTextBoxColumn.HeaderText = "LktoID"
        Me.LktoIDDataGridViewTextBoxColumn.Name = "LktoIDDataGridViewTextBoxColumn"
        Me.LktoIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.LktoIDDataGridViewTextBoxColumn.Visible = False
        Me.LktoIDDataGridViewTextBoxColumn.Width = 70
        '
        'BgruppeKVDataGridViewTextBoxColumn
        '
        Me.BgruppeKVDataGridViewTextBoxColumn.DataPropertyName = "BgruppeKV"
        Me.BgruppeKVDataGridViewTextBoxColumn.HeaderText = "Bgruppe KV"
        Me.BgruppeKVDataGridViewTextBoxColumn.Name = "BgruppeKVDataGridViewTextBoxColumn"
        Me.BgruppeKVDataGridViewTextBoxColumn.ReadOnly = True
        Me.BgruppeKVDataGridViewTextBoxColumn.Width = 91
        '
        'BgruppeRVDataGridViewTextBoxColumn
        '
        Me.BgruppeRVDataGridViewTextBoxColumn.DataPropertyName = "BgruppeRV"
        Me.BgruppeRVDataGridViewTextBoxColumn.HeaderText = "Bgruppe RV"
        Me.BgruppeRVDataGridViewTextBoxColumn.Name = "BgruppeRVDataGridViewTextBoxColumn"
        Me.BgruppeRVDataGridViewTextBoxColumn.ReadOnly = True
        Me.BgruppeRVDataGridViewTextBoxColumn.Width = 92
        '
        'BgruppeAVDataGridViewTextBoxColumn
        '
        Me.BgruppeAVDataGridViewTextBoxColumn.DataPropertyName = "BgruppeAV"
        Me.BgruppeAVDataGridViewTextBoxColumn.HeaderText = "Bgruppe AV"
        Me.BgruppeAVDataGridViewTextBoxColumn.Name = "BgruppeAVDataGridViewTextBoxColumn"
        Me.BgruppeAVDataGridViewTextBoxColumn.ReadOnly = True
        Me.BgruppeAVDataGridViewTextBoxColumn.Width = 91
        '
        'BgruppePVDataGridViewTextBoxColumn
        '
        Me.BgruppePVDataGridViewTextBoxColumn.DataPropertyName = "BgruppePV"
        Me.BgruppePVDataGridViewTextBoxColumn.HeaderText = "Bgruppe PV"
        Me.BgruppePVDataGridViewTextBoxColumn.Name = "BgruppePVDataGridViewTextBoxColumn"
        Me.BgruppePVDataGridViewTextBoxColumn.ReadOnly = True
        Me.BgruppePVDataGridViewTextBoxColumn.Width = 91
        '
        'PrivateKVDataGridViewTextBoxColumn
        '
        Me.PrivateKVDataGridViewTextBoxColumn.DataPropertyName = "PrivateKV"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "N2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.PrivateKVDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle15
        Me.PrivateKVDataGridViewTextBoxColumn.HeaderText = "Private KV"
        Me.PrivateKVDataGridViewTextBoxColumn.Name = "PrivateKVDataGridViewTextBoxColumn"
        Me.PrivateKVDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrivateKVDataGridViewTextBoxColumn.Width = 85
        '
        'PrivatePVDataGridViewTextBoxColumn
        '
        Me.PrivatePVDataGridViewTextBoxColumn.DataPropertyName = "PrivatePV"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Format = "N2"
        DataGridViewCellStyle16.NullValue = Nothing
        Me.PrivatePVDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle16
        Me.PrivatePVDataGridViewTextBoxColumn.HeaderText = "Private PV"
        Me.PrivatePVDataGridViewTextBoxColumn.Name = "PrivatePVDataGridViewTextBoxColumn"
        Me.PrivatePVDataGridViewTextBoxColumn.ReadOnly = True
        Me.PrivatePVDataGridViewTextBoxColumn.Width = 85
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "Krankenkasse"
        Me.DataGridViewTextBoxColumn78.HeaderText = "Krankenkasse"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        Me.DataGridViewTextBoxColumn78.ReadOnly = True
        '
        'PVZuschlagDataGridViewCheckBoxColumn
        '
        Me.PVZuschlagDataGridViewCheckBoxColumn.DataPropertyName = "PVZuschlag"
        Me.PVZuschlagDataGridViewCheckBoxColumn.HeaderText = "PV Zuschlag"
        Me.PVZuschlagDataGridViewCheckBoxColumn.Name = "PVZuschlagDataGridViewCheckBoxColumn"
        Me.PVZuschlagDataGridViewCheckBoxColumn.ReadOnly = True
        Me.PVZuschlagDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PVZuschlagDataGridViewCheckBoxColumn.Width = 70
        '
        'PVSachsenDataGridViewCheckBoxColumn
        '
        Me.PVSachsenDataGridViewCheckBoxColumn.DataPropertyName = "PVSachsen"
        Me.PVSachsenDataGridViewCheckBoxColumn.HeaderText = "PV Sachsen"
        Me.PVSachsenDataGridViewCheckBoxColumn.Name = "PVSachsenDataGridViewCheckBoxColumn"
        Me.PVSachsenDataGridViewCheckBoxColumn.ReadOnly = True
        Me.PVSachsenDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PVSachsenDataGridViewCheckBoxColumn.Width = 70
        '
        'BBGOstDataGridViewCheckBoxColumn
        '
        Me.BBGOstDataGridViewCheckBoxColumn.DataPropertyName = "BBGOst"
        Me.BBGOstDataGridViewCheckBoxColumn.HeaderText = "BBG Ost"
        Me.BBGOstDataGridViewCheckBoxColumn.Name = "BBGOstDataGridViewCheckBoxColumn"
        Me.BBGOstDataGridViewCheckBoxColumn.ReadOnly = True
        Me.BBGOstDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.BBGOstDataGridViewCheckBoxColumn.Width = 70
        '
        'GleitzoneDataGridViewCheckBoxColumn
        '
        Me.GleitzoneDataGridViewCheckBoxColumn.DataPropertyName = "Gleitzone"
        Me.GleitzoneDataGridViewCheckBoxColumn.HeaderText = "Gleitzone"
        Me.GleitzoneDataGridViewCheckBoxColumn.Name = "GleitzoneDataGridViewCheckBoxColumn"
        Me.GleitzoneDataGridViewCheckBoxColumn.ReadOnly = True
        Me.GleitzoneDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GleitzoneDataGridViewCheckBoxColumn.Width = 70
        '
        'GleitzoneRVDataGridViewCheckBoxColumn
        '
        Me.GleitzoneRVDataGridViewCheckBoxColumn.DataPropertyName = "GleitzoneRV"
        Me.GleitzoneRVDataGridViewCheckBoxColumn.HeaderText = "Gleitzone ohne RV"
        Me.GleitzoneRVDataGridViewCheckBoxColumn.Name = "GleitzoneRVDataGridViewCheckBoxColumn"
        Me.GleitzoneRVDataGridViewCheckBoxColumn.ReadOnly = True
        Me.GleitzoneRVDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GleitzoneRVDataGridViewCheckBoxColumn.Width = 70
        '
        'DataGridViewCheckBoxColumn17
        '
        Me.DataGridViewCheckBoxColumn17.DataPropertyName = "Gleit2012"
        Me.DataGridViewCheckBoxColumn17.HeaderText = "Gleitzone 2012"
        Me.DataGridViewCheckBoxColumn17.Name = "DataGridViewCheckBoxColumn17"
        Me.DataGridViewCheckBoxColumn17.ReadOnly = True
        Me.DataGridViewCheckBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn17.Width = 70
        '
        'MinijobDataGridViewCheckBoxColumn
        '
        Me.MinijobDataGridViewCheckBoxColumn.DataPropertyName = "Minijob"
        Me.MinijobDataGridViewCheckBoxColumn.HeaderText = "Minijob"
        Me.MinijobDataGridViewCheckBoxColumn.Name = "MinijobDataGridViewCheckBoxColumn"
        Me.MinijobDataGridViewCheckBoxColumn.ReadOnly = True
        Me.MinijobDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MinijobDataGridViewCheckBoxColumn.Width = 70
        '
        'PausteuerDataGridViewCheckBoxColumn
        '
        Me.PausteuerDataGridViewCheckBoxColumn.DataPropertyName = "Pausteuer"
        Me.PausteuerDataGridViewCheckBoxColumn.HeaderText = "Pausteuer AN"
        Me.PausteuerDataGridViewCheckBoxColumn.Name = "PausteuerDataGridViewCheckBoxColumn"
        Me.PausteuerDataGridViewCheckBoxColumn.ReadOnly = True
        Me.PausteuerDataGridViewCheckBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.PausteuerDataGridViewCheckBoxColumn.Width = 70
        '
        'DataGridViewCheckBoxColumn18
        '
        Me.DataGridViewCheckBoxColumn18.DataPropertyName = "Mehrfach"
        Me.DataGridViewCheckBoxColumn18.HeaderText = "Mehrfach"
        Me.DataGridViewCheckBoxColumn18.Name = "DataGridViewCheckBoxColumn18"
        Me.DataGridViewCheckBoxColumn18.ReadOnly = True
        Me.DataGridViewCheckBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn18.Width = 70
        '
        'SteuertageDataGridViewTextBoxColumn
        '
        Me.SteuertageDataGridViewTextBoxColumn.DataPropertyName = "Steuertage"
        Me.SteuertageDataGridViewTextBoxColumn.HeaderText = "Steuer Tage"
        Me.SteuertageDataGridViewTextBoxColumn.Name = "SteuertageDataGridViewTextBoxColumn"
        Me.SteuertageDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuertageDataGridViewTextBoxColumn.Width = 58
        '
        'SVTageDataGridViewTextBoxColumn
        '
        Me.SVTageDataGridViewTextBoxColumn.DataPropertyName = "SVTage"
        Me.SVTageDataGridViewTextBoxColumn.HeaderText = "SV Tage"
        Me.SVTageDataGridViewTextBoxColumn.Name = "SVTageDataGridViewTextBoxColumn"
        Me.SVTageDataGridViewTextBoxColumn.ReadOnly = True
        Me.SVTageDataGridViewTextBoxColumn.Width = 58
        '
        'GehaltDataGridViewTextBoxColumn
        '
        Me.GehaltDataGridViewTextBoxColumn.DataPropertyName = "Gehalt"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.GehaltDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle17
        Me.GehaltDataGridViewTextBoxColumn.HeaderText = "Gehalt"
        Me.GehaltDataGridViewTextBoxColumn.Name = "GehaltDataGridViewTextBoxColumn"
        Me.GehaltDataGridViewTextBoxColumn.ReadOnly = True
        Me.GehaltDataGridViewTextBoxColumn.Width = 85
        '
        'EinmalbezugDataGridViewTextBoxColumn
        '
        Me.EinmalbezugDataGridViewTextBoxColumn.DataPropertyName = "Einmalbezug"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "N2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.EinmalbezugDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle18
        Me.EinmalbezugDataGridViewTextBoxColumn.HeaderText = "Einmalbezug"
        Me.EinmalbezugDataGridViewTextBoxColumn.Name = "EinmalbezugDataGridViewTextBoxColumn"
        Me.EinmalbezugDataGridViewTextBoxColumn.ReadOnly = True
        Me.EinmalbezugDataGridViewTextBoxColumn.Width = 85
        '
        'AbfindungEinmalDataGridViewTextBoxColumn
        '
        Me.AbfindungEinmalDataGridViewTextBoxColumn.DataPropertyName = "AbfindungEinmal"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "N2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.AbfindungEinmalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle19
        Me.AbfindungEinmalDataGridViewTextBoxColumn.HeaderText = "Abfindung Einmal"
        Me.AbfindungEinmalDataGridViewTextBoxColumn.Name = "AbfindungEinmalDataGridViewTextBoxColumn"
        Me.AbfindungEinmalDataGridViewTextBoxColumn.ReadOnly = True
        Me.AbfindungEinmalDataGridViewTextBoxColumn.Width = 85
        '
        'AbfindungDataGridViewTextBoxColumn
        '
        Me.AbfindungDataGridViewTextBoxColumn.DataPropertyName = "Abfindung"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Format = "N2"
        DataGridViewCellStyle20.NullValue = Nothing
        Me.AbfindungDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle20
        Me.AbfindungDataGridViewTextBoxColumn.HeaderText = "Abfindung Mehrjahr"
        Me.AbfindungDataGridViewTextBoxColumn.Name = "AbfindungDataGridViewTextBoxColumn"
        Me.AbfindungDataGridViewTextBoxColumn.ReadOnly = True
        Me.AbfindungDataGridViewTextBoxColumn.Width = 85
        '
        'JubiläumDataGridViewTextBoxColumn
        '
        Me.JubiläumDataGridViewTextBoxColumn.DataPropertyName = "Jubiläum"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Format = "N2"
        DataGridViewCellStyle21.NullValue = Nothing
        Me.JubiläumDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle21
        Me.JubiläumDataGridViewTextBoxColumn.HeaderText = "Jubiläum"
        Me.JubiläumDataGridViewTextBoxColumn.Name = "JubiläumDataGridViewTextBoxColumn"
        Me.JubiläumDataGridViewTextBoxColumn.ReadOnly = True
        Me.JubiläumDataGridViewTextBoxColumn.Width = 85
        '
        'NettolfdDataGridViewTextBoxColumn
        '
        Me.NettolfdDataGridViewTextBoxColumn.DataPropertyName = "Nettolfd"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "N2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.NettolfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle22
        Me.NettolfdDataGridViewTextBoxColumn.HeaderText = "Nettobezug Lfd"
        Me.NettolfdDataGridViewTextBoxColumn.Name = "NettolfdDataGridViewTextBoxColumn"
        Me.NettolfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.NettolfdDataGridViewTextBoxColumn.Width = 85
        '
        'NettoeinmalDataGridViewTextBoxColumn
        '
        Me.NettoeinmalDataGridViewTextBoxColumn.DataPropertyName = "Nettoeinmal"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "N2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.NettoeinmalDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle23
        Me.NettoeinmalDataGridViewTextBoxColumn.HeaderText = "Nettobezug Einmal"
    End Sub

End Class
