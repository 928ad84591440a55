Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle186 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle187 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle188 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle189 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle190 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle191 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle192 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle193 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle194 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle195 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle196 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle197 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle198 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle199 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle200 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle201 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle202 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle203 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle204 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle205 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle206 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        VbezerstjahrDataGridViewTextBoxColumn1.ReadOnly = True
        VbezerstjahrDataGridViewTextBoxColumn1.Width = 85
        SonsterstjahrDataGridViewTextBoxColumn1.DataPropertyName = "Sonsterstjahr"
        DataGridViewCellStyle186.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle186.Format = "N2"
        DataGridViewCellStyle186.NullValue = Nothing
        SonsterstjahrDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle186
        SonsterstjahrDataGridViewTextBoxColumn1.HeaderText = "Sonsterstjahr"
        SonsterstjahrDataGridViewTextBoxColumn1.Name = "SonsterstjahrDataGridViewTextBoxColumn1"
        SonsterstjahrDataGridViewTextBoxColumn1.ReadOnly = True
        SonsterstjahrDataGridViewTextBoxColumn1.Width = 85
        SterbegeldDataGridViewTextBoxColumn1.DataPropertyName = "Sterbegeld"
        DataGridViewCellStyle187.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle187.Format = "N2"
        DataGridViewCellStyle187.NullValue = Nothing
        SterbegeldDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle187
        SterbegeldDataGridViewTextBoxColumn1.HeaderText = "Sterbegeld"
        SterbegeldDataGridViewTextBoxColumn1.Name = "SterbegeldDataGridViewTextBoxColumn1"
        SterbegeldDataGridViewTextBoxColumn1.ReadOnly = True
        SterbegeldDataGridViewTextBoxColumn1.Width = 85
        SonstVBDataGridViewTextBoxColumn1.DataPropertyName = "SonstVB"
        DataGridViewCellStyle188.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle188.Format = "N2"
        DataGridViewCellStyle188.NullValue = Nothing
        SonstVBDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle188
        SonstVBDataGridViewTextBoxColumn1.HeaderText = "SonstVB"
        SonstVBDataGridViewTextBoxColumn1.Name = "SonstVBDataGridViewTextBoxColumn1"
        SonstVBDataGridViewTextBoxColumn1.ReadOnly = True
        SonstVBDataGridViewTextBoxColumn1.Width = 85
        AbfindungVBDataGridViewTextBoxColumn1.DataPropertyName = "AbfindungVB"
        DataGridViewCellStyle189.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle189.Format = "N2"
        DataGridViewCellStyle189.NullValue = Nothing
        AbfindungVBDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle189
        AbfindungVBDataGridViewTextBoxColumn1.HeaderText = "AbfindungVB"
        AbfindungVBDataGridViewTextBoxColumn1.Name = "AbfindungVBDataGridViewTextBoxColumn1"
        AbfindungVBDataGridViewTextBoxColumn1.ReadOnly = True
        AbfindungVBDataGridViewTextBoxColumn1.Width = 85
        JubiläumVBDataGridViewTextBoxColumn1.DataPropertyName = "JubiläumVB"
        DataGridViewCellStyle190.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle190.Format = "N2"
        DataGridViewCellStyle190.NullValue = Nothing
        JubiläumVBDataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle190
        JubiläumVBDataGridViewTextBoxColumn1.HeaderText = "JubiläumVB"
        JubiläumVBDataGridViewTextBoxColumn1.Name = "JubiläumVBDataGridViewTextBoxColumn1"
        JubiläumVBDataGridViewTextBoxColumn1.ReadOnly = True
        JubiläumVBDataGridViewTextBoxColumn1.Width = 85
        Bemerkung.DataPropertyName = "Bemerkung"
        Bemerkung.HeaderText = "Bemerkung"
        Bemerkung.Name = "Bemerkung"
        Bemerkung.ReadOnly = True
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 713)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1002, 25)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(48, 20)
        Me.ToolStripStatusLabel1.Text = "Bereit"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(150, 20)
        Me.ToolStripStatusLabel2.Text = "Datensatzstatus:"
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(154, 20)
        Me.ToolStripStatusLabel3.Text = "ToolStripStatusLabel3"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = False
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(150, 20)
        Me.ToolStripStatusLabel4.Text = "Lohnkontostatus:"
        Me.ToolStripStatusLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(55, 20)
        Me.ToolStripStatusLabel5.Text = "Aktuell"
        '
        'DataGridViewTextBoxColumn4
        '
        DataGridViewTextBoxColumn4.DataPropertyName = "Persnr"
        DataGridViewTextBoxColumn4.Frozen = True
        DataGridViewTextBoxColumn4.HeaderText = "Persnr"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.ReadOnly = True
        DataGridViewTextBoxColumn4.Width = 51
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewTextBoxColumn5.DataPropertyName = "Jahr"
        DataGridViewTextBoxColumn5.Frozen = True
        DataGridViewTextBoxColumn5.HeaderText = "Jahr"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.ReadOnly = True
        DataGridViewTextBoxColumn5.Width = 51
        '
        'DataGridViewTextBoxColumn6
        '
        DataGridViewTextBoxColumn6.DataPropertyName = "Monat"
        DataGridViewTextBoxColumn6.Frozen = True
        DataGridViewTextBoxColumn6.HeaderText = "Monat"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.ReadOnly = True
        DataGridViewTextBoxColumn6.Width = 51
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewTextBoxColumn7.DataPropertyName = "Geburtsdatum"
        DataGridViewTextBoxColumn7.Frozen = True
        DataGridViewTextBoxColumn7.HeaderText = "Geburtsdatum"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        DataGridViewTextBoxColumn8.DataPropertyName = "Eintritt"
        DataGridViewTextBoxColumn8.Frozen = True
        DataGridViewTextBoxColumn8.HeaderText = "Eintritt"
        DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        DataGridViewTextBoxColumn9.DataPropertyName = "Steuerklasse"
        DataGridViewTextBoxColumn9.Frozen = True
        DataGridViewTextBoxColumn9.HeaderText = "Steuerklasse"
        DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        DataGridViewTextBoxColumn10.DataPropertyName = "Kinderfreibetrag"
        DataGridViewTextBoxColumn10.Frozen = True
        DataGridViewTextBoxColumn10.HeaderText = "Kinderfreibetrag"
        DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        DataGridViewTextBoxColumn10.ReadOnly = True
        '
        'DataGridViewTextBoxColumn11
        '
        DataGridViewTextBoxColumn11.DataPropertyName = "Faktor"
        DataGridViewCellStyle191.Format = "N3"
        DataGridViewCellStyle191.NullValue = Nothing
        DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle191
        DataGridViewTextBoxColumn11.Frozen = True
        DataGridViewTextBoxColumn11.HeaderText = "Faktor"
        DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        DataGridViewTextBoxColumn11.ReadOnly = True
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewTextBoxColumn12.DataPropertyName = "Kirchensteuer"
        DataGridViewTextBoxColumn12.Frozen = True
        DataGridViewTextBoxColumn12.HeaderText = "Kirchensteuer"
        DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'DataGridViewTextBoxColumn13
        '
        DataGridViewTextBoxColumn13.DataPropertyName = "MFreibetrag"
        DataGridViewCellStyle192.Format = "N0"
        DataGridViewCellStyle192.NullValue = Nothing
        DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle192
        DataGridViewTextBoxColumn13.Frozen = True
        DataGridViewTextBoxColumn13.HeaderText = "MFreibetrag"
        DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'DataGridViewTextBoxColumn14
        '
        DataGridViewTextBoxColumn14.DataPropertyName = "JFreibetrag"
        DataGridViewCellStyle193.Format = "N0"
        DataGridViewCellStyle193.NullValue = Nothing
        DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle193
        DataGridViewTextBoxColumn14.Frozen = True
        DataGridViewTextBoxColumn14.HeaderText = "JFreibetrag"
        DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        DataGridViewTextBoxColumn14.ReadOnly = True
        '
        'DataGridViewTextBoxColumn15
        '
        DataGridViewTextBoxColumn15.DataPropertyName = "LktoID"
        DataGridViewTextBoxColumn15.Frozen = True
        DataGridViewTextBoxColumn15.HeaderText = "LktoID"
        DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'DataGridViewTextBoxColumn16
        '
        DataGridViewTextBoxColumn16.DataPropertyName = "Bgruppe KV"
        DataGridViewTextBoxColumn16.Frozen = True
        DataGridViewTextBoxColumn16.HeaderText = "Bgruppe KV"
        DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        DataGridViewTextBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn17
        '
        DataGridViewTextBoxColumn17.DataPropertyName = "Bgruppe RV"
        DataGridViewTextBoxColumn17.Frozen = True
        DataGridViewTextBoxColumn17.HeaderText = "Bgruppe RV"
        DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewTextBoxColumn18.DataPropertyName = "Bgruppe AV"
        DataGridViewTextBoxColumn18.Frozen = True
        DataGridViewTextBoxColumn18.HeaderText = "Bgruppe AV"
        DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        DataGridViewTextBoxColumn19.DataPropertyName = "Bgruppe PV"
        DataGridViewTextBoxColumn19.Frozen = True
        DataGridViewTextBoxColumn19.HeaderText = "Bgruppe PV"
        DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewTextBoxColumn20.DataPropertyName = "Private KV"
        DataGridViewCellStyle194.Format = "N2"
        DataGridViewCellStyle194.NullValue = Nothing
        DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle194
        DataGridViewTextBoxColumn20.Frozen = True
        DataGridViewTextBoxColumn20.HeaderText = "Private KV"
        DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        DataGridViewTextBoxColumn21.DataPropertyName = "Private PV"
        DataGridViewCellStyle195.Format = "N2"
        DataGridViewCellStyle195.NullValue = Nothing
        DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle195
        DataGridViewTextBoxColumn21.Frozen = True
        DataGridViewTextBoxColumn21.HeaderText = "Private PV"
        DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        DataGridViewTextBoxColumn21.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        DataGridViewCheckBoxColumn1.DataPropertyName = "AG Zuschuss"
        DataGridViewCheckBoxColumn1.Frozen = True
        DataGridViewCheckBoxColumn1.HeaderText = "AG Zuschuss"
        DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        DataGridViewCheckBoxColumn1.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn2
        '
        DataGridViewCheckBoxColumn2.DataPropertyName = "PV Zuschlag"
        DataGridViewCheckBoxColumn2.Frozen = True
        DataGridViewCheckBoxColumn2.HeaderText = "PV Zuschlag"
        DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        DataGridViewCheckBoxColumn2.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn3
        '
        DataGridViewCheckBoxColumn3.DataPropertyName = "PV Sachsen"
        DataGridViewCheckBoxColumn3.Frozen = True
        DataGridViewCheckBoxColumn3.HeaderText = "PV Sachsen"
        DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        DataGridViewCheckBoxColumn3.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn4
        '
        DataGridViewCheckBoxColumn4.DataPropertyName = "BBG Ost"
        DataGridViewCheckBoxColumn4.Frozen = True
        DataGridViewCheckBoxColumn4.HeaderText = "BBG Ost"
        DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        DataGridViewCheckBoxColumn4.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn5
        '
        DataGridViewCheckBoxColumn5.DataPropertyName = "Gleitzone"
        DataGridViewCheckBoxColumn5.Frozen = True
        DataGridViewCheckBoxColumn5.HeaderText = "Gleitzone"
        DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        DataGridViewCheckBoxColumn5.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn6
        '
        DataGridViewCheckBoxColumn6.DataPropertyName = "Gleitzone RV"
        DataGridViewCheckBoxColumn6.Frozen = True
        DataGridViewCheckBoxColumn6.HeaderText = "Gleitzone RV"
        DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        DataGridViewCheckBoxColumn6.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn7
        '
        DataGridViewCheckBoxColumn7.DataPropertyName = "Minijob"
        DataGridViewCheckBoxColumn7.Frozen = True
        DataGridViewCheckBoxColumn7.HeaderText = "Minijob"
        DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        DataGridViewCheckBoxColumn7.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn8
        '
        DataGridViewCheckBoxColumn8.DataPropertyName = "Pausteuer"
        DataGridViewCheckBoxColumn8.Frozen = True
        DataGridViewCheckBoxColumn8.HeaderText = "Pausteuer"
        DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        DataGridViewCheckBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewTextBoxColumn22.DataPropertyName = "Steuertage"
        DataGridViewTextBoxColumn22.Frozen = True
        DataGridViewTextBoxColumn22.HeaderText = "Steuertage"
        DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        DataGridViewTextBoxColumn23.DataPropertyName = "SV-Tage"
        DataGridViewTextBoxColumn23.Frozen = True
        DataGridViewTextBoxColumn23.HeaderText = "SV-Tage"
        DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        DataGridViewTextBoxColumn23.ReadOnly = True
        '
        'DataGridViewTextBoxColumn24
        '
        DataGridViewTextBoxColumn24.DataPropertyName = "Gehalt"
        DataGridViewCellStyle196.Format = "N2"
        DataGridViewCellStyle196.NullValue = Nothing
        DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle196
        DataGridViewTextBoxColumn24.Frozen = True
        DataGridViewTextBoxColumn24.HeaderText = "Gehalt"
        DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        DataGridViewTextBoxColumn25.DataPropertyName = "Einmalbezug"
        DataGridViewCellStyle197.Format = "N2"
        DataGridViewCellStyle197.NullValue = Nothing
        DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle197
        DataGridViewTextBoxColumn25.Frozen = True
        DataGridViewTextBoxColumn25.HeaderText = "Einmalbezug"
        DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewTextBoxColumn26
        '
        DataGridViewTextBoxColumn26.DataPropertyName = "Abfindung"
        DataGridViewCellStyle198.Format = "N2"
        DataGridViewCellStyle198.NullValue = Nothing
        DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle198
        DataGridViewTextBoxColumn26.Frozen = True
        DataGridViewTextBoxColumn26.HeaderText = "Abfindung"
        DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewTextBoxColumn27.DataPropertyName = "Jubiläum"
        DataGridViewCellStyle199.Format = "N2"
        DataGridViewCellStyle199.NullValue = Nothing
        DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle199
        DataGridViewTextBoxColumn27.Frozen = True
        DataGridViewTextBoxColumn27.HeaderText = "Jubiläum"
        DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        DataGridViewTextBoxColumn27.ReadOnly = True
        '
        'DataGridViewTextBoxColumn28
        '
        DataGridViewTextBoxColumn28.DataPropertyName = "Nettolfd"
        DataGridViewCellStyle200.Format = "N2"
        DataGridViewCellStyle200.NullValue = Nothing
        DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle200
        DataGridViewTextBoxColumn28.Frozen = True
        DataGridViewTextBoxColumn28.HeaderText = "Nettolfd"
        DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        DataGridViewTextBoxColumn28.ReadOnly = True
        '
        'DataGridViewTextBoxColumn29
        '
        DataGridViewTextBoxColumn29.DataPropertyName = "Nettoeinmal"
        DataGridViewCellStyle201.Format = "N2"
        DataGridViewCellStyle201.NullValue = Nothing
        DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle201
        DataGridViewTextBoxColumn29.Frozen = True
        DataGridViewTextBoxColumn29.HeaderText = "Nettoeinmal"
        DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        DataGridViewTextBoxColumn30.DataPropertyName = "Versorgungsbezug"
        DataGridViewCellStyle202.Format = "N2"
        DataGridViewCellStyle202.NullValue = Nothing
        DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle202
        DataGridViewTextBoxColumn30.Frozen = True
        DataGridViewTextBoxColumn30.HeaderText = "Versorgungsbezug"
        DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewTextBoxColumn31.DataPropertyName = "Erstbezugsjahr"
        DataGridViewTextBoxColumn31.Frozen = True
        DataGridViewTextBoxColumn31.HeaderText = "Erstbezugsjahr"
        DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        DataGridViewTextBoxColumn31.ReadOnly = True
        '
        'DataGridViewTextBoxColumn32
        '
        DataGridViewTextBoxColumn32.DataPropertyName = "Vbezerstjahr"
        DataGridViewCellStyle203.Format = "N2"
        DataGridViewCellStyle203.NullValue = Nothing
        DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle203
        DataGridViewTextBoxColumn32.Frozen = True
        DataGridViewTextBoxColumn32.HeaderText = "Vbezerstjahr"
        DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        DataGridViewTextBoxColumn32.ReadOnly = True
        '
        'DataGridViewTextBoxColumn33
        '
        DataGridViewTextBoxColumn33.DataPropertyName = "Sonsterstjahr"
        DataGridViewCellStyle204.Format = "N2"
        DataGridViewCellStyle204.NullValue = Nothing
        DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle204
        DataGridViewTextBoxColumn33.Frozen = True
        DataGridViewTextBoxColumn33.HeaderText = "Sonsterstjahr"
        DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        DataGridViewTextBoxColumn34.DataPropertyName = "AbfindungEinmal"
        DataGridViewCellStyle205.Format = "N2"
        DataGridViewCellStyle205.NullValue = Nothing
        DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle205
        DataGridViewTextBoxColumn34.Frozen = True
        DataGridViewTextBoxColumn34.HeaderText = "AbfindungEinmal"
        DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn35
        '
        DataGridViewTextBoxColumn35.DataPropertyName = "Sterbegeld"
        DataGridViewCellStyle206.Format = "N2"
        DataGridViewCellStyle206.NullValue = Nothing
        DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle206
        DataGridViewTextBoxColumn35.Frozen = True
        DataGridViewTextBoxColumn35.HeaderText = "Sterbegeld"
        DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        DataGridViewTextBoxColumn35.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        DataGridViewTextBoxColumn36.DataPropertyName = "SonstVB"
        Dim DataGridViewCellStyle207 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle207.Format = "N2"
        DataGridViewCellStyle207.NullValue = Nothing
        DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle207
        DataGridViewTextBoxColumn36.Frozen = True
        DataGridViewTextBoxColumn36.HeaderText = "SonstVB"
        DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        DataGridViewTextBoxColumn37.DataPropertyName = "AbfindungVB"
        Dim DataGridViewCellStyle208 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle208.Format = "N2"
        DataGridViewCellStyle208.NullValue = Nothing
        DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle208
        DataGridViewTextBoxColumn37.Frozen = True
        DataGridViewTextBoxColumn37.HeaderText = "AbfindungVB"
        DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        DataGridViewTextBoxColumn38.DataPropertyName = "JubiläumVB"
        Dim DataGridViewCellStyle209 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle209.Format = "N2"
        DataGridViewCellStyle209.NullValue = Nothing
        DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle209
        DataGridViewTextBoxColumn38.Frozen = True
        DataGridViewTextBoxColumn38.HeaderText = "JubiläumVB"
        DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'Steuerbrutto
        '
        Steuerbrutto.DataPropertyName = "Steuerbrutto"
        Dim DataGridViewCellStyle210 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle210.Format = "N2"
        DataGridViewCellStyle210.NullValue = Nothing
        Steuerbrutto.DefaultCellStyle = DataGridViewCellStyle210
        Steuerbrutto.Frozen = True
        Steuerbrutto.HeaderText = "Steuerbrutto"
        Steuerbrutto.Name = "Steuerbrutto"
        Steuerbrutto.ReadOnly = True
        '
        'Versorgungsbrutto
        '
        Versorgungsbrutto.DataPropertyName = "Versorgungsbrutto"
        Dim DataGridViewCellStyle211 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle211.Format = "N2"
        DataGridViewCellStyle211.NullValue = Nothing
        Versorgungsbrutto.DefaultCellStyle = DataGridViewCellStyle211
        Versorgungsbrutto.Frozen = True
        Versorgungsbrutto.HeaderText = "Versorgungsbrutto"
        Versorgungsbrutto.Name = "Versorgungsbrutto"
        Versorgungsbrutto.ReadOnly = True
        '
        'DataGridViewTextBoxColumn39
        '
        DataGridViewTextBoxColumn39.DataPropertyName = "Persnr"
        DataGridViewTextBoxColumn39.HeaderText = "Persnr"
        DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        DataGridViewTextBoxColumn40.DataPropertyName = "Jahr"
        DataGridViewTextBoxColumn40.HeaderText = "Jahr"
        DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        DataGridViewTextBoxColumn41.DataPropertyName = "Monat"
        DataGridViewTextBoxColumn41.HeaderText = "Monat"
        DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        DataGridViewTextBoxColumn42.DataPropertyName = "Geburtsdatum"
        DataGridViewTextBoxColumn42.HeaderText = "Geburtsdatum"
        DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        DataGridViewTextBoxColumn43.DataPropertyName = "Eintritt"
        DataGridViewTextBoxColumn43.HeaderText = "Eintritt"
        DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        DataGridViewTextBoxColumn44.DataPropertyName = "Steuerklasse"
        DataGridViewTextBoxColumn44.HeaderText = "Steuerklasse"
        DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn45
        '
        DataGridViewTextBoxColumn45.DataPropertyName = "Kinderfreibetrag"
        DataGridViewTextBoxColumn45.HeaderText = "Kinderfreibetrag"
        DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        DataGridViewTextBoxColumn46.DataPropertyName = "Faktor"
        DataGridViewTextBoxColumn46.HeaderText = "Faktor"
        DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        DataGridViewTextBoxColumn47.DataPropertyName = "Kirchensteuer"
        DataGridViewTextBoxColumn47.HeaderText = "Kirchensteuer"
        DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        DataGridViewTextBoxColumn48.DataPropertyName = "MFreibetrag"
        DataGridViewTextBoxColumn48.HeaderText = "MFreibetrag"
        DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        DataGridViewTextBoxColumn49.DataPropertyName = "JFreibetrag"
        DataGridViewTextBoxColumn49.HeaderText = "JFreibetrag"
        DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'DataGridViewTextBoxColumn50
        '
        DataGridViewTextBoxColumn50.DataPropertyName = "LktoID"
        DataGridViewTextBoxColumn50.HeaderText = "LktoID"
        DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        DataGridViewTextBoxColumn51.DataPropertyName = "Bgruppe KV"
        DataGridViewTextBoxColumn51.HeaderText = "Bgruppe KV"
        DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        DataGridViewTextBoxColumn52.DataPropertyName = "Bgruppe RV"
        DataGridViewTextBoxColumn52.HeaderText = "Bgruppe RV"
        DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        DataGridViewTextBoxColumn52.ReadOnly = True
        '
        'DataGridViewTextBoxColumn53
        '
        DataGridViewTextBoxColumn53.DataPropertyName = "Bgruppe AV"
        DataGridViewTextBoxColumn53.HeaderText = "Bgruppe AV"
        DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        DataGridViewTextBoxColumn53.ReadOnly = True
        '
        'DataGridViewTextBoxColumn54
        '
        DataGridViewTextBoxColumn54.DataPropertyName = "Bgruppe PV"
        DataGridViewTextBoxColumn54.HeaderText = "Bgruppe PV"
        DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        DataGridViewTextBoxColumn54.ReadOnly = True
        '
        'DataGridViewTextBoxColumn55
        '
        DataGridViewTextBoxColumn55.DataPropertyName = "Private KV"
        DataGridViewTextBoxColumn55.HeaderText = "Private KV"
        DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        DataGridViewTextBoxColumn56.DataPropertyName = "Private PV"
        DataGridViewTextBoxColumn56.HeaderText = "Private PV"
        DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn9
        '
        DataGridViewCheckBoxColumn9.DataPropertyName = "AG Zuschuss"
        DataGridViewCheckBoxColumn9.HeaderText = "AG Zuschuss"
        DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        DataGridViewCheckBoxColumn9.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn10
        '
        DataGridViewCheckBoxColumn10.DataPropertyName = "PV Zuschlag"
        DataGridViewCheckBoxColumn10.HeaderText = "PV Zuschlag"
        DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        DataGridViewCheckBoxColumn10.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn11
        '
        DataGridViewCheckBoxColumn11.DataPropertyName = "PV Sachsen"
        DataGridViewCheckBoxColumn11.HeaderText = "PV Sachsen"
        DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        DataGridViewCheckBoxColumn11.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn12
        '
        DataGridViewCheckBoxColumn12.DataPropertyName = "BBG Ost"
        DataGridViewCheckBoxColumn12.HeaderText = "BBG Ost"
        DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        DataGridViewCheckBoxColumn12.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn13
        '
        DataGridViewCheckBoxColumn13.DataPropertyName = "Gleitzone"
        DataGridViewCheckBoxColumn13.HeaderText = "Gleitzone"
        DataGridViewCheckBoxColumn13.Name = "DataGridViewCheckBoxColumn13"
        DataGridViewCheckBoxColumn13.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn14
        '
        DataGridViewCheckBoxColumn14.DataPropertyName = "Gleitzone RV"
        DataGridViewCheckBoxColumn14.HeaderText = "Gleitzone RV"
        DataGridViewCheckBoxColumn14.Name = "DataGridViewCheckBoxColumn14"
        DataGridViewCheckBoxColumn14.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn15
        '
        DataGridViewCheckBoxColumn15.DataPropertyName = "Minijob"
        DataGridViewCheckBoxColumn15.HeaderText = "Minijob"
        DataGridViewCheckBoxColumn15.Name = "DataGridViewCheckBoxColumn15"
        DataGridViewCheckBoxColumn15.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn16
        '
        DataGridViewCheckBoxColumn16.DataPropertyName = "Pausteuer"
        DataGridViewCheckBoxColumn16.HeaderText = "Pausteuer"
        DataGridViewCheckBoxColumn16.Name = "DataGridViewCheckBoxColumn16"
        DataGridViewCheckBoxColumn16.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        DataGridViewTextBoxColumn57.DataPropertyName = "Steuertage"
        DataGridViewTextBoxColumn57.HeaderText = "Steuertage"
        DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        DataGridViewTextBoxColumn57.ReadOnly = True
        '
        'DataGridViewTextBoxColumn58
        '
        DataGridViewTextBoxColumn58.DataPropertyName = "SV-Tage"
        DataGridViewTextBoxColumn58.HeaderText = "SV-Tage"
        DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        DataGridViewTextBoxColumn58.ReadOnly = True
        '
        'DataGridViewTextBoxColumn59
        '
        DataGridViewTextBoxColumn59.DataPropertyName = "Gehalt"
        DataGridViewTextBoxColumn59.HeaderText = "Gehalt"
        DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        DataGridViewTextBoxColumn59.ReadOnly = True
        '
        'DataGridViewTextBoxColumn60
        '
        DataGridViewTextBoxColumn60.DataPropertyName = "Einmalbezug"
        DataGridViewTextBoxColumn60.HeaderText = "Einmalbezug"
        DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        DataGridViewTextBoxColumn61.DataPropertyName = "Abfindung"
        DataGridViewTextBoxColumn61.HeaderText = "Abfindung"
        DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        DataGridViewTextBoxColumn62.DataPropertyName = "Jubiläum"
        DataGridViewTextBoxColumn62.HeaderText = "Jubiläum"
        DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        DataGridViewTextBoxColumn62.ReadOnly = True
        '
        'DataGridViewTextBoxColumn63
        '
        DataGridViewTextBoxColumn63.DataPropertyName = "Nettolfd"
        DataGridViewTextBoxColumn63.HeaderText = "Nettolfd"
        DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        DataGridViewTextBoxColumn63.ReadOnly = True
        '
        'DataGridViewTextBoxColumn64
        '
        DataGridViewTextBoxColumn64.DataPropertyName = "Nettoeinmal"
        DataGridViewTextBoxColumn64.HeaderText = "Nettoeinmal"
        DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        DataGridViewTextBoxColumn64.ReadOnly = True
        '
        'DataGridViewTextBoxColumn65
        '
        DataGridViewTextBoxColumn65.DataPropertyName = "Versorgungsbezug"
        DataGridViewTextBoxColumn65.HeaderText = "Versorgungsbezug"
        DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        DataGridViewTextBoxColumn65.ReadOnly = True
        '
        'DataGridViewTextBoxColumn66
        '
        DataGridViewTextBoxColumn66.DataPropertyName = "Erstbezugsjahr"
        DataGridViewTextBoxColumn66.HeaderText = "Erstbezugsjahr"
        DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        DataGridViewTextBoxColumn66.ReadOnly = True
        '
        'DataGridViewTextBoxColumn67
        '
        DataGridViewTextBoxColumn67.DataPropertyName = "Vbezerstjahr"
        DataGridViewTextBoxColumn67.HeaderText = "Vbezerstjahr"
        DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        DataGridViewTextBoxColumn67.ReadOnly = True
        '
        'DataGridViewTextBoxColumn68
        '
        DataGridViewTextBoxColumn68.DataPropertyName = "Sonsterstjahr"
        DataGridViewTextBoxColumn68.HeaderText = "Sonsterstjahr"
        DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        DataGridViewTextBoxColumn68.ReadOnly = True
        '
        'DataGridViewTextBoxColumn69
        '
        DataGridViewTextBoxColumn69.DataPropertyName = "AbfindungEinmal"
        DataGridViewTextBoxColumn69.HeaderText = "AbfindungEinmal"
        DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        DataGridViewTextBoxColumn69.ReadOnly = True
        '
        'DataGridViewTextBoxColumn70
        '
        DataGridViewTextBoxColumn70.DataPropertyName = "Sterbegeld"
        DataGridViewTextBoxColumn70.HeaderText = "Sterbegeld"
        DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        DataGridViewTextBoxColumn70.ReadOnly = True
        '
        'DataGridViewTextBoxColumn71
        '
        DataGridViewTextBoxColumn71.DataPropertyName = "SonstVB"
        DataGridViewTextBoxColumn71.HeaderText = "SonstVB"
        DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        DataGridViewTextBoxColumn71.ReadOnly = True
        '
        'DataGridViewTextBoxColumn72
        '
        DataGridViewTextBoxColumn72.DataPropertyName = "AbfindungVB"
        DataGridViewTextBoxColumn72.HeaderText = "AbfindungVB"
        DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        DataGridViewTextBoxColumn72.ReadOnly = True
        '
        'DataGridViewTextBoxColumn73
        '
        DataGridViewTextBoxColumn73.DataPropertyName = "JubiläumVB"
        DataGridViewTextBoxColumn73.HeaderText = "JubiläumVB"
        DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        DataGridViewTextBoxColumn73.ReadOnly = True
        '
        'DataGridViewTextBoxColumn74
        '
        DataGridViewTextBoxColumn74.DataPropertyName = "Steuerbrutto"
        DataGridViewTextBoxColumn74.HeaderText = "Steuerbrutto"
        DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        DataGridViewTextBoxColumn74.ReadOnly = True
        '
        'SteuerbruttoLfd
        '
        SteuerbruttoLfd.DataPropertyName = "SteuerbruttoLfd"
        SteuerbruttoLfd.HeaderText = "SteuerbruttoLfd"
        SteuerbruttoLfd.Name = "SteuerbruttoLfd"
        '
        'SteuerbruttoEin
        '
        SteuerbruttoEin.DataPropertyName = "SteuerbruttoEin"
        SteuerbruttoEin.HeaderText = "SteuerbruttoEin"
        SteuerbruttoEin.Name = "SteuerbruttoEin"
        '
        'SteuerbruttoMehr
        '
        SteuerbruttoMehr.DataPropertyName = "SteuerbruttoMehr"
        SteuerbruttoMehr.HeaderText = "SteuerbruttoMehr"
        SteuerbruttoMehr.Name = "SteuerbruttoMehr"
        '
        'DataGridViewTextBoxColumn75
        '
        DataGridViewTextBoxColumn75.DataPropertyName = "Versorgungsbrutto"
        DataGridViewTextBoxColumn75.HeaderText = "Versorgungsbrutto"
        DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        DataGridViewTextBoxColumn75.ReadOnly = True
        '
        'VersorgungsbruttoLfd
        '
        VersorgungsbruttoLfd.DataPropertyName = "VersorgungsbruttoLfd"
        VersorgungsbruttoLfd.HeaderText = "VersorgungsbruttoLfd"
        VersorgungsbruttoLfd.Name = "VersorgungsbruttoLfd"
        '
        'VersorgungsbruttoEin
        '
        VersorgungsbruttoEin.DataPropertyName = "VersorgungsbruttoEin"
        VersorgungsbruttoEin.HeaderText = "VersorgungsbruttoEin"
        VersorgungsbruttoEin.Name = "VersorgungsbruttoEin"
        '
        'VersorgungsbruttoMehr
        '
        VersorgungsbruttoMehr.DataPropertyName = "VersorgungsbruttoMehr"
        VersorgungsbruttoMehr.HeaderText = "VersorgungsbruttoMehr"
        VersorgungsbruttoMehr.Name = "VersorgungsbruttoMehr"
        '
        'DataGridViewTextBoxColumn76
        '
        DataGridViewTextBoxColumn76.DataPropertyName = "KV-Brutto"
        DataGridViewTextBoxColumn76.HeaderText = "KV-Brutto"
        DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        DataGridViewTextBoxColumn76.ReadOnly = True
        '
        'PersonalstammTableAdapter
        '
        Me.PersonalstammTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.FirmenstammTableAdapter = Nothing
        Me.TableAdapterManager.LohnkontoTableAdapter = Me.LohnkontoTableAdapter
        Me.TableAdapterManager.PersonalstammTableAdapter = Me.PersonalstammTableAdapter
        Me.TableAdapterManager.UpdateOrder = Test1.Test1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'LohnkontoTableAdapter
        '
        Me.LohnkontoTableAdapter.ClearBeforeFill = True
        '
        'ReportTableAdapter
        '
        Me.ReportTableAdapter.ClearBeforeFill = True
        '
        'FirmenstammTableAdapter
        '
        Me.FirmenstammTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1002, 738)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PersonalstammDataGridView)
        Me.Controls.Add(Me.PersonalstammBindingNavigator)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Perfect Lohn und Gehalt 2014"
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.PersonalstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.LohnkontoDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LohnkontoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.ReportDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FirmenstammBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonalstammBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PersonalstammBindingNavigator.ResumeLayout(False)
        Me.PersonalstammBindingNavigator.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PersonalstammDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
