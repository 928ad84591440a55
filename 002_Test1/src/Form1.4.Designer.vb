Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'PausteuerAGDataGridViewTextBoxColumn
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.PausteuerAGDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.PausteuerAGDataGridViewTextBoxColumn.HeaderText = "Pausteuer AG"
        Me.PausteuerAGDataGridViewTextBoxColumn.Name = "PausteuerAGDataGridViewTextBoxColumn"
        Me.PausteuerAGDataGridViewTextBoxColumn.ReadOnly = True
        Me.PausteuerAGDataGridViewTextBoxColumn.Width = 85
        '
        'PausteuerAGLfdDataGridViewTextBoxColumn
        '
        Me.PausteuerAGLfdDataGridViewTextBoxColumn.DataPropertyName = "PausteuerAGLfd"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.PausteuerAGLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.PausteuerAGLfdDataGridViewTextBoxColumn.HeaderText = "Pausteuer AG Lfd"
        Me.PausteuerAGLfdDataGridViewTextBoxColumn.Name = "PausteuerAGLfdDataGridViewTextBoxColumn"
        Me.PausteuerAGLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.PausteuerAGLfdDataGridViewTextBoxColumn.Width = 85
        '
        'PausteuerAGEinDataGridViewTextBoxColumn
        '
        Me.PausteuerAGEinDataGridViewTextBoxColumn.DataPropertyName = "PausteuerAGEin"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.PausteuerAGEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.PausteuerAGEinDataGridViewTextBoxColumn.HeaderText = "Pausteuer AG Einmal"
        Me.PausteuerAGEinDataGridViewTextBoxColumn.Name = "PausteuerAGEinDataGridViewTextBoxColumn"
        Me.PausteuerAGEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.PausteuerAGEinDataGridViewTextBoxColumn.Width = 85
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "InsolvProzent"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn90.DefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridViewTextBoxColumn90.HeaderText = "Insolvenz Prozent"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        Me.DataGridViewTextBoxColumn90.ReadOnly = True
        Me.DataGridViewTextBoxColumn90.Width = 85
        '
        'InsolvenzGes
        '
        Me.InsolvenzGes.DataPropertyName = "InsolvenzGes"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.InsolvenzGes.DefaultCellStyle = DataGridViewCellStyle5
        Me.InsolvenzGes.HeaderText = "Insolvenz Gesamt"
        Me.InsolvenzGes.Name = "InsolvenzGes"
        Me.InsolvenzGes.ReadOnly = True
        Me.InsolvenzGes.Width = 85
        '
        'InsolvenzLfd
        '
        Me.InsolvenzLfd.DataPropertyName = "InsolvenzLfd"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.InsolvenzLfd.DefaultCellStyle = DataGridViewCellStyle6
        Me.InsolvenzLfd.HeaderText = "Insolvenz Lfd"
        Me.InsolvenzLfd.Name = "InsolvenzLfd"
        Me.InsolvenzLfd.ReadOnly = True
        Me.InsolvenzLfd.Width = 85
        '
        'InsolvenzEin
        '
        Me.InsolvenzEin.DataPropertyName = "InsolvenzEin"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.InsolvenzEin.DefaultCellStyle = DataGridViewCellStyle7
        Me.InsolvenzEin.HeaderText = "Insolvenz Einmal"
        Me.InsolvenzEin.Name = "InsolvenzEin"
        Me.InsolvenzEin.ReadOnly = True
        Me.InsolvenzEin.Width = 85
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "U1Prozent"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "N2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn123.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn123.HeaderText = "U1 Prozent"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        Me.DataGridViewTextBoxColumn123.ReadOnly = True
        Me.DataGridViewTextBoxColumn123.Width = 85
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "U1Beitrag"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.DataGridViewTextBoxColumn124.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn124.HeaderText = "U1 Beitrag"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        Me.DataGridViewTextBoxColumn124.ReadOnly = True
        Me.DataGridViewTextBoxColumn124.Width = 85
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "U2Prozent"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn125.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn125.HeaderText = "U2 Prozent"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        Me.DataGridViewTextBoxColumn125.ReadOnly = True
        Me.DataGridViewTextBoxColumn125.Width = 85
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "U2Beitrag"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn126.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn126.HeaderText = "U2 Beitrag"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        Me.DataGridViewTextBoxColumn126.ReadOnly = True
        Me.DataGridViewTextBoxColumn126.Width = 85
        '
        'GehaltJahr
        '
        Me.GehaltJahr.DataPropertyName = "GehaltJahr"
        Me.GehaltJahr.HeaderText = "GehaltJahr"
        Me.GehaltJahr.Name = "GehaltJahr"
        Me.GehaltJahr.ReadOnly = True
        Me.GehaltJahr.Visible = False
        '
        'EinmalbezugJahr
        '
        Me.EinmalbezugJahr.DataPropertyName = "EinmalbezugJahr"
        Me.EinmalbezugJahr.HeaderText = "EinmalbezugJahr"
        Me.EinmalbezugJahr.Name = "EinmalbezugJahr"
        Me.EinmalbezugJahr.ReadOnly = True
        Me.EinmalbezugJahr.Visible = False
        '
        'NettolfdJahr
        '
        Me.NettolfdJahr.DataPropertyName = "NettolfdJahr"
        Me.NettolfdJahr.HeaderText = "NettolfdJahr"
        Me.NettolfdJahr.Name = "NettolfdJahr"
        Me.NettolfdJahr.ReadOnly = True
        Me.NettolfdJahr.Visible = False
        '
        'NettoeinmalJahr
        '
        Me.NettoeinmalJahr.DataPropertyName = "NettoeinmalJahr"
        Me.NettoeinmalJahr.HeaderText = "NettoeinmalJahr"
        Me.NettoeinmalJahr.Name = "NettoeinmalJahr"
        Me.NettoeinmalJahr.ReadOnly = True
        Me.NettoeinmalJahr.Visible = False
        '
        'LohnsteuerJahr
        '
        Me.LohnsteuerJahr.DataPropertyName = "LohnsteuerJahr"
        Me.LohnsteuerJahr.HeaderText = "LohnsteuerJahr"
        Me.LohnsteuerJahr.Name = "LohnsteuerJahr"
        Me.LohnsteuerJahr.ReadOnly = True
        Me.LohnsteuerJahr.Visible = False
        '
        'SolizuschlagJahr
        '
        Me.SolizuschlagJahr.DataPropertyName = "SolizuschlagJahr"
        Me.SolizuschlagJahr.HeaderText = "SolizuschlagJahr"
        Me.SolizuschlagJahr.Name = "SolizuschlagJahr"
        Me.SolizuschlagJahr.ReadOnly = True
        Me.SolizuschlagJahr.Visible = False
        '
        'KirchensteuerJahr
        '
        Me.KirchensteuerJahr.DataPropertyName = "KirchensteuerJahr"
        Me.KirchensteuerJahr.HeaderText = "KirchensteuerJahr"
        Me.KirchensteuerJahr.Name = "KirchensteuerJahr"
        Me.KirchensteuerJahr.ReadOnly = True
        Me.KirchensteuerJahr.Visible = False
        '
        'SteuerbruttoJahr
        '
        Me.SteuerbruttoJahr.DataPropertyName = "SteuerbruttoJahr"
        Me.SteuerbruttoJahr.HeaderText = "SteuerbruttoJahr"
        Me.SteuerbruttoJahr.Name = "SteuerbruttoJahr"
        Me.SteuerbruttoJahr.ReadOnly = True
        Me.SteuerbruttoJahr.Visible = False
        '
        'KVBruttoJahr
        '
        Me.KVBruttoJahr.DataPropertyName = "KVBruttoJahr"
        Me.KVBruttoJahr.HeaderText = "KVBruttoJahr"
        Me.KVBruttoJahr.Name = "KVBruttoJahr"
        Me.KVBruttoJahr.ReadOnly = True
        Me.KVBruttoJahr.Visible = False
        '
        'RVBruttoJahr
        '
        Me.RVBruttoJahr.DataPropertyName = "RVBruttoJahr"
        Me.RVBruttoJahr.HeaderText = "RVBruttoJahr"
        Me.RVBruttoJahr.Name = "RVBruttoJahr"
        Me.RVBruttoJahr.ReadOnly = True
        Me.RVBruttoJahr.Visible = False
        '
        'AVBruttoJahr
        '
        Me.AVBruttoJahr.DataPropertyName = "AVBruttoJahr"
        Me.AVBruttoJahr.HeaderText = "AVBruttoJahr"
        Me.AVBruttoJahr.Name = "AVBruttoJahr"
        Me.AVBruttoJahr.ReadOnly = True
        Me.AVBruttoJahr.Visible = False
        '
        'PVBruttoJahr
        '
        Me.PVBruttoJahr.DataPropertyName = "PVBruttoJahr"
        Me.PVBruttoJahr.HeaderText = "PVBruttoJahr"
        Me.PVBruttoJahr.Name = "PVBruttoJahr"
        Me.PVBruttoJahr.ReadOnly = True
        Me.PVBruttoJahr.Visible = False
        '
        'KVANantJahr
        '
        Me.KVANantJahr.DataPropertyName = "KVANantJahr"
        Me.KVANantJahr.HeaderText = "KVANantJahr"
        Me.KVANantJahr.Name = "KVANantJahr"
        Me.KVANantJahr.ReadOnly = True
        Me.KVANantJahr.Visible = False
        '
        'RVANantJahr
        '
        Me.RVANantJahr.DataPropertyName = "RVANantJahr"
        Me.RVANantJahr.HeaderText = "RVANantJahr"
        Me.RVANantJahr.Name = "RVANantJahr"
        Me.RVANantJahr.ReadOnly = True
        Me.RVANantJahr.Visible = False
        '
        'AVANantJahr
        '
        Me.AVANantJahr.DataPropertyName = "AVANantJahr"
        Me.AVANantJahr.HeaderText = "AVANantJahr"
        Me.AVANantJahr.Name = "AVANantJahr"
        Me.AVANantJahr.ReadOnly = True
        Me.AVANantJahr.Visible = False
        '
        'PVANantJahr
        '
        Me.PVANantJahr.DataPropertyName = "PVANantJahr"
        Me.PVANantJahr.HeaderText = "PVANantJahr"
        Me.PVANantJahr.Name = "PVANantJahr"
        Me.PVANantJahr.ReadOnly = True
        Me.PVANantJahr.Visible = False
        '
        'PausteuerANJahr
        '
        Me.PausteuerANJahr.DataPropertyName = "PausteuerANJahr"
        Me.PausteuerANJahr.HeaderText = "PausteuerANJahr"
        Me.PausteuerANJahr.Name = "PausteuerANJahr"
        Me.PausteuerANJahr.ReadOnly = True
        Me.PausteuerANJahr.Visible = False
        '
        'VersbezJahr
        '
        Me.VersbezJahr.DataPropertyName = "VersbezJahr"
        Me.VersbezJahr.HeaderText = "VersbezJahr"
        Me.VersbezJahr.Name = "VersbezJahr"
        Me.VersbezJahr.ReadOnly = True
        Me.VersbezJahr.Visible = False
        '
        'VersbruttoJahr
        '
        Me.VersbruttoJahr.DataPropertyName = "VersbruttoJahr"
        Me.VersbruttoJahr.HeaderText = "VersbruttoJahr"
        Me.VersbruttoJahr.Name = "VersbruttoJahr"
        Me.VersbruttoJahr.ReadOnly = True
        Me.VersbruttoJahr.Visible = False
        '
        'LohnkontoBindingSource
        '
        Me.LohnkontoBindingSource.DataMember = "FK_Personalstamm_Lohnkonto"
        Me.LohnkontoBindingSource.DataSource = Me.PersonalstammBindingSource
        '
        'NachnameLabel4
        '
        Me.NachnameLabel4.AutoSize = True
        Me.NachnameLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameLabel4.ForeColor = System.Drawing.Color.Black
        Me.NachnameLabel4.Location = New System.Drawing.Point(305, 27)
        Me.NachnameLabel4.Name = "NachnameLabel4"
        Me.NachnameLabel4.Size = New System.Drawing.Size(66, 17)
        Me.NachnameLabel4.TabIndex = 4
        Me.NachnameLabel4.Text = "Label27"
        '
        'VornameLabel4
        '
        Me.VornameLabel4.AutoSize = True
        Me.VornameLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameLabel4.ForeColor = System.Drawing.Color.Black
        Me.VornameLabel4.Location = New System.Drawing.Point(459, 27)
        Me.VornameLabel4.Name = "VornameLabel4"
        Me.VornameLabel4.Size = New System.Drawing.Size(66, 17)
        Me.VornameLabel4.TabIndex = 2
        Me.VornameLabel4.Text = "Label27"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Location = New System.Drawing.Point(4, 26)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(994, 507)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Abfragen"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label36)
        Me.GroupBox19.Controls.Add(Me.Button6)
        Me.GroupBox19.Controls.Add(Me.Wert4TextBox)
        Me.GroupBox19.Controls.Add(Me.Operator4ComboBox)
        Me.GroupBox19.Controls.Add(Me.Spalte4ComboBox)
        Me.GroupBox19.Controls.Add(Me.Logisch3ComboBox)
        Me.GroupBox19.Controls.Add(Me.Wert3TextBox)
        Me.GroupBox19.Controls.Add(Me.Operator3ComboBox)
        Me.GroupBox19.Controls.Add(Me.Logisch2ComboBox)
        Me.GroupBox19.Controls.Add(Me.Spalte3ComboBox)
        Me.GroupBox19.Controls.Add(Me.Wert2TextBox)
        Me.GroupBox19.Controls.Add(Me.Operator2ComboBox)
        Me.GroupBox19.Controls.Add(Me.Spalte2ComboBox)
        Me.GroupBox19.Controls.Add(Me.Logisch1ComboBox)
        Me.GroupBox19.Controls.Add(Me.Wert1TextBox)
        Me.GroupBox19.Controls.Add(Me.Operator1ComboBox)
        Me.GroupBox19.Controls.Add(Me.Spalte1ComboBox)
        Me.GroupBox19.Controls.Add(Me.Button5)
        Me.GroupBox19.Controls.Add(Me.DataGridView1)
        Me.GroupBox19.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox19.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(988, 499)
        Me.GroupBox19.TabIndex = 0
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Abfragen aus Lohnkonto"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(14, 306)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(1077, 51)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = resources.GetString("Label36.Text")
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(178, 452)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(136, 29)
        Me.Button6.TabIndex = 18
        Me.Button6.Text = "Gesamt"
        Me.ToolTip1.SetToolTip(Me.Button6, "Gesamtes Lohnkonto anzeigen")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Wert4TextBox
        '
        Me.Wert4TextBox.Location = New System.Drawing.Point(822, 413)
        Me.Wert4TextBox.Name = "Wert4TextBox"
        Me.Wert4TextBox.Size = New System.Drawing.Size(111, 23)
        Me.Wert4TextBox.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Wert4TextBox, "4. Wertfeld")
        '
        'Operator4ComboBox
        '
        Me.Operator4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator4ComboBox.FormattingEnabled = True
        Me.Operator4ComboBox.Items.AddRange(New Object() {">", "<", "<>", "="})
        Me.Operator4ComboBox.Location = New System.Drawing.Point(822, 386)
        Me.Operator4ComboBox.Name = "Operator4ComboBox"
        Me.Operator4ComboBox.Size = New System.Drawing.Size(111, 25)
        Me.Operator4ComboBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Operator4ComboBox, "4. Vergleichsoperator")
        '
        'Spalte4ComboBox
        '
        Me.Spalte4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte4ComboBox.FormattingEnabled = True
        Me.Spalte4ComboBox.Location = New System.Drawing.Point(784, 359)
        Me.Spalte4ComboBox.Name = "Spalte4ComboBox"
        Me.Spalte4ComboBox.Size = New System.Drawing.Size(149, 25)
        Me.Spalte4ComboBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.Spalte4ComboBox, "4. Abfragespalte")
        '
        'Logisch3ComboBox
        '
        Me.Logisch3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Logisch3ComboBox.FormattingEnabled = True
        Me.Logisch3ComboBox.Items.AddRange(New Object() {"---", "ODER", "UND"})
        Me.Logisch3ComboBox.Location = New System.Drawing.Point(700, 386)
        Me.Logisch3ComboBox.Name = "Logisch3ComboBox"
        Me.Logisch3ComboBox.Size = New System.Drawing.Size(70, 25)
        Me.Logisch3ComboBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.Logisch3ComboBox, "Logischer Ausdruck")
        '
        'Wert3TextBox
        '
        Me.Wert3TextBox.Location = New System.Drawing.Point(566, 413)
        Me.Wert3TextBox.Name = "Wert3TextBox"
        Me.Wert3TextBox.Size = New System.Drawing.Size(111, 23)
        Me.Wert3TextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Wert3TextBox, "3. Wertfeld")
        '
        'Operator3ComboBox
        '
        Me.Operator3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator3ComboBox.FormattingEnabled = True
        Me.Operator3ComboBox.Items.AddRange(New Object() {">", "<", "<>", "="})
        Me.Operator3ComboBox.Location = New System.Drawing.Point(566, 386)
        Me.Operator3ComboBox.Name = "Operator3ComboBox"
        Me.Operator3ComboBox.Size = New System.Drawing.Size(111, 25)
        Me.Operator3ComboBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.Operator3ComboBox, "3. Vergleichsoperator")
        '
        'Logisch2ComboBox
        '
        Me.Logisch2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Logisch2ComboBox.FormattingEnabled = True
        Me.Logisch2ComboBox.Items.AddRange(New Object() {"---", "ODER", "UND"})
        Me.Logisch2ComboBox.Location = New System.Drawing.Point(447, 386)
        Me.Logisch2ComboBox.Name = "Logisch2ComboBox"
        Me.Logisch2ComboBox.Size = New System.Drawing.Size(70, 25)
        Me.Logisch2ComboBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Logisch2ComboBox, "Logischer Ausdruck")
        '
        'Spalte3ComboBox
        '
        Me.Spalte3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte3ComboBox.FormattingEnabled = True
        Me.Spalte3ComboBox.Location = New System.Drawing.Point(528, 359)
        Me.Spalte3ComboBox.Name = "Spalte3ComboBox"
        Me.Spalte3ComboBox.Size = New System.Drawing.Size(149, 25)
        Me.Spalte3ComboBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.Spalte3ComboBox, "3. Abfragespalte")
        '
        'Wert2TextBox
        '
        Me.Wert2TextBox.Location = New System.Drawing.Point(313, 413)
        Me.Wert2TextBox.Name = "Wert2TextBox"
        Me.Wert2TextBox.Size = New System.Drawing.Size(111, 23)
        Me.Wert2TextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Wert2TextBox, "2. Wertfeld")
        '
        'Operator2ComboBox
        '
        Me.Operator2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator2ComboBox.FormattingEnabled = True
        Me.Operator2ComboBox.Items.AddRange(New Object() {">", "<", "<>", "="})
        Me.Operator2ComboBox.Location = New System.Drawing.Point(313, 386)
        Me.Operator2ComboBox.Name = "Operator2ComboBox"
        Me.Operator2ComboBox.Size = New System.Drawing.Size(111, 25)
        Me.Operator2ComboBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.Operator2ComboBox, "2. Vergleichsoperator")
        '
        'Spalte2ComboBox
        '
        Me.Spalte2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte2ComboBox.FormattingEnabled = True
        Me.Spalte2ComboBox.Location = New System.Drawing.Point(275, 359)
        Me.Spalte2ComboBox.Name = "Spalte2ComboBox"
        Me.Spalte2ComboBox.Size = New System.Drawing.Size(149, 25)
        Me.Spalte2ComboBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.Spalte2ComboBox, "2. Abfragespalte")
        '
        'Logisch1ComboBox
        '
        Me.Logisch1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Logisch1ComboBox.FormattingEnabled = True
        Me.Logisch1ComboBox.Items.AddRange(New Object() {"---", "ODER", "UND"})
        Me.Logisch1ComboBox.Location = New System.Drawing.Point(191, 386)
        Me.Logisch1ComboBox.Name = "Logisch1ComboBox"
        Me.Logisch1ComboBox.Size = New System.Drawing.Size(70, 25)
        Me.Logisch1ComboBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Logisch1ComboBox, "Logischer Ausdruck")
        '
        'Wert1TextBox
        '
        Me.Wert1TextBox.Location = New System.Drawing.Point(55, 413)
        Me.Wert1TextBox.Name = "Wert1TextBox"
        Me.Wert1TextBox.Size = New System.Drawing.Size(111, 23)
        Me.Wert1TextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Wert1TextBox, "1. Wertfeld")
        '
        'Operator1ComboBox
        '
        Me.Operator1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Operator1ComboBox.FormattingEnabled = True
        Me.Operator1ComboBox.Items.AddRange(New Object() {">", "<", "<>", "="})
        Me.Operator1ComboBox.Location = New System.Drawing.Point(55, 386)
        Me.Operator1ComboBox.Name = "Operator1ComboBox"
        Me.Operator1ComboBox.Size = New System.Drawing.Size(111, 25)
        Me.Operator1ComboBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Operator1ComboBox, "1. Vergleichsoperator")
        '
        'Spalte1ComboBox
        '
        Me.Spalte1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Spalte1ComboBox.FormattingEnabled = True
        Me.Spalte1ComboBox.Location = New System.Drawing.Point(17, 359)
        Me.Spalte1ComboBox.Name = "Spalte1ComboBox"
        Me.Spalte1ComboBox.Size = New System.Drawing.Size(149, 25)
        Me.Spalte1ComboBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Spalte1ComboBox, "1. Abfragespalte")
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(30, 452)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(136, 29)
        Me.Button5.TabIndex = 17
        Me.Button5.Text = "Suchen"
        Me.ToolTip1.SetToolTip(Me.Button5, "Abfrage durchführen")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(3, 31)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(979, 262)
        Me.DataGridView1.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ReportViewer1)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 26)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(994, 507)
        Me.TabPage4.TabIndex = 6
        Me.TabPage4.Text = "Drucken"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "DataSet1"
        ReportDataSource1.Value = Me.ReportBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Test1.Report3.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(29, 259)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(896, 246)
        Me.ReportViewer1.TabIndex = 2
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel9)
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel8)
        Me.GroupBox8.Controls.Add(Me.TableLayoutPanel4)
        Me.GroupBox8.Controls.Add(Me.ReportDataGridView)
        Me.GroupBox8.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(988, 250)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Auswahl"
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel9.ColumnCount = 3
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel9.Controls.Add(Me.Label20, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Button12, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Label21, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.LabelJahr3, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Button8, 2, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.LabelMonat3, 1, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Button13, 2, 2)
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(541, 117)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 3
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(418, 101)
        Me.TableLayoutPanel9.TabIndex = 23
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(3, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 17)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = "Jahr"
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(107, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(252, 27)
        Me.Button12.TabIndex = 20
        Me.Button12.Text = "Verdienstabrechnung erstellen"
        Me.ToolTip1.SetToolTip(Me.Button12, "Alle Verdienstabrechnungen für das gewählte Monat/Jahr erstellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(49, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 17)
        Me.Label21.TabIndex = 10
        Me.Label21.Text = "Monat"
        '
        'LabelJahr3
        '
        Me.LabelJahr3.AutoSize = True
        Me.LabelJahr3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJahr3.ForeColor = System.Drawing.Color.Blue
        Me.LabelJahr3.Location = New System.Drawing.Point(3, 28)
        Me.LabelJahr3.Name = "LabelJahr3"
        Me.LabelJahr3.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr3.TabIndex = 16
        Me.LabelJahr3.Text = "--"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(107, 31)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(252, 27)
        Me.Button8.TabIndex = 22
        Me.Button8.Text = "Lohnjournal erstellen"
        Me.ToolTip1.SetToolTip(Me.Button8, "Lohnjournal für das gewählte Monat/Jahr erstellen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Button8.UseVisualStyleBackColor = True
        '
        'LabelMonat3
        '
        Me.LabelMonat3.AutoSize = True
        Me.LabelMonat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonat3.ForeColor = System.Drawing.Color.Blue
        Me.LabelMonat3.Location = New System.Drawing.Point(49, 28)
        Me.LabelMonat3.Name = "LabelMonat3"
        Me.LabelMonat3.Size = New System.Drawing.Size(20, 17)
        Me.LabelMonat3.TabIndex = 17
        Me.LabelMonat3.Text = "--"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(107, 59)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(252, 27)
        Me.Button13.TabIndex = 23
        Me.Button13.Text = "AG-journal erstellen"
        Me.ToolTip1.SetToolTip(Me.Button13, "AG-Aufwandsjournal für das gewählte Monat/Jahr erstellen")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.Controls.Add(Me.Label18, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label19, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelPersnr2, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelJahr2, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Button7, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Button9, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Button10, 2, 0)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(541, 22)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 3
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(418, 95)
        Me.TableLayoutPanel8.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(56, 17)
        Me.Label18.TabIndex = 7
        Me.Label18.Text = "Persnr"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(65, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(40, 17)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Jahr"
        '
        'LabelPersnr2
        '
        Me.LabelPersnr2.AutoSize = True
        Me.LabelPersnr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPersnr2.ForeColor = System.Drawing.Color.Blue
        Me.LabelPersnr2.Location = New System.Drawing.Point(3, 28)
        Me.LabelPersnr2.Name = "LabelPersnr2"
        Me.LabelPersnr2.Size = New System.Drawing.Size(20, 17)
        Me.LabelPersnr2.TabIndex = 14
        Me.LabelPersnr2.Text = "--"
        '
        'LabelJahr2
        '
        Me.LabelJahr2.AutoSize = True
        Me.LabelJahr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJahr2.ForeColor = System.Drawing.Color.Blue
        Me.LabelJahr2.Location = New System.Drawing.Point(65, 28)
        Me.LabelJahr2.Name = "LabelJahr2"
        Me.LabelJahr2.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr2.TabIndex = 15
        Me.LabelJahr2.Text = "--"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(111, 31)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(248, 27)
        Me.Button7.TabIndex = 21
        Me.Button7.Text = "Lohnjournal erstellen"
        Me.ToolTip1.SetToolTip(Me.Button7, "Lohnjournal für die angegebene Persnr und das ausgewählte Jahr erstellen")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(111, 59)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(248, 27)
        Me.Button9.TabIndex = 22
        Me.Button9.Text = "AG-journal erstellen"
        Me.ToolTip1.SetToolTip(Me.Button9, "AG-Aufwandsjournal für die angegebene Persnr und das ausgewählte Jahr erstellen")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(111, 3)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(248, 27)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "Verdienstabrechnung erstellen"
        Me.ToolTip1.SetToolTip(Me.Button10, "Alle Verdienstabrechnungen für die angegebene Persnr und das ausgewählte Jahr ers" &
        "tellen")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel4.ColumnCount = 9
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.Button11, 8, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label16, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label17, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelPersnr1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelJahr1, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelMonat1, 2, 1)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(12, 168)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(520, 50)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(169, 3)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(247, 27)
        Me.Button11.TabIndex = 19
        Me.Button11.Text = "Verdienstabrechnung erstellen"
        Me.ToolTip1.SetToolTip(Me.Button11, "Verdienstabrechung für die ausgewählte Persnr und das angegebene Monat/Jahr erste" &
        "llen")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 17)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Persnr"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(65, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 17)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "Jahr"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(111, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(52, 17)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Monat"
        '
        'LabelPersnr1
        '
        Me.LabelPersnr1.AutoSize = True
        Me.LabelPersnr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPersnr1.ForeColor = System.Drawing.Color.Blue
        Me.LabelPersnr1.Location = New System.Drawing.Point(3, 28)
        Me.LabelPersnr1.Name = "LabelPersnr1"
        Me.LabelPersnr1.Size = New System.Drawing.Size(20, 17)
        Me.LabelPersnr1.TabIndex = 11
        Me.LabelPersnr1.Text = "--"
        '
        'LabelJahr1
        '
        Me.LabelJahr1.AutoSize = True
        Me.LabelJahr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelJahr1.ForeColor = System.Drawing.Color.Blue
        Me.LabelJahr1.Location = New System.Drawing.Point(65, 28)
        Me.LabelJahr1.Name = "LabelJahr1"
        Me.LabelJahr1.Size = New System.Drawing.Size(20, 17)
        Me.LabelJahr1.TabIndex = 12
        Me.LabelJahr1.Text = "--"
        '
        'LabelMonat1
        '
        Me.LabelMonat1.AutoSize = True
        Me.LabelMonat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMonat1.ForeColor = System.Drawing.Color.Blue
        Me.LabelMonat1.Location = New System.Drawing.Point(111, 28)
        Me.LabelMonat1.Name = "LabelMonat1"
        Me.LabelMonat1.Size = New System.Drawing.Size(20, 17)
        Me.LabelMonat1.TabIndex = 13
        Me.LabelMonat1.Text = "--"
        '
        'ReportDataGridView
        '
        Me.ReportDataGridView.AllowUserToAddRows = False
        Me.ReportDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ReportDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.ReportDataGridView.AutoGenerateColumns = False
        Me.ReportDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    End Sub

End Class
