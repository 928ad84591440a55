<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Firmenstamm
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
        Me.components = New System.ComponentModel.Container
        Dim FirmennummerLabel As System.Windows.Forms.Label
        Dim FirmennameLabel As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim PlzLabel As System.Windows.Forms.Label
        Dim TelefonLabel As System.Windows.Forms.Label
        Dim TelefaxLabel As System.Windows.Forms.Label
        Dim EMailLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Firmenstamm))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.PlzTextBox = New System.Windows.Forms.TextBox
        Me.FirmenstammBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Test1DataSet = New Test1.Test1DataSet
        Me.EMailTextBox = New System.Windows.Forms.TextBox
        Me.TelefaxTextBox = New System.Windows.Forms.TextBox
        Me.TelefonTextBox = New System.Windows.Forms.TextBox
        Me.StrasseTextBox = New System.Windows.Forms.TextBox
        Me.FirmennameTextBox = New System.Windows.Forms.TextBox
        Me.FirmennummerTextBox = New System.Windows.Forms.TextBox
        Me.OrtTextBox = New System.Windows.Forms.TextBox
        Me.FirmenstammBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.FirmenstammBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.FirmenstammBindingNavigatorCancelItem = New System.Windows.Forms.ToolStripButton
        Me.FirmenstammTableAdapter = New Test1.Test1DataSetTableAdapters.FirmenstammTableAdapter
        Me.TableAdapterManager = New Test1.Test1DataSetTableAdapters.TableAdapterManager
        Me.Button1 = New System.Windows.Forms.Button
        Me.PersonalstammTableAdapter = New Test1.Test1DataSetTableAdapters.PersonalstammTableAdapter
        Me.PersonalstammBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        FirmennummerLabel = New System.Windows.Forms.Label
        FirmennameLabel = New System.Windows.Forms.Label
        StrasseLabel = New System.Windows.Forms.Label
        OrtLabel = New System.Windows.Forms.Label
        PlzLabel = New System.Windows.Forms.Label
        TelefonLabel = New System.Windows.Forms.Label
        TelefaxLabel = New System.Windows.Forms.Label
        EMailLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.FirmenstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmenstammBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FirmenstammBindingNavigator.SuspendLayout()
        CType(Me.PersonalstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FirmennummerLabel
        '
        FirmennummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FirmennummerLabel.AutoSize = True
        FirmennummerLabel.Location = New System.Drawing.Point(88, 6)
        FirmennummerLabel.Name = "FirmennummerLabel"
        FirmennummerLabel.Size = New System.Drawing.Size(119, 17)
        FirmennummerLabel.TabIndex = 0
        FirmennummerLabel.Text = "Firmennummer:"
        '
        'FirmennameLabel
        '
        FirmennameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FirmennameLabel.AutoSize = True
        FirmennameLabel.Location = New System.Drawing.Point(106, 35)
        FirmennameLabel.Name = "FirmennameLabel"
        FirmennameLabel.Size = New System.Drawing.Size(101, 17)
        FirmennameLabel.TabIndex = 2
        FirmennameLabel.Text = "Firmenname:"
        '
        'StrasseLabel
        '
        StrasseLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        StrasseLabel.AutoSize = True
        StrasseLabel.Location = New System.Drawing.Point(139, 64)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(68, 17)
        StrasseLabel.TabIndex = 4
        StrasseLabel.Text = "Strasse:"
        '
        'OrtLabel
        '
        OrtLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        OrtLabel.AutoSize = True
        OrtLabel.Location = New System.Drawing.Point(171, 122)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(36, 17)
        OrtLabel.TabIndex = 6
        OrtLabel.Text = "Ort:"
        '
        'PlzLabel
        '
        PlzLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        PlzLabel.AutoSize = True
        PlzLabel.Location = New System.Drawing.Point(165, 93)
        PlzLabel.Name = "PlzLabel"
        PlzLabel.Size = New System.Drawing.Size(42, 17)
        PlzLabel.TabIndex = 8
        PlzLabel.Text = "PLZ:"
        '
        'TelefonLabel
        '
        TelefonLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        TelefonLabel.AutoSize = True
        TelefonLabel.Location = New System.Drawing.Point(139, 151)
        TelefonLabel.Name = "TelefonLabel"
        TelefonLabel.Size = New System.Drawing.Size(68, 17)
        TelefonLabel.TabIndex = 10
        TelefonLabel.Text = "Telefon:"
        '
        'TelefaxLabel
        '
        TelefaxLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        TelefaxLabel.AutoSize = True
        TelefaxLabel.Location = New System.Drawing.Point(141, 180)
        TelefaxLabel.Name = "TelefaxLabel"
        TelefaxLabel.Size = New System.Drawing.Size(66, 17)
        TelefaxLabel.TabIndex = 12
        TelefaxLabel.Text = "Telefax:"
        '
        'EMailLabel
        '
        EMailLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        EMailLabel.AutoSize = True
        EMailLabel.Location = New System.Drawing.Point(149, 209)
        EMailLabel.Name = "EMailLabel"
        EMailLabel.Size = New System.Drawing.Size(58, 17)
        EMailLabel.TabIndex = 14
        EMailLabel.Text = "E-Mail:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(573, 316)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Auswahl"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(EMailLabel, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.PlzTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(OrtLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.EMailTextBox, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(TelefaxLabel, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefaxTextBox, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(TelefonLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TelefonTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(StrasseLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.StrasseTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(FirmennameLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmennameTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(FirmennummerLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmennummerTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(PlzLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.OrtTextBox, 1, 4)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(26, 41)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 9
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(525, 255)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PlzTextBox
        '
        Me.PlzTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Plz", True))
        Me.PlzTextBox.Location = New System.Drawing.Point(213, 90)
        Me.PlzTextBox.MaxLength = 5
        Me.PlzTextBox.Name = "PlzTextBox"
        Me.PlzTextBox.Size = New System.Drawing.Size(60, 23)
        Me.PlzTextBox.TabIndex = 7
        '
        'FirmenstammBindingSource
        '
        Me.FirmenstammBindingSource.DataMember = "Firmenstamm"
        Me.FirmenstammBindingSource.DataSource = Me.Test1DataSet
        '
        'Test1DataSet
        '
        Me.Test1DataSet.DataSetName = "Test1DataSet"
        Me.Test1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EMailTextBox
        '
        Me.EMailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "EMail", True))
        Me.EMailTextBox.Location = New System.Drawing.Point(213, 206)
        Me.EMailTextBox.MaxLength = 25
        Me.EMailTextBox.Name = "EMailTextBox"
        Me.EMailTextBox.Size = New System.Drawing.Size(206, 23)
        Me.EMailTextBox.TabIndex = 15
        '
        'TelefaxTextBox
        '
        Me.TelefaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Telefax", True))
        Me.TelefaxTextBox.Location = New System.Drawing.Point(213, 177)
        Me.TelefaxTextBox.MaxLength = 25
        Me.TelefaxTextBox.Name = "TelefaxTextBox"
        Me.TelefaxTextBox.Size = New System.Drawing.Size(206, 23)
        Me.TelefaxTextBox.TabIndex = 13
        '
        'TelefonTextBox
        '
        Me.TelefonTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Telefon", True))
        Me.TelefonTextBox.Location = New System.Drawing.Point(213, 148)
        Me.TelefonTextBox.MaxLength = 25
        Me.TelefonTextBox.Name = "TelefonTextBox"
        Me.TelefonTextBox.Size = New System.Drawing.Size(206, 23)
        Me.TelefonTextBox.TabIndex = 11
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(213, 61)
        Me.StrasseTextBox.MaxLength = 35
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(206, 23)
        Me.StrasseTextBox.TabIndex = 5
        '
        'FirmennameTextBox
        '
        Me.FirmennameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Firmenname", True))
        Me.FirmennameTextBox.Location = New System.Drawing.Point(213, 32)
        Me.FirmennameTextBox.MaxLength = 50
        Me.FirmennameTextBox.Name = "FirmennameTextBox"
        Me.FirmennameTextBox.Size = New System.Drawing.Size(206, 23)
        Me.FirmennameTextBox.TabIndex = 3
        '
        'FirmennummerTextBox
        '
        Me.FirmennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Firmennummer", True))
        Me.FirmennummerTextBox.Enabled = False
        Me.FirmennummerTextBox.Location = New System.Drawing.Point(213, 3)
        Me.FirmennummerTextBox.Name = "FirmennummerTextBox"
        Me.FirmennummerTextBox.Size = New System.Drawing.Size(77, 23)
        Me.FirmennummerTextBox.TabIndex = 1
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmenstammBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(213, 119)
        Me.OrtTextBox.MaxLength = 35
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(206, 23)
        Me.OrtTextBox.TabIndex = 9
        '
        'FirmenstammBindingNavigator
        '
        Me.FirmenstammBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.FirmenstammBindingNavigator.BindingSource = Me.FirmenstammBindingSource
        Me.FirmenstammBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FirmenstammBindingNavigator.DeleteItem = Nothing
        Me.FirmenstammBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.FirmenstammBindingNavigatorSaveItem, Me.FirmenstammBindingNavigatorCancelItem})
        Me.FirmenstammBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FirmenstammBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FirmenstammBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FirmenstammBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FirmenstammBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FirmenstammBindingNavigator.Name = "FirmenstammBindingNavigator"
        Me.FirmenstammBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FirmenstammBindingNavigator.Size = New System.Drawing.Size(607, 27)
        Me.FirmenstammBindingNavigator.TabIndex = 1
        Me.FirmenstammBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(56, 24)
        Me.BindingNavigatorAddNewItem.Text = "Neu"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(55, 24)
        Me.BindingNavigatorCountItem.Text = "von {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Die Gesamtanzahl der Elemente."
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Erste verschieben"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Vorherige verschieben"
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
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Aktuelle Position"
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
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Letzte verschieben"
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
        '
        'FirmenstammBindingNavigatorSaveItem
        '
        Me.FirmenstammBindingNavigatorSaveItem.Image = CType(resources.GetObject("FirmenstammBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.FirmenstammBindingNavigatorSaveItem.Name = "FirmenstammBindingNavigatorSaveItem"
        Me.FirmenstammBindingNavigatorSaveItem.Size = New System.Drawing.Size(94, 24)
        Me.FirmenstammBindingNavigatorSaveItem.Text = "Speichern"
        '
        'FirmenstammBindingNavigatorCancelItem
        '
        Me.FirmenstammBindingNavigatorCancelItem.Image = CType(resources.GetObject("FirmenstammBindingNavigatorCancelItem.Image"), System.Drawing.Image)
        Me.FirmenstammBindingNavigatorCancelItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FirmenstammBindingNavigatorCancelItem.Name = "FirmenstammBindingNavigatorCancelItem"
        Me.FirmenstammBindingNavigatorCancelItem.Size = New System.Drawing.Size(107, 24)
        Me.FirmenstammBindingNavigatorCancelItem.Text = "Rückgängig"
        '
        'FirmenstammTableAdapter
        '
        Me.FirmenstammTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FirmenstammTableAdapter = Me.FirmenstammTableAdapter
        Me.TableAdapterManager.LohnkontoTableAdapter = Nothing
        Me.TableAdapterManager.PersonalstammTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Test1.Test1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(479, 359)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(108, 39)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PersonalstammTableAdapter
        '
        Me.PersonalstammTableAdapter.ClearBeforeFill = True
        '
        'PersonalstammBindingSource
        '
        Me.PersonalstammBindingSource.DataMember = "Personalstamm"
        Me.PersonalstammBindingSource.DataSource = Me.Test1DataSet
        '
        'Firmenstamm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(607, 413)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.FirmenstammBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Firmenstamm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Firmenstamm"
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.FirmenstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmenstammBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FirmenstammBindingNavigator.ResumeLayout(False)
        Me.FirmenstammBindingNavigator.PerformLayout()
        CType(Me.PersonalstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Test1DataSet As Test1.Test1DataSet
    Friend WithEvents FirmenstammBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FirmenstammTableAdapter As Test1.Test1DataSetTableAdapters.FirmenstammTableAdapter
    Friend WithEvents TableAdapterManager As Test1.Test1DataSetTableAdapters.TableAdapterManager
    Friend WithEvents FirmenstammBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FirmenstammBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents EMailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PlzTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StrasseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmennameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmennummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirmenstammBindingNavigatorCancelItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PersonalstammTableAdapter As Test1.Test1DataSetTableAdapters.PersonalstammTableAdapter
    Friend WithEvents PersonalstammBindingSource As System.Windows.Forms.BindingSource
End Class
