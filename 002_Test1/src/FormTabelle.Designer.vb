<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTabelle
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColumnVon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnBis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnStkl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnLohnsteuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist05 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnSolz40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnKist40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Jahr:"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"2010", "2011", "2012", "2013", "2014"})
        Me.ComboBox1.Location = New System.Drawing.Point(130, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Jahr der Lohnsteuertabelle")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Zeitraum:"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Tag", "Woche", "Monat", "Jahr"})
        Me.ComboBox2.Location = New System.Drawing.Point(130, 39)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ComboBox2, "Lohnzahlungszeitraum")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Rentenversicherung:"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"RV-pflichtig (BBG West)", "RV-pflichtig (BBG Ost)", "nicht RV-pflichtig (z. B. Beamte)"})
        Me.ComboBox3.Location = New System.Drawing.Point(130, 66)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox3.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBox3, "Rentenversicherung für die Vorsorgepauschale")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Kirchensteuer:"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"8 %", "9 %"})
        Me.ComboBox4.Location = New System.Drawing.Point(130, 93)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(80, 21)
        Me.ComboBox4.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ComboBox4, "Kirchensteuersatz")
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = True
        Me.CheckBox15.Location = New System.Drawing.Point(130, 122)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.TabIndex = 8
        Me.CheckBox15.Text = "Pflegeversicherung Sachsen"
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = True
        Me.CheckBox16.Location = New System.Drawing.Point(130, 145)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.TabIndex = 9
        Me.CheckBox16.Text = "private Krankenversicherung"
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox9)
        Me.GroupBox1.Controls.Add(Me.CheckBox10)
        Me.GroupBox1.Controls.Add(Me.CheckBox11)
        Me.GroupBox1.Controls.Add(Me.CheckBox12)
        Me.GroupBox1.Location = New System.Drawing.Point(350, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 100)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Steuerklassen"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(12, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "I"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(12, 45)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.TabIndex = 12
        Me.CheckBox2.Text = "II"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(12, 68)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.TabIndex = 13
        Me.CheckBox9.Text = "III"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(80, 22)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.TabIndex = 14
        Me.CheckBox10.Text = "IV"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(80, 45)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.TabIndex = 15
        Me.CheckBox11.Text = "V"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(80, 68)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.TabIndex = 16
        Me.CheckBox12.Text = "VI"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox13)
        Me.GroupBox2.Controls.Add(Me.CheckBox14)
        Me.GroupBox2.Location = New System.Drawing.Point(510, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 100)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Kinderfreibeträge"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(12, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.TabIndex = 18
        Me.CheckBox3.Text = "0,5"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(72, 22)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.TabIndex = 19
        Me.CheckBox4.Text = "1"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(132, 22)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.TabIndex = 20
        Me.CheckBox5.Text = "1,5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(192, 22)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.TabIndex = 21
        Me.CheckBox6.Text = "2"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(12, 45)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.TabIndex = 22
        Me.CheckBox7.Text = "2,5"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(72, 45)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.TabIndex = 23
        Me.CheckBox8.Text = "3"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(132, 45)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.TabIndex = 24
        Me.CheckBox13.Text = "3,5"
        Me.CheckBox13.UseVisualStyleBackColor = True
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = True
        Me.CheckBox14.Location = New System.Drawing.Point(192, 45)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.TabIndex = 25
        Me.CheckBox14.Text = "4"
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.TextBox2)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.TextBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(780, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(220, 100)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Arbeitslohn je Zeitraum"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "von:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(90, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 20)
        Me.TextBox1.TabIndex = 28
        Me.TextBox1.Text = "1000"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 50)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "bis:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(90, 47)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(110, 20)
        Me.TextBox2.TabIndex = 30
        Me.TextBox2.Text = "3000"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 75)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 31
        Me.Label7.Text = "Schrittweite:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(90, 72)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(110, 20)
        Me.TextBox3.TabIndex = 32
        Me.TextBox3.Text = "100"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(780, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(220, 41)
        Me.Button1.TabIndex = 33
        Me.Button1.Text = "Tabelle berechnen"
        Me.ToolTip1.SetToolTip(Me.Button1, "Lohnsteuertabelle für die gewählten Werte berechnen")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnVon, Me.ColumnBis, Me.ColumnStkl, Me.ColumnLohnsteuer, Me.ColumnSolz0, Me.ColumnKist0, _
            Me.ColumnSolz05, Me.ColumnKist05, Me.ColumnSolz10, Me.ColumnKist10, Me.ColumnSolz15, Me.ColumnKist15, _
            Me.ColumnSolz20, Me.ColumnKist20, Me.ColumnSolz25, Me.ColumnKist25, Me.ColumnSolz30, Me.ColumnKist30, _
            Me.ColumnSolz35, Me.ColumnKist35, Me.ColumnSolz40, Me.ColumnKist40})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.Format = "N2"
        DataGridViewCellStyle2.NullValue = Nothing
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(12, 175)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(996, 493)
        Me.DataGridView1.TabIndex = 34
        '
        'ColumnVon
        '
        Me.ColumnVon.HeaderText = "Lohn von"
        Me.ColumnVon.Name = "ColumnVon"
        Me.ColumnVon.ReadOnly = True
        Me.ColumnVon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnVon.Width = 80
        '
        'ColumnBis
        '
        Me.ColumnBis.HeaderText = "Lohn bis"
        Me.ColumnBis.Name = "ColumnBis"
        Me.ColumnBis.ReadOnly = True
        Me.ColumnBis.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnBis.Width = 80
        '
        'ColumnStkl
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        Me.ColumnStkl.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColumnStkl.HeaderText = "StKl"
        Me.ColumnStkl.Name = "ColumnStkl"
        Me.ColumnStkl.ReadOnly = True
        Me.ColumnStkl.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnStkl.Width = 40
        '
        'ColumnLohnsteuer
        '
        Me.ColumnLohnsteuer.HeaderText = "Lohnsteuer"
        Me.ColumnLohnsteuer.Name = "ColumnLohnsteuer"
        Me.ColumnLohnsteuer.ReadOnly = True
        Me.ColumnLohnsteuer.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnLohnsteuer.Width = 80
        '
        'ColumnSolz0
        '
        Me.ColumnSolz0.HeaderText = "SolZ 0"
        Me.ColumnSolz0.Name = "ColumnSolz0"
        Me.ColumnSolz0.ReadOnly = True
        Me.ColumnSolz0.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz0.Width = 60
        '
        'ColumnKist0
        '
        Me.ColumnKist0.HeaderText = "KiSt 0"
        Me.ColumnKist0.Name = "ColumnKist0"
        Me.ColumnKist0.ReadOnly = True
        Me.ColumnKist0.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist0.Width = 60
        '
        'ColumnSolz05
        '
        Me.ColumnSolz05.HeaderText = "SolZ 0,5"
        Me.ColumnSolz05.Name = "ColumnSolz05"
        Me.ColumnSolz05.ReadOnly = True
        Me.ColumnSolz05.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz05.Width = 60
        '
        'ColumnKist05
        '
        Me.ColumnKist05.HeaderText = "KiSt 0,5"
        Me.ColumnKist05.Name = "ColumnKist05"
        Me.ColumnKist05.ReadOnly = True
        Me.ColumnKist05.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist05.Width = 60
        '
        'ColumnSolz10
        '
        Me.ColumnSolz10.HeaderText = "SolZ 1"
        Me.ColumnSolz10.Name = "ColumnSolz10"
        Me.ColumnSolz10.ReadOnly = True
        Me.ColumnSolz10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz10.Width = 60
        '
        'ColumnKist10
        '
        Me.ColumnKist10.HeaderText = "KiSt 1"
        Me.ColumnKist10.Name = "ColumnKist10"
        Me.ColumnKist10.ReadOnly = True
        Me.ColumnKist10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist10.Width = 60
        '
        'ColumnSolz15
        '
        Me.ColumnSolz15.HeaderText = "SolZ 1,5"
        Me.ColumnSolz15.Name = "ColumnSolz15"
        Me.ColumnSolz15.ReadOnly = True
        Me.ColumnSolz15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz15.Width = 60
        '
        'ColumnKist15
        '
        Me.ColumnKist15.HeaderText = "KiSt 1,5"
        Me.ColumnKist15.Name = "ColumnKist15"
        Me.ColumnKist15.ReadOnly = True
        Me.ColumnKist15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist15.Width = 60
        '
        'ColumnSolz20
        '
        Me.ColumnSolz20.HeaderText = "SolZ 2"
        Me.ColumnSolz20.Name = "ColumnSolz20"
        Me.ColumnSolz20.ReadOnly = True
        Me.ColumnSolz20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz20.Width = 60
        '
        'ColumnKist20
        '
        Me.ColumnKist20.HeaderText = "KiSt 2"
        Me.ColumnKist20.Name = "ColumnKist20"
        Me.ColumnKist20.ReadOnly = True
        Me.ColumnKist20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist20.Width = 60
        '
        'ColumnSolz25
        '
        Me.ColumnSolz25.HeaderText = "SolZ 2,5"
        Me.ColumnSolz25.Name = "ColumnSolz25"
        Me.ColumnSolz25.ReadOnly = True
        Me.ColumnSolz25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz25.Width = 60
        '
        'ColumnKist25
        '
        Me.ColumnKist25.HeaderText = "KiSt 2,5"
        Me.ColumnKist25.Name = "ColumnKist25"
        Me.ColumnKist25.ReadOnly = True
        Me.ColumnKist25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist25.Width = 60
        '
        'ColumnSolz30
        '
        Me.ColumnSolz30.HeaderText = "SolZ 3"
        Me.ColumnSolz30.Name = "ColumnSolz30"
        Me.ColumnSolz30.ReadOnly = True
        Me.ColumnSolz30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz30.Width = 60
        '
        'ColumnKist30
        '
        Me.ColumnKist30.HeaderText = "KiSt 3"
        Me.ColumnKist30.Name = "ColumnKist30"
        Me.ColumnKist30.ReadOnly = True
        Me.ColumnKist30.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist30.Width = 60
        '
        'ColumnSolz35
        '
        Me.ColumnSolz35.HeaderText = "SolZ 3,5"
        Me.ColumnSolz35.Name = "ColumnSolz35"
        Me.ColumnSolz35.ReadOnly = True
        Me.ColumnSolz35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz35.Width = 60
        '
        'ColumnKist35
        '
        Me.ColumnKist35.HeaderText = "KiSt 3,5"
        Me.ColumnKist35.Name = "ColumnKist35"
        Me.ColumnKist35.ReadOnly = True
        Me.ColumnKist35.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist35.Width = 60
        '
        'ColumnSolz40
        '
        Me.ColumnSolz40.HeaderText = "SolZ 4"
        Me.ColumnSolz40.Name = "ColumnSolz40"
        Me.ColumnSolz40.ReadOnly = True
        Me.ColumnSolz40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnSolz40.Width = 60
        '
        'ColumnKist40
        '
        Me.ColumnKist40.HeaderText = "KiSt 4"
        Me.ColumnKist40.Name = "ColumnKist40"
        Me.ColumnKist40.ReadOnly = True
        Me.ColumnKist40.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColumnKist40.Width = 60
        '
        'FormTabelle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1020, 680)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CheckBox16)
        Me.Controls.Add(Me.CheckBox15)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "FormTabelle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lohnsteuertabellen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColumnVon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnBis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnStkl As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnLohnsteuer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist05 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSolz40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnKist40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
