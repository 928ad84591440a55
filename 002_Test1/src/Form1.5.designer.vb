Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        'ReportDataGridView
        Me.ReportDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PersnrDataGridViewTextBoxColumn1, Me.JahrDataGridViewTextBoxColumn1, Me.MonatDataGridViewTextBoxColumn1, Me.GeburtsdatumDataGridViewTextBoxColumn2, Me.EintrittDataGridViewTextBoxColumn2, Me.SteuerklasseDataGridViewTextBoxColumn2, Me.KinderfreibetragDataGridViewTextBoxColumn2, Me.FaktorDataGridViewTextBoxColumn2, Me.KirchensteuerDataGridViewTextBoxColumn2, Me.MFreibetragDataGridViewTextBoxColumn2, Me.JFreibetragDataGridViewTextBoxColumn2, Me.LktoIDDataGridViewTextBoxColumn1, Me.GleitzoneDataGridViewCheckBoxColumn2, Me.MinijobDataGridViewCheckBoxColumn2, Me.PausteuerDataGridViewCheckBoxColumn2, Me.SteuertageDataGridViewTextBoxColumn2, Me.GehaltDataGridViewTextBoxColumn2, Me.EinmalbezugDataGridViewTextBoxColumn2, Me.AbfindungDataGridViewTextBoxColumn2, Me.JubiläumDataGridViewTextBoxColumn2, Me.NettolfdDataGridViewTextBoxColumn2, Me.NettoeinmalDataGridViewTextBoxColumn2, Me.VersorgungsbezugDataGridViewTextBoxColumn2, Me.ErstbezugsjahrDataGridViewTextBoxColumn2, Me.VbezerstjahrDataGridViewTextBoxColumn2, Me.SonsterstjahrDataGridViewTextBoxColumn2, Me.AbfindungEinmalDataGridViewTextBoxColumn2, Me.SterbegeldDataGridViewTextBoxColumn2, Me.SonstVBDataGridViewTextBoxColumn2, Me.AbfindungVBDataGridViewTextBoxColumn2, Me.JubiläumVBDataGridViewTextBoxColumn2, Me.SteuerbruttoDataGridViewTextBoxColumn1, Me.VersorgungsbruttoDataGridViewTextBoxColumn1, Me.LohnsteuerDataGridViewTextBoxColumn1, Me.SteuerbruttoLfdDataGridViewTextBoxColumn1, Me.SteuerbruttoEinDataGridViewTextBoxColumn1, Me.SteuerbruttoMehrDataGridViewTextBoxColumn1, Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn1, Me.VersorgungsbruttoEinDataGridViewTextBoxColumn1, Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn1, Me.NettobruttoLfdDataGridViewTextBoxColumn1, Me.NettobruttoEinDataGridViewTextBoxColumn1, Me.LohnsteuerLfdDataGridViewTextBoxColumn1, Me.LohnsteuerEinDataGridViewTextBoxColumn1, Me.LohnsteuerMehrDataGridViewTextBoxColumn1, Me.KirchensteuerGesDataGridViewTextBoxColumn1, Me.KirchensteuerLfdDataGridViewTextBoxColumn1, Me.KirchensteuerEinDataGridViewTextBoxColumn1, Me.KirchensteuerMehrDataGridViewTextBoxColumn1, Me.SolizuschlagDataGridViewTextBoxColumn1, Me.SolizuschlagLfdDataGridViewTextBoxColumn1, Me.SolizuschlagEinDataGridViewTextBoxColumn1, Me.SolizuschlagMehrDataGridViewTextBoxColumn1, Me.PausteuerANDataGridViewTextBoxColumn1, Me.PausteuerANLfdDataGridViewTextBoxColumn1, Me.PausteuerANEinDataGridViewTextBoxColumn1, Me.PausteuerAGDataGridViewTextBoxColumn1, Me.PausteuerAGLfdDataGridViewTextBoxColumn1, Me.PausteuerAGEinDataGridViewTextBoxColumn1, Me.NettolohnDataGridViewTextBoxColumn1, Me.AustrittDataGridViewTextBoxColumn, Me.NettolohnLfdDataGridViewTextBoxColumn, Me.NettolohnEinDataGridViewTextBoxColumn, Me.InsolvenzGesDataGridViewTextBoxColumn, Me.InsolvenzLfdDataGridViewTextBoxColumn, Me.InsolvenzEinDataGridViewTextBoxColumn, Me.BgruppeKVDataGridViewTextBoxColumn2, Me.BgruppeRVDataGridViewTextBoxColumn2, Me.BgruppeAVDataGridViewTextBoxColumn2, Me.BgruppePVDataGridViewTextBoxColumn2, Me.PrivateKVDataGridViewTextBoxColumn2, Me.PrivatePVDataGridViewTextBoxColumn2, Me.AGZuschussDataGridViewCheckBoxColumn2, Me.PVZuschlagDataGridViewCheckBoxColumn2, Me.PVSachsenDataGridViewCheckBoxColumn2, Me.BBGOstDataGridViewCheckBoxColumn2, Me.GleitzoneRVDataGridViewCheckBoxColumn2, Me.SVTageDataGridViewTextBoxColumn2, Me.KVBruttoDataGridViewTextBoxColumn1, Me.RVBruttoDataGridViewTextBoxColumn1, Me.AVBruttoDataGridViewTextBoxColumn1, Me.PVBruttoDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.KVGleitbruttoDataGridViewTextBoxColumn1, Me.RVGleitbruttoDataGridViewTextBoxColumn1, Me.AVGleitbruttoDataGridViewTextBoxColumn1, Me.PVGleitbruttoDataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.KVANProzentDataGridViewTextBoxColumn, Me.KVAGProzentDataGridViewTextBoxColumn, Me.RVANProzentDataGridViewTextBoxColumn, Me.RVAGProzentDataGridViewTextBoxColumn, Me.AVANProzentDataGridViewTextBoxColumn, Me.AVAGProzentDataGridViewTextBoxColumn, Me.PVANProzentDataGridViewTextBoxColumn, Me.PVAGProzentDataGridViewTextBoxColumn, Me.InsolvProzentDataGridViewTextBoxColumn, Me.U1ProzentDataGridViewTextBoxColumn, Me.U1BeitragDataGridViewTextBoxColumn, Me.U2ProzentDataGridViewTextBoxColumn, Me.U2BeitragDataGridViewTextBoxColumn, Me.GehaltJahrDataGridViewTextBoxColumn, Me.EinmalbezugJahrDataGridViewTextBoxColumn, Me.NettolfdJahrDataGridViewTextBoxColumn, Me.NettoeinmalJahrDataGridViewTextBoxColumn, Me.LohnsteuerJahrDataGridViewTextBoxColumn, Me.SolizuschlagJahrDataGridViewTextBoxColumn, Me.KirchensteuerJahrDataGridViewTextBoxColumn, Me.SteuerbruttoJahrDataGridViewTextBoxColumn, Me.KVBruttoJahrDataGridViewTextBoxColumn, Me.RVBruttoJahrDataGridViewTextBoxColumn, Me.AVBruttoJahrDataGridViewTextBoxColumn, Me.PVBruttoJahrDataGridViewTextBoxColumn, Me.KVANantJahrDataGridViewTextBoxColumn, Me.RVANantJahrDataGridViewTextBoxColumn, Me.AVANantJahrDataGridViewTextBoxColumn, Me.PVANantJahrDataGridViewTextBoxColumn, Me.PausteuerANJahrDataGridViewTextBoxColumn, Me.BasisPrivateKVDataGridViewTextBoxColumn, Me.BasisPrivatePVDataGridViewTextBoxColumn, Me.KrankenkasseDataGridViewTextBoxColumn, Me.PersNummerDataGridViewTextBoxColumn1, Me.VornameDataGridViewTextBoxColumn1, Me.NachnameDataGridViewTextBoxColumn1, Me.StrasseDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.VersnrDataGridViewTextBoxColumn, Me.SteuerIDDataGridViewTextBoxColumn, Me.FrwKVDataGridViewTextBoxColumn, Me.FrwPVDataGridViewTextBoxColumn, Me.AGZuschKVDataGridViewTextBoxColumn, Me.AGZuschPVDataGridViewTextBoxColumn, Me.AuszahlungDataGridViewTextBoxColumn, Me.AuszahlungLfdDataGridViewTextBoxColumn, Me.AuszahlungEinDataGridViewTextBoxColumn})
        Me.ReportDataGridView.DataSource = Me.ReportBindingSource
        Me.ReportDataGridView.Location = New System.Drawing.Point(12, 22)
        Me.ReportDataGridView.Name = "ReportDataGridView"
        Me.ReportDataGridView.ReadOnly = True
        Me.ReportDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ReportDataGridView.Size = New System.Drawing.Size(520, 140)
        Me.ReportDataGridView.TabIndex = 0
        'PersnrDataGridViewTextBoxColumn1
        Me.PersnrDataGridViewTextBoxColumn1.DataPropertyName = "Persnr"
        Me.PersnrDataGridViewTextBoxColumn1.HeaderText = "Persnr"
        Me.PersnrDataGridViewTextBoxColumn1.Name = "PersnrDataGridViewTextBoxColumn1"
        Me.PersnrDataGridViewTextBoxColumn1.ReadOnly = True
        'JahrDataGridViewTextBoxColumn1
        Me.JahrDataGridViewTextBoxColumn1.DataPropertyName = "Jahr"
        Me.JahrDataGridViewTextBoxColumn1.HeaderText = "Jahr"
        Me.JahrDataGridViewTextBoxColumn1.Name = "JahrDataGridViewTextBoxColumn1"
        Me.JahrDataGridViewTextBoxColumn1.ReadOnly = True
        'MonatDataGridViewTextBoxColumn1
        Me.MonatDataGridViewTextBoxColumn1.DataPropertyName = "Monat"
        Me.MonatDataGridViewTextBoxColumn1.HeaderText = "Monat"
        Me.MonatDataGridViewTextBoxColumn1.Name = "MonatDataGridViewTextBoxColumn1"
        Me.MonatDataGridViewTextBoxColumn1.ReadOnly = True
        'GeburtsdatumDataGridViewTextBoxColumn2
        Me.GeburtsdatumDataGridViewTextBoxColumn2.DataPropertyName = "Geburtsdatum"
        Me.GeburtsdatumDataGridViewTextBoxColumn2.HeaderText = "Geburtsdatum"
        Me.GeburtsdatumDataGridViewTextBoxColumn2.Name = "GeburtsdatumDataGridViewTextBoxColumn2"
        Me.GeburtsdatumDataGridViewTextBoxColumn2.ReadOnly = True
        'EintrittDataGridViewTextBoxColumn2
        Me.EintrittDataGridViewTextBoxColumn2.DataPropertyName = "Eintritt"
        Me.EintrittDataGridViewTextBoxColumn2.HeaderText = "Eintritt"
        Me.EintrittDataGridViewTextBoxColumn2.Name = "EintrittDataGridViewTextBoxColumn2"
        Me.EintrittDataGridViewTextBoxColumn2.ReadOnly = True
        'SteuerklasseDataGridViewTextBoxColumn2
        Me.SteuerklasseDataGridViewTextBoxColumn2.DataPropertyName = "Steuerklasse"
        Me.SteuerklasseDataGridViewTextBoxColumn2.HeaderText = "Steuerklasse"
        Me.SteuerklasseDataGridViewTextBoxColumn2.Name = "SteuerklasseDataGridViewTextBoxColumn2"
        Me.SteuerklasseDataGridViewTextBoxColumn2.ReadOnly = True
        'KinderfreibetragDataGridViewTextBoxColumn2
        Me.KinderfreibetragDataGridViewTextBoxColumn2.DataPropertyName = "Kinderfreibetrag"
        Me.KinderfreibetragDataGridViewTextBoxColumn2.HeaderText = "Kinderfreibetrag"
        Me.KinderfreibetragDataGridViewTextBoxColumn2.Name = "KinderfreibetragDataGridViewTextBoxColumn2"
        Me.KinderfreibetragDataGridViewTextBoxColumn2.ReadOnly = True
        'FaktorDataGridViewTextBoxColumn2
        Me.FaktorDataGridViewTextBoxColumn2.DataPropertyName = "Faktor"
        Me.FaktorDataGridViewTextBoxColumn2.HeaderText = "Faktor"
        Me.FaktorDataGridViewTextBoxColumn2.Name = "FaktorDataGridViewTextBoxColumn2"
        Me.FaktorDataGridViewTextBoxColumn2.ReadOnly = True
        'KirchensteuerDataGridViewTextBoxColumn2
        Me.KirchensteuerDataGridViewTextBoxColumn2.DataPropertyName = "Kirchensteuer"
        Me.KirchensteuerDataGridViewTextBoxColumn2.HeaderText = "Kirchensteuer"
        Me.KirchensteuerDataGridViewTextBoxColumn2.Name = "KirchensteuerDataGridViewTextBoxColumn2"
        Me.KirchensteuerDataGridViewTextBoxColumn2.ReadOnly = True
        'MFreibetragDataGridViewTextBoxColumn2
        Me.MFreibetragDataGridViewTextBoxColumn2.DataPropertyName = "MFreibetrag"
        Me.MFreibetragDataGridViewTextBoxColumn2.HeaderText = "MFreibetrag"
        Me.MFreibetragDataGridViewTextBoxColumn2.Name = "MFreibetragDataGridViewTextBoxColumn2"
        Me.MFreibetragDataGridViewTextBoxColumn2.ReadOnly = True
        'JFreibetragDataGridViewTextBoxColumn2
        Me.JFreibetragDataGridViewTextBoxColumn2.DataPropertyName = "JFreibetrag"
        Me.JFreibetragDataGridViewTextBoxColumn2.HeaderText = "JFreibetrag"
        Me.JFreibetragDataGridViewTextBoxColumn2.Name = "JFreibetragDataGridViewTextBoxColumn2"
        Me.JFreibetragDataGridViewTextBoxColumn2.ReadOnly = True
        'LktoIDDataGridViewTextBoxColumn1
        Me.LktoIDDataGridViewTextBoxColumn1.DataPropertyName = "LktoID"
        Me.LktoIDDataGridViewTextBoxColumn1.HeaderText = "LktoID"
        Me.LktoIDDataGridViewTextBoxColumn1.Name = "LktoIDDataGridViewTextBoxColumn1"
        Me.LktoIDDataGridViewTextBoxColumn1.ReadOnly = True
        'GleitzoneDataGridViewCheckBoxColumn2
        Me.GleitzoneDataGridViewCheckBoxColumn2.DataPropertyName = "Gleitzone"
        Me.GleitzoneDataGridViewCheckBoxColumn2.HeaderText = "Gleitzone"
        Me.GleitzoneDataGridViewCheckBoxColumn2.Name = "GleitzoneDataGridViewCheckBoxColumn2"
        Me.GleitzoneDataGridViewCheckBoxColumn2.ReadOnly = True
        'MinijobDataGridViewCheckBoxColumn2
        Me.MinijobDataGridViewCheckBoxColumn2.DataPropertyName = "Minijob"
        Me.MinijobDataGridViewCheckBoxColumn2.HeaderText = "Minijob"
        Me.MinijobDataGridViewCheckBoxColumn2.Name = "MinijobDataGridViewCheckBoxColumn2"
        Me.MinijobDataGridViewCheckBoxColumn2.ReadOnly = True
        'PausteuerDataGridViewCheckBoxColumn2
        Me.PausteuerDataGridViewCheckBoxColumn2.DataPropertyName = "Pausteuer"
        Me.PausteuerDataGridViewCheckBoxColumn2.HeaderText = "Pausteuer"
        Me.PausteuerDataGridViewCheckBoxColumn2.Name = "PausteuerDataGridViewCheckBoxColumn2"
        Me.PausteuerDataGridViewCheckBoxColumn2.ReadOnly = True
        'SteuertageDataGridViewTextBoxColumn2
        Me.SteuertageDataGridViewTextBoxColumn2.DataPropertyName = "Steuertage"
        Me.SteuertageDataGridViewTextBoxColumn2.HeaderText = "Steuertage"
        Me.SteuertageDataGridViewTextBoxColumn2.Name = "SteuertageDataGridViewTextBoxColumn2"
        Me.SteuertageDataGridViewTextBoxColumn2.ReadOnly = True
        'GehaltDataGridViewTextBoxColumn2
        Me.GehaltDataGridViewTextBoxColumn2.DataPropertyName = "Gehalt"
        Me.GehaltDataGridViewTextBoxColumn2.HeaderText = "Gehalt"
        Me.GehaltDataGridViewTextBoxColumn2.Name = "GehaltDataGridViewTextBoxColumn2"
        Me.GehaltDataGridViewTextBoxColumn2.ReadOnly = True
        'EinmalbezugDataGridViewTextBoxColumn2
        Me.EinmalbezugDataGridViewTextBoxColumn2.DataPropertyName = "Einmalbezug"
        Me.EinmalbezugDataGridViewTextBoxColumn2.HeaderText = "Einmalbezug"
        Me.EinmalbezugDataGridViewTextBoxColumn2.Name = "EinmalbezugDataGridViewTextBoxColumn2"
        Me.EinmalbezugDataGridViewTextBoxColumn2.ReadOnly = True
        'AbfindungDataGridViewTextBoxColumn2
        Me.AbfindungDataGridViewTextBoxColumn2.DataPropertyName = "Abfindung"
        Me.AbfindungDataGridViewTextBoxColumn2.HeaderText = "Abfindung"
        Me.AbfindungDataGridViewTextBoxColumn2.Name = "AbfindungDataGridViewTextBoxColumn2"
        Me.AbfindungDataGridViewTextBoxColumn2.ReadOnly = True
        'JubiläumDataGridViewTextBoxColumn2
        Me.JubiläumDataGridViewTextBoxColumn2.DataPropertyName = "Jubiläum"
        Me.JubiläumDataGridViewTextBoxColumn2.HeaderText = "Jubiläum"
        Me.JubiläumDataGridViewTextBoxColumn2.Name = "JubiläumDataGridViewTextBoxColumn2"
        Me.JubiläumDataGridViewTextBoxColumn2.ReadOnly = True
        'NettolfdDataGridViewTextBoxColumn2
        Me.NettolfdDataGridViewTextBoxColumn2.DataPropertyName = "Nettolfd"
        Me.NettolfdDataGridViewTextBoxColumn2.HeaderText = "Nettolfd"
        Me.NettolfdDataGridViewTextBoxColumn2.Name = "NettolfdDataGridViewTextBoxColumn2"
        Me.NettolfdDataGridViewTextBoxColumn2.ReadOnly = True
        'NettoeinmalDataGridViewTextBoxColumn2
        Me.NettoeinmalDataGridViewTextBoxColumn2.DataPropertyName = "Nettoeinmal"
        Me.NettoeinmalDataGridViewTextBoxColumn2.HeaderText = "Nettoeinmal"
        Me.NettoeinmalDataGridViewTextBoxColumn2.Name = "NettoeinmalDataGridViewTextBoxColumn2"
        Me.NettoeinmalDataGridViewTextBoxColumn2.ReadOnly = True
        'VersorgungsbezugDataGridViewTextBoxColumn2
        Me.VersorgungsbezugDataGridViewTextBoxColumn2.DataPropertyName = "Versorgungsbezug"
        Me.VersorgungsbezugDataGridViewTextBoxColumn2.HeaderText = "Versorgungsbezug"
        Me.VersorgungsbezugDataGridViewTextBoxColumn2.Name = "VersorgungsbezugDataGridViewTextBoxColumn2"
        Me.VersorgungsbezugDataGridViewTextBoxColumn2.ReadOnly = True
        'ErstbezugsjahrDataGridViewTextBoxColumn2
        Me.ErstbezugsjahrDataGridViewTextBoxColumn2.DataPropertyName = "Erstbezugsjahr"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn2.HeaderText = "Erstbezugsjahr"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn2.Name = "ErstbezugsjahrDataGridViewTextBoxColumn2"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn2.ReadOnly = True
        'VbezerstjahrDataGridViewTextBoxColumn2
        Me.VbezerstjahrDataGridViewTextBoxColumn2.DataPropertyName = "Vbezerstjahr"
        Me.VbezerstjahrDataGridViewTextBoxColumn2.HeaderText = "Vbezerstjahr"
        Me.VbezerstjahrDataGridViewTextBoxColumn2.Name = "VbezerstjahrDataGridViewTextBoxColumn2"
        Me.VbezerstjahrDataGridViewTextBoxColumn2.ReadOnly = True
        'SonsterstjahrDataGridViewTextBoxColumn2
        Me.SonsterstjahrDataGridViewTextBoxColumn2.DataPropertyName = "Sonsterstjahr"
        Me.SonsterstjahrDataGridViewTextBoxColumn2.HeaderText = "Sonsterstjahr"
        Me.SonsterstjahrDataGridViewTextBoxColumn2.Name = "SonsterstjahrDataGridViewTextBoxColumn2"
        Me.SonsterstjahrDataGridViewTextBoxColumn2.ReadOnly = True
        'AbfindungEinmalDataGridViewTextBoxColumn2
        Me.AbfindungEinmalDataGridViewTextBoxColumn2.DataPropertyName = "AbfindungEinmal"
        Me.AbfindungEinmalDataGridViewTextBoxColumn2.HeaderText = "AbfindungEinmal"
        Me.AbfindungEinmalDataGridViewTextBoxColumn2.Name = "AbfindungEinmalDataGridViewTextBoxColumn2"
        Me.AbfindungEinmalDataGridViewTextBoxColumn2.ReadOnly = True
        'SterbegeldDataGridViewTextBoxColumn2
        Me.SterbegeldDataGridViewTextBoxColumn2.DataPropertyName = "Sterbegeld"
        Me.SterbegeldDataGridViewTextBoxColumn2.HeaderText = "Sterbegeld"
        Me.SterbegeldDataGridViewTextBoxColumn2.Name = "SterbegeldDataGridViewTextBoxColumn2"
        Me.SterbegeldDataGridViewTextBoxColumn2.ReadOnly = True
        'SonstVBDataGridViewTextBoxColumn2
        Me.SonstVBDataGridViewTextBoxColumn2.DataPropertyName = "SonstVB"
        Me.SonstVBDataGridViewTextBoxColumn2.HeaderText = "SonstVB"
        Me.SonstVBDataGridViewTextBoxColumn2.Name = "SonstVBDataGridViewTextBoxColumn2"
        Me.SonstVBDataGridViewTextBoxColumn2.ReadOnly = True
        'AbfindungVBDataGridViewTextBoxColumn2
        Me.AbfindungVBDataGridViewTextBoxColumn2.DataPropertyName = "AbfindungVB"
        Me.AbfindungVBDataGridViewTextBoxColumn2.HeaderText = "AbfindungVB"
        Me.AbfindungVBDataGridViewTextBoxColumn2.Name = "AbfindungVBDataGridViewTextBoxColumn2"
        Me.AbfindungVBDataGridViewTextBoxColumn2.ReadOnly = True
        'JubiläumVBDataGridViewTextBoxColumn2
        Me.JubiläumVBDataGridViewTextBoxColumn2.DataPropertyName = "JubiläumVB"
        Me.JubiläumVBDataGridViewTextBoxColumn2.HeaderText = "JubiläumVB"
        Me.JubiläumVBDataGridViewTextBoxColumn2.Name = "JubiläumVBDataGridViewTextBoxColumn2"
        Me.JubiläumVBDataGridViewTextBoxColumn2.ReadOnly = True
        'SteuerbruttoDataGridViewTextBoxColumn1
        Me.SteuerbruttoDataGridViewTextBoxColumn1.DataPropertyName = "Steuerbrutto"
        Me.SteuerbruttoDataGridViewTextBoxColumn1.HeaderText = "Steuerbrutto"
        Me.SteuerbruttoDataGridViewTextBoxColumn1.Name = "SteuerbruttoDataGridViewTextBoxColumn1"
        Me.SteuerbruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'VersorgungsbruttoDataGridViewTextBoxColumn1
        Me.VersorgungsbruttoDataGridViewTextBoxColumn1.DataPropertyName = "Versorgungsbrutto"
        Me.VersorgungsbruttoDataGridViewTextBoxColumn1.HeaderText = "Versorgungsbrutto"
        Me.VersorgungsbruttoDataGridViewTextBoxColumn1.Name = "VersorgungsbruttoDataGridViewTextBoxColumn1"
        Me.VersorgungsbruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'LohnsteuerDataGridViewTextBoxColumn1
        Me.LohnsteuerDataGridViewTextBoxColumn1.DataPropertyName = "Lohnsteuer"
        Me.LohnsteuerDataGridViewTextBoxColumn1.HeaderText = "Lohnsteuer"
        Me.LohnsteuerDataGridViewTextBoxColumn1.Name = "LohnsteuerDataGridViewTextBoxColumn1"
        Me.LohnsteuerDataGridViewTextBoxColumn1.ReadOnly = True
        'SteuerbruttoLfdDataGridViewTextBoxColumn1
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn1.DataPropertyName = "SteuerbruttoLfd"
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn1.HeaderText = "SteuerbruttoLfd"
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn1.Name = "SteuerbruttoLfdDataGridViewTextBoxColumn1"
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'SteuerbruttoEinDataGridViewTextBoxColumn1
        Me.SteuerbruttoEinDataGridViewTextBoxColumn1.DataPropertyName = "SteuerbruttoEin"
        Me.SteuerbruttoEinDataGridViewTextBoxColumn1.HeaderText = "SteuerbruttoEin"
        Me.SteuerbruttoEinDataGridViewTextBoxColumn1.Name = "SteuerbruttoEinDataGridViewTextBoxColumn1"
        Me.SteuerbruttoEinDataGridViewTextBoxColumn1.ReadOnly = True
        'SteuerbruttoMehrDataGridViewTextBoxColumn1
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn1.DataPropertyName = "SteuerbruttoMehr"
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn1.HeaderText = "SteuerbruttoMehr"
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn1.Name = "SteuerbruttoMehrDataGridViewTextBoxColumn1"
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn1.ReadOnly = True
        'VersorgungsbruttoLfdDataGridViewTextBoxColumn1
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn1.DataPropertyName = "VersorgungsbruttoLfd"
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn1.HeaderText = "VersorgungsbruttoLfd"
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn1.Name = "VersorgungsbruttoLfdDataGridViewTextBoxColumn1"
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'VersorgungsbruttoEinDataGridViewTextBoxColumn1
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn1.DataPropertyName = "VersorgungsbruttoEin"
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn1.HeaderText = "VersorgungsbruttoEin"
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn1.Name = "VersorgungsbruttoEinDataGridViewTextBoxColumn1"
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn1.ReadOnly = True
        'VersorgungsbruttoMehrDataGridViewTextBoxColumn1
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn1.DataPropertyName = "VersorgungsbruttoMehr"
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn1.HeaderText = "VersorgungsbruttoMehr"
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn1.Name = "VersorgungsbruttoMehrDataGridViewTextBoxColumn1"
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn1.ReadOnly = True
        'NettobruttoLfdDataGridViewTextBoxColumn1
        Me.NettobruttoLfdDataGridViewTextBoxColumn1.DataPropertyName = "NettobruttoLfd"
        Me.NettobruttoLfdDataGridViewTextBoxColumn1.HeaderText = "NettobruttoLfd"
        Me.NettobruttoLfdDataGridViewTextBoxColumn1.Name = "NettobruttoLfdDataGridViewTextBoxColumn1"
        Me.NettobruttoLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'NettobruttoEinDataGridViewTextBoxColumn1
        Me.NettobruttoEinDataGridViewTextBoxColumn1.DataPropertyName = "NettobruttoEin"
        Me.NettobruttoEinDataGridViewTextBoxColumn1.HeaderText = "NettobruttoEin"
        Me.NettobruttoEinDataGridViewTextBoxColumn1.Name = "NettobruttoEinDataGridViewTextBoxColumn1"
        Me.NettobruttoEinDataGridViewTextBoxColumn1.ReadOnly = True
        'LohnsteuerLfdDataGridViewTextBoxColumn1
        Me.LohnsteuerLfdDataGridViewTextBoxColumn1.DataPropertyName = "LohnsteuerLfd"
        Me.LohnsteuerLfdDataGridViewTextBoxColumn1.HeaderText = "LohnsteuerLfd"
        Me.LohnsteuerLfdDataGridViewTextBoxColumn1.Name = "LohnsteuerLfdDataGridViewTextBoxColumn1"
        Me.LohnsteuerLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'LohnsteuerEinDataGridViewTextBoxColumn1
        Me.LohnsteuerEinDataGridViewTextBoxColumn1.DataPropertyName = "LohnsteuerEin"
        Me.LohnsteuerEinDataGridViewTextBoxColumn1.HeaderText = "LohnsteuerEin"
        Me.LohnsteuerEinDataGridViewTextBoxColumn1.Name = "LohnsteuerEinDataGridViewTextBoxColumn1"
        Me.LohnsteuerEinDataGridViewTextBoxColumn1.ReadOnly = True
        'LohnsteuerMehrDataGridViewTextBoxColumn1
        Me.LohnsteuerMehrDataGridViewTextBoxColumn1.DataPropertyName = "LohnsteuerMehr"
        Me.LohnsteuerMehrDataGridViewTextBoxColumn1.HeaderText = "LohnsteuerMehr"
        Me.LohnsteuerMehrDataGridViewTextBoxColumn1.Name = "LohnsteuerMehrDataGridViewTextBoxColumn1"
        Me.LohnsteuerMehrDataGridViewTextBoxColumn1.ReadOnly = True
        'KirchensteuerGesDataGridViewTextBoxColumn1
        Me.KirchensteuerGesDataGridViewTextBoxColumn1.DataPropertyName = "KirchensteuerGes"
        Me.KirchensteuerGesDataGridViewTextBoxColumn1.HeaderText = "KirchensteuerGes"
        Me.KirchensteuerGesDataGridViewTextBoxColumn1.Name = "KirchensteuerGesDataGridViewTextBoxColumn1"
        Me.KirchensteuerGesDataGridViewTextBoxColumn1.ReadOnly = True
        'KirchensteuerLfdDataGridViewTextBoxColumn1
        Me.KirchensteuerLfdDataGridViewTextBoxColumn1.DataPropertyName = "KirchensteuerLfd"
        Me.KirchensteuerLfdDataGridViewTextBoxColumn1.HeaderText = "KirchensteuerLfd"
        Me.KirchensteuerLfdDataGridViewTextBoxColumn1.Name = "KirchensteuerLfdDataGridViewTextBoxColumn1"
        Me.KirchensteuerLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'KirchensteuerEinDataGridViewTextBoxColumn1
        Me.KirchensteuerEinDataGridViewTextBoxColumn1.DataPropertyName = "KirchensteuerEin"
        Me.KirchensteuerEinDataGridViewTextBoxColumn1.HeaderText = "KirchensteuerEin"
        Me.KirchensteuerEinDataGridViewTextBoxColumn1.Name = "KirchensteuerEinDataGridViewTextBoxColumn1"
        Me.KirchensteuerEinDataGridViewTextBoxColumn1.ReadOnly = True
        'KirchensteuerMehrDataGridViewTextBoxColumn1
        Me.KirchensteuerMehrDataGridViewTextBoxColumn1.DataPropertyName = "KirchensteuerMehr"
        Me.KirchensteuerMehrDataGridViewTextBoxColumn1.HeaderText = "KirchensteuerMehr"
        Me.KirchensteuerMehrDataGridViewTextBoxColumn1.Name = "KirchensteuerMehrDataGridViewTextBoxColumn1"
        Me.KirchensteuerMehrDataGridViewTextBoxColumn1.ReadOnly = True
        'SolizuschlagDataGridViewTextBoxColumn1
        Me.SolizuschlagDataGridViewTextBoxColumn1.DataPropertyName = "Solizuschlag"
        Me.SolizuschlagDataGridViewTextBoxColumn1.HeaderText = "Solizuschlag"
        Me.SolizuschlagDataGridViewTextBoxColumn1.Name = "SolizuschlagDataGridViewTextBoxColumn1"
        Me.SolizuschlagDataGridViewTextBoxColumn1.ReadOnly = True
        'SolizuschlagLfdDataGridViewTextBoxColumn1
        Me.SolizuschlagLfdDataGridViewTextBoxColumn1.DataPropertyName = "SolizuschlagLfd"
        Me.SolizuschlagLfdDataGridViewTextBoxColumn1.HeaderText = "SolizuschlagLfd"
        Me.SolizuschlagLfdDataGridViewTextBoxColumn1.Name = "SolizuschlagLfdDataGridViewTextBoxColumn1"
        Me.SolizuschlagLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'SolizuschlagEinDataGridViewTextBoxColumn1
        Me.SolizuschlagEinDataGridViewTextBoxColumn1.DataPropertyName = "SolizuschlagEin"
        Me.SolizuschlagEinDataGridViewTextBoxColumn1.HeaderText = "SolizuschlagEin"
        Me.SolizuschlagEinDataGridViewTextBoxColumn1.Name = "SolizuschlagEinDataGridViewTextBoxColumn1"
        Me.SolizuschlagEinDataGridViewTextBoxColumn1.ReadOnly = True
        'SolizuschlagMehrDataGridViewTextBoxColumn1
        Me.SolizuschlagMehrDataGridViewTextBoxColumn1.DataPropertyName = "SolizuschlagMehr"
        Me.SolizuschlagMehrDataGridViewTextBoxColumn1.HeaderText = "SolizuschlagMehr"
        Me.SolizuschlagMehrDataGridViewTextBoxColumn1.Name = "SolizuschlagMehrDataGridViewTextBoxColumn1"
        Me.SolizuschlagMehrDataGridViewTextBoxColumn1.ReadOnly = True
        'PausteuerANDataGridViewTextBoxColumn1
        Me.PausteuerANDataGridViewTextBoxColumn1.DataPropertyName = "PausteuerAN"
        Me.PausteuerANDataGridViewTextBoxColumn1.HeaderText = "PausteuerAN"
        Me.PausteuerANDataGridViewTextBoxColumn1.Name = "PausteuerANDataGridViewTextBoxColumn1"
        Me.PausteuerANDataGridViewTextBoxColumn1.ReadOnly = True
        'PausteuerANLfdDataGridViewTextBoxColumn1
        Me.PausteuerANLfdDataGridViewTextBoxColumn1.DataPropertyName = "PausteuerANLfd"
        Me.PausteuerANLfdDataGridViewTextBoxColumn1.HeaderText = "PausteuerANLfd"
        Me.PausteuerANLfdDataGridViewTextBoxColumn1.Name = "PausteuerANLfdDataGridViewTextBoxColumn1"
        Me.PausteuerANLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'PausteuerANEinDataGridViewTextBoxColumn1
        Me.PausteuerANEinDataGridViewTextBoxColumn1.DataPropertyName = "PausteuerANEin"
        Me.PausteuerANEinDataGridViewTextBoxColumn1.HeaderText = "PausteuerANEin"
        Me.PausteuerANEinDataGridViewTextBoxColumn1.Name = "PausteuerANEinDataGridViewTextBoxColumn1"
        Me.PausteuerANEinDataGridViewTextBoxColumn1.ReadOnly = True
        'PausteuerAGDataGridViewTextBoxColumn1
        Me.PausteuerAGDataGridViewTextBoxColumn1.DataPropertyName = "PausteuerAG"
        Me.PausteuerAGDataGridViewTextBoxColumn1.HeaderText = "PausteuerAG"
        Me.PausteuerAGDataGridViewTextBoxColumn1.Name = "PausteuerAGDataGridViewTextBoxColumn1"
        Me.PausteuerAGDataGridViewTextBoxColumn1.ReadOnly = True
        'PausteuerAGLfdDataGridViewTextBoxColumn1
        Me.PausteuerAGLfdDataGridViewTextBoxColumn1.DataPropertyName = "PausteuerAGLfd"
        Me.PausteuerAGLfdDataGridViewTextBoxColumn1.HeaderText = "PausteuerAGLfd"
        Me.PausteuerAGLfdDataGridViewTextBoxColumn1.Name = "PausteuerAGLfdDataGridViewTextBoxColumn1"
        Me.PausteuerAGLfdDataGridViewTextBoxColumn1.ReadOnly = True
        'PausteuerAGEinDataGridViewTextBoxColumn1
        Me.PausteuerAGEinDataGridViewTextBoxColumn1.DataPropertyName = "PausteuerAGEin"
        Me.PausteuerAGEinDataGridViewTextBoxColumn1.HeaderText = "PausteuerAGEin"
        Me.PausteuerAGEinDataGridViewTextBoxColumn1.Name = "PausteuerAGEinDataGridViewTextBoxColumn1"
        Me.PausteuerAGEinDataGridViewTextBoxColumn1.ReadOnly = True
        'NettolohnDataGridViewTextBoxColumn1
        Me.NettolohnDataGridViewTextBoxColumn1.DataPropertyName = "Nettolohn"
        Me.NettolohnDataGridViewTextBoxColumn1.HeaderText = "Nettolohn"
        Me.NettolohnDataGridViewTextBoxColumn1.Name = "NettolohnDataGridViewTextBoxColumn1"
        Me.NettolohnDataGridViewTextBoxColumn1.ReadOnly = True
        'AustrittDataGridViewTextBoxColumn
        Me.AustrittDataGridViewTextBoxColumn.DataPropertyName = "Austritt"
        Me.AustrittDataGridViewTextBoxColumn.HeaderText = "Austritt"
        Me.AustrittDataGridViewTextBoxColumn.Name = "AustrittDataGridViewTextBoxColumn"
        Me.AustrittDataGridViewTextBoxColumn.ReadOnly = True
        'NettolohnLfdDataGridViewTextBoxColumn
        Me.NettolohnLfdDataGridViewTextBoxColumn.DataPropertyName = "NettolohnLfd"
        Me.NettolohnLfdDataGridViewTextBoxColumn.HeaderText = "NettolohnLfd"
        Me.NettolohnLfdDataGridViewTextBoxColumn.Name = "NettolohnLfdDataGridViewTextBoxColumn"
        Me.NettolohnLfdDataGridViewTextBoxColumn.ReadOnly = True
        'NettolohnEinDataGridViewTextBoxColumn
        Me.NettolohnEinDataGridViewTextBoxColumn.DataPropertyName = "NettolohnEin"
        Me.NettolohnEinDataGridViewTextBoxColumn.HeaderText = "NettolohnEin"
        Me.NettolohnEinDataGridViewTextBoxColumn.Name = "NettolohnEinDataGridViewTextBoxColumn"
        Me.NettolohnEinDataGridViewTextBoxColumn.ReadOnly = True
        'InsolvenzGesDataGridViewTextBoxColumn
        Me.InsolvenzGesDataGridViewTextBoxColumn.DataPropertyName = "InsolvenzGes"
        Me.InsolvenzGesDataGridViewTextBoxColumn.HeaderText = "InsolvenzGes"
        Me.InsolvenzGesDataGridViewTextBoxColumn.Name = "InsolvenzGesDataGridViewTextBoxColumn"
        Me.InsolvenzGesDataGridViewTextBoxColumn.ReadOnly = True
        'InsolvenzLfdDataGridViewTextBoxColumn
        Me.InsolvenzLfdDataGridViewTextBoxColumn.DataPropertyName = "InsolvenzLfd"
        Me.InsolvenzLfdDataGridViewTextBoxColumn.HeaderText = "InsolvenzLfd"
        Me.InsolvenzLfdDataGridViewTextBoxColumn.Name = "InsolvenzLfdDataGridViewTextBoxColumn"
        Me.InsolvenzLfdDataGridViewTextBoxColumn.ReadOnly = True
        'InsolvenzEinDataGridViewTextBoxColumn
        Me.InsolvenzEinDataGridViewTextBoxColumn.DataPropertyName = "InsolvenzEin"
        Me.InsolvenzEinDataGridViewTextBoxColumn.HeaderText = "InsolvenzEin"
        Me.InsolvenzEinDataGridViewTextBoxColumn.Name = "InsolvenzEinDataGridViewTextBoxColumn"
        Me.InsolvenzEinDataGridViewTextBoxColumn.ReadOnly = True
        'BgruppeKVDataGridViewTextBoxColumn2
        Me.BgruppeKVDataGridViewTextBoxColumn2.DataPropertyName = "BgruppeKV"
        Me.BgruppeKVDataGridViewTextBoxColumn2.HeaderText = "BgruppeKV"
        Me.BgruppeKVDataGridViewTextBoxColumn2.Name = "BgruppeKVDataGridViewTextBoxColumn2"
        Me.BgruppeKVDataGridViewTextBoxColumn2.ReadOnly = True
        'BgruppeRVDataGridViewTextBoxColumn2
        Me.BgruppeRVDataGridViewTextBoxColumn2.DataPropertyName = "BgruppeRV"
        Me.BgruppeRVDataGridViewTextBoxColumn2.HeaderText = "BgruppeRV"
        Me.BgruppeRVDataGridViewTextBoxColumn2.Name = "BgruppeRVDataGridViewTextBoxColumn2"
        Me.BgruppeRVDataGridViewTextBoxColumn2.ReadOnly = True
        'BgruppeAVDataGridViewTextBoxColumn2
        Me.BgruppeAVDataGridViewTextBoxColumn2.DataPropertyName = "BgruppeAV"
        Me.BgruppeAVDataGridViewTextBoxColumn2.HeaderText = "BgruppeAV"
        Me.BgruppeAVDataGridViewTextBoxColumn2.Name = "BgruppeAVDataGridViewTextBoxColumn2"
        Me.BgruppeAVDataGridViewTextBoxColumn2.ReadOnly = True
        'BgruppePVDataGridViewTextBoxColumn2
        Me.BgruppePVDataGridViewTextBoxColumn2.DataPropertyName = "BgruppePV"
        Me.BgruppePVDataGridViewTextBoxColumn2.HeaderText = "BgruppePV"
        Me.BgruppePVDataGridViewTextBoxColumn2.Name = "BgruppePVDataGridViewTextBoxColumn2"
        Me.BgruppePVDataGridViewTextBoxColumn2.ReadOnly = True
        'PrivateKVDataGridViewTextBoxColumn2
        Me.PrivateKVDataGridViewTextBoxColumn2.DataPropertyName = "PrivateKV"
        Me.PrivateKVDataGridViewTextBoxColumn2.HeaderText = "PrivateKV"
        Me.PrivateKVDataGridViewTextBoxColumn2.Name = "PrivateKVDataGridViewTextBoxColumn2"
        Me.PrivateKVDataGridViewTextBoxColumn2.ReadOnly = True
        'PrivatePVDataGridViewTextBoxColumn2
        Me.PrivatePVDataGridViewTextBoxColumn2.DataPropertyName = "PrivatePV"
        Me.PrivatePVDataGridViewTextBoxColumn2.HeaderText = "PrivatePV"
        Me.PrivatePVDataGridViewTextBoxColumn2.Name = "PrivatePVDataGridViewTextBoxColumn2"
        Me.PrivatePVDataGridViewTextBoxColumn2.ReadOnly = True
        'AGZuschussDataGridViewCheckBoxColumn2
        Me.AGZuschussDataGridViewCheckBoxColumn2.DataPropertyName = "AGZuschuss"
        Me.AGZuschussDataGridViewCheckBoxColumn2.HeaderText = "AGZuschuss"
        Me.AGZuschussDataGridViewCheckBoxColumn2.Name = "AGZuschussDataGridViewCheckBoxColumn2"
        Me.AGZuschussDataGridViewCheckBoxColumn2.ReadOnly = True
        'PVZuschlagDataGridViewCheckBoxColumn2
        Me.PVZuschlagDataGridViewCheckBoxColumn2.DataPropertyName = "PVZuschlag"
        Me.PVZuschlagDataGridViewCheckBoxColumn2.HeaderText = "PVZuschlag"
        Me.PVZuschlagDataGridViewCheckBoxColumn2.Name = "PVZuschlagDataGridViewCheckBoxColumn2"
        Me.PVZuschlagDataGridViewCheckBoxColumn2.ReadOnly = True
        'PVSachsenDataGridViewCheckBoxColumn2
        Me.PVSachsenDataGridViewCheckBoxColumn2.DataPropertyName = "PVSachsen"
        Me.PVSachsenDataGridViewCheckBoxColumn2.HeaderText = "PVSachsen"
        Me.PVSachsenDataGridViewCheckBoxColumn2.Name = "PVSachsenDataGridViewCheckBoxColumn2"
        Me.PVSachsenDataGridViewCheckBoxColumn2.ReadOnly = True
        'BBGOstDataGridViewCheckBoxColumn2
        Me.BBGOstDataGridViewCheckBoxColumn2.DataPropertyName = "BBGOst"
        Me.BBGOstDataGridViewCheckBoxColumn2.HeaderText = "BBGOst"
        Me.BBGOstDataGridViewCheckBoxColumn2.Name = "BBGOstDataGridViewCheckBoxColumn2"
        Me.BBGOstDataGridViewCheckBoxColumn2.ReadOnly = True
        'GleitzoneRVDataGridViewCheckBoxColumn2
        Me.GleitzoneRVDataGridViewCheckBoxColumn2.DataPropertyName = "GleitzoneRV"
        Me.GleitzoneRVDataGridViewCheckBoxColumn2.HeaderText = "GleitzoneRV"
        Me.GleitzoneRVDataGridViewCheckBoxColumn2.Name = "GleitzoneRVDataGridViewCheckBoxColumn2"
        Me.GleitzoneRVDataGridViewCheckBoxColumn2.ReadOnly = True
        'SVTageDataGridViewTextBoxColumn2
        Me.SVTageDataGridViewTextBoxColumn2.DataPropertyName = "SVTage"
        Me.SVTageDataGridViewTextBoxColumn2.HeaderText = "SVTage"
        Me.SVTageDataGridViewTextBoxColumn2.Name = "SVTageDataGridViewTextBoxColumn2"
        Me.SVTageDataGridViewTextBoxColumn2.ReadOnly = True
        'KVBruttoDataGridViewTextBoxColumn1
        Me.KVBruttoDataGridViewTextBoxColumn1.DataPropertyName = "KVBrutto"
        Me.KVBruttoDataGridViewTextBoxColumn1.HeaderText = "KVBrutto"
        Me.KVBruttoDataGridViewTextBoxColumn1.Name = "KVBruttoDataGridViewTextBoxColumn1"
        Me.KVBruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'RVBruttoDataGridViewTextBoxColumn1
        Me.RVBruttoDataGridViewTextBoxColumn1.DataPropertyName = "RVBrutto"
        Me.RVBruttoDataGridViewTextBoxColumn1.HeaderText = "RVBrutto"
        Me.RVBruttoDataGridViewTextBoxColumn1.Name = "RVBruttoDataGridViewTextBoxColumn1"
        Me.RVBruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'AVBruttoDataGridViewTextBoxColumn1
        Me.AVBruttoDataGridViewTextBoxColumn1.DataPropertyName = "AVBrutto"
        Me.AVBruttoDataGridViewTextBoxColumn1.HeaderText = "AVBrutto"
        Me.AVBruttoDataGridViewTextBoxColumn1.Name = "AVBruttoDataGridViewTextBoxColumn1"
        Me.AVBruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'PVBruttoDataGridViewTextBoxColumn1
        Me.PVBruttoDataGridViewTextBoxColumn1.DataPropertyName = "PVBrutto"
        Me.PVBruttoDataGridViewTextBoxColumn1.HeaderText = "PVBrutto"
        Me.PVBruttoDataGridViewTextBoxColumn1.Name = "PVBruttoDataGridViewTextBoxColumn1"
        Me.PVBruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'DataGridViewTextBoxColumn91
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "KVBruttolfd"
        Me.DataGridViewTextBoxColumn91.HeaderText = "KVBruttolfd"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        Me.DataGridViewTextBoxColumn91.ReadOnly = True
        'DataGridViewTextBoxColumn92
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "KVBruttoein"
        Me.DataGridViewTextBoxColumn92.HeaderText = "KVBruttoein"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        Me.DataGridViewTextBoxColumn92.ReadOnly = True
        'DataGridViewTextBoxColumn93
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "RVBruttolfd"
        Me.DataGridViewTextBoxColumn93.HeaderText = "RVBruttolfd"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        Me.DataGridViewTextBoxColumn93.ReadOnly = True
        'DataGridViewTextBoxColumn94
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "RVBruttoein"
        Me.DataGridViewTextBoxColumn94.HeaderText = "RVBruttoein"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        Me.DataGridViewTextBoxColumn94.ReadOnly = True
        'DataGridViewTextBoxColumn95
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "AVBruttolfd"
        Me.DataGridViewTextBoxColumn95.HeaderText = "AVBruttolfd"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        Me.DataGridViewTextBoxColumn95.ReadOnly = True
        'DataGridViewTextBoxColumn96
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "AVBruttoein"
        Me.DataGridViewTextBoxColumn96.HeaderText = "AVBruttoein"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        Me.DataGridViewTextBoxColumn96.ReadOnly = True
        'DataGridViewTextBoxColumn97
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "PVBruttolfd"
        Me.DataGridViewTextBoxColumn97.HeaderText = "PVBruttolfd"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        Me.DataGridViewTextBoxColumn97.ReadOnly = True
        'DataGridViewTextBoxColumn98
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "PVBruttoein"
        Me.DataGridViewTextBoxColumn98.HeaderText = "PVBruttoein"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        Me.DataGridViewTextBoxColumn98.ReadOnly = True
        'KVGleitbruttoDataGridViewTextBoxColumn1
        Me.KVGleitbruttoDataGridViewTextBoxColumn1.DataPropertyName = "KVGleitbrutto"
        Me.KVGleitbruttoDataGridViewTextBoxColumn1.HeaderText = "KVGleitbrutto"
        Me.KVGleitbruttoDataGridViewTextBoxColumn1.Name = "KVGleitbruttoDataGridViewTextBoxColumn1"
        Me.KVGleitbruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'RVGleitbruttoDataGridViewTextBoxColumn1
        Me.RVGleitbruttoDataGridViewTextBoxColumn1.DataPropertyName = "RVGleitbrutto"
        Me.RVGleitbruttoDataGridViewTextBoxColumn1.HeaderText = "RVGleitbrutto"
        Me.RVGleitbruttoDataGridViewTextBoxColumn1.Name = "RVGleitbruttoDataGridViewTextBoxColumn1"
        Me.RVGleitbruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'AVGleitbruttoDataGridViewTextBoxColumn1
        Me.AVGleitbruttoDataGridViewTextBoxColumn1.DataPropertyName = "AVGleitbrutto"
        Me.AVGleitbruttoDataGridViewTextBoxColumn1.HeaderText = "AVGleitbrutto"
        Me.AVGleitbruttoDataGridViewTextBoxColumn1.Name = "AVGleitbruttoDataGridViewTextBoxColumn1"
        Me.AVGleitbruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'PVGleitbruttoDataGridViewTextBoxColumn1
        Me.PVGleitbruttoDataGridViewTextBoxColumn1.DataPropertyName = "PVGleitbrutto"
        Me.PVGleitbruttoDataGridViewTextBoxColumn1.HeaderText = "PVGleitbrutto"
        Me.PVGleitbruttoDataGridViewTextBoxColumn1.Name = "PVGleitbruttoDataGridViewTextBoxColumn1"
        Me.PVGleitbruttoDataGridViewTextBoxColumn1.ReadOnly = True
        'DataGridViewTextBoxColumn99
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "KVANant"
        Me.DataGridViewTextBoxColumn99.HeaderText = "KVANant"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        Me.DataGridViewTextBoxColumn99.ReadOnly = True
        'DataGridViewTextBoxColumn100
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "KVANantlfd"
        Me.DataGridViewTextBoxColumn100.HeaderText = "KVANantlfd"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        Me.DataGridViewTextBoxColumn100.ReadOnly = True
        'DataGridViewTextBoxColumn101
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "KVANantein"
        Me.DataGridViewTextBoxColumn101.HeaderText = "KVANantein"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        Me.DataGridViewTextBoxColumn101.ReadOnly = True
        'DataGridViewTextBoxColumn102
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "RVANant"
        Me.DataGridViewTextBoxColumn102.HeaderText = "RVANant"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        Me.DataGridViewTextBoxColumn102.ReadOnly = True
        'DataGridViewTextBoxColumn103
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "RVANantlfd"
        Me.DataGridViewTextBoxColumn103.HeaderText = "RVANantlfd"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        Me.DataGridViewTextBoxColumn103.ReadOnly = True
        'DataGridViewTextBoxColumn104
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "RVANantein"
        Me.DataGridViewTextBoxColumn104.HeaderText = "RVANantein"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        Me.DataGridViewTextBoxColumn104.ReadOnly = True
        'DataGridViewTextBoxColumn105
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "AVANant"
        Me.DataGridViewTextBoxColumn105.HeaderText = "AVANant"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        Me.DataGridViewTextBoxColumn105.ReadOnly = True
        'DataGridViewTextBoxColumn106
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "AVANantlfd"
        Me.DataGridViewTextBoxColumn106.HeaderText = "AVANantlfd"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        Me.DataGridViewTextBoxColumn106.ReadOnly = True
        'DataGridViewTextBoxColumn107
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "AVANantein"
        Me.DataGridViewTextBoxColumn107.HeaderText = "AVANantein"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        Me.DataGridViewTextBoxColumn107.ReadOnly = True
        'DataGridViewTextBoxColumn108
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "PVANant"
        Me.DataGridViewTextBoxColumn108.HeaderText = "PVANant"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        Me.DataGridViewTextBoxColumn108.ReadOnly = True
        'DataGridViewTextBoxColumn109
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "PVANantlfd"
        Me.DataGridViewTextBoxColumn109.HeaderText = "PVANantlfd"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        Me.DataGridViewTextBoxColumn109.ReadOnly = True
        'DataGridViewTextBoxColumn110
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "PVANantein"
        Me.DataGridViewTextBoxColumn110.HeaderText = "PVANantein"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        Me.DataGridViewTextBoxColumn110.ReadOnly = True
        'DataGridViewTextBoxColumn111
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "KVAGant"
        Me.DataGridViewTextBoxColumn111.HeaderText = "KVAGant"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        Me.DataGridViewTextBoxColumn111.ReadOnly = True
        'DataGridViewTextBoxColumn112
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "KVAGantlfd"
        Me.DataGridViewTextBoxColumn112.HeaderText = "KVAGantlfd"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        Me.DataGridViewTextBoxColumn112.ReadOnly = True
        'DataGridViewTextBoxColumn113
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "KVAGantein"
        Me.DataGridViewTextBoxColumn113.HeaderText = "KVAGantein"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        Me.DataGridViewTextBoxColumn113.ReadOnly = True
        'DataGridViewTextBoxColumn114
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "RVAGant"
        Me.DataGridViewTextBoxColumn114.HeaderText = "RVAGant"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        Me.DataGridViewTextBoxColumn114.ReadOnly = True
        'DataGridViewTextBoxColumn115
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "RVAGantlfd"
        Me.DataGridViewTextBoxColumn115.HeaderText = "RVAGantlfd"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        Me.DataGridViewTextBoxColumn115.ReadOnly = True
        'DataGridViewTextBoxColumn116
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "RVAGantein"
        Me.DataGridViewTextBoxColumn116.HeaderText = "RVAGantein"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        Me.DataGridViewTextBoxColumn116.ReadOnly = True
        'DataGridViewTextBoxColumn117
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "AVAGant"
        Me.DataGridViewTextBoxColumn117.HeaderText = "AVAGant"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        Me.DataGridViewTextBoxColumn117.ReadOnly = True
        'DataGridViewTextBoxColumn118
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "AVAGantlfd"
        Me.DataGridViewTextBoxColumn118.HeaderText = "AVAGantlfd"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        Me.DataGridViewTextBoxColumn118.ReadOnly = True
        'DataGridViewTextBoxColumn119
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "AVAGantein"
        Me.DataGridViewTextBoxColumn119.HeaderText = "AVAGantein"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        Me.DataGridViewTextBoxColumn119.ReadOnly = True
        'DataGridViewTextBoxColumn120
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "PVAGant"
        Me.DataGridViewTextBoxColumn120.HeaderText = "PVAGant"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        Me.DataGridViewTextBoxColumn120.ReadOnly = True
        'DataGridViewTextBoxColumn121
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "PVAGantlfd"
        Me.DataGridViewTextBoxColumn121.HeaderText = "PVAGantlfd"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        Me.DataGridViewTextBoxColumn121.ReadOnly = True
        'DataGridViewTextBoxColumn122
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "PVAGantein"
        Me.DataGridViewTextBoxColumn122.HeaderText = "PVAGantein"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        Me.DataGridViewTextBoxColumn122.ReadOnly = True
        'KVANProzentDataGridViewTextBoxColumn
        Me.KVANProzentDataGridViewTextBoxColumn.DataPropertyName = "KVANProzent"
        Me.KVANProzentDataGridViewTextBoxColumn.HeaderText = "KVANProzent"
        Me.KVANProzentDataGridViewTextBoxColumn.Name = "KVANProzentDataGridViewTextBoxColumn"
        Me.KVANProzentDataGridViewTextBoxColumn.ReadOnly = True
        'KVAGProzentDataGridViewTextBoxColumn
        Me.KVAGProzentDataGridViewTextBoxColumn.DataPropertyName = "KVAGProzent"
        Me.KVAGProzentDataGridViewTextBoxColumn.HeaderText = "KVAGProzent"
        Me.KVAGProzentDataGridViewTextBoxColumn.Name = "KVAGProzentDataGridViewTextBoxColumn"
        Me.KVAGProzentDataGridViewTextBoxColumn.ReadOnly = True
        'RVANProzentDataGridViewTextBoxColumn
        Me.RVANProzentDataGridViewTextBoxColumn.DataPropertyName = "RVANProzent"
        Me.RVANProzentDataGridViewTextBoxColumn.HeaderText = "RVANProzent"
        Me.RVANProzentDataGridViewTextBoxColumn.Name = "RVANProzentDataGridViewTextBoxColumn"
        Me.RVANProzentDataGridViewTextBoxColumn.ReadOnly = True
        'RVAGProzentDataGridViewTextBoxColumn
        Me.RVAGProzentDataGridViewTextBoxColumn.DataPropertyName = "RVAGProzent"
        Me.RVAGProzentDataGridViewTextBoxColumn.HeaderText = "RVAGProzent"
        Me.RVAGProzentDataGridViewTextBoxColumn.Name = "RVAGProzentDataGridViewTextBoxColumn"
        Me.RVAGProzentDataGridViewTextBoxColumn.ReadOnly = True
        'AVANProzentDataGridViewTextBoxColumn
        Me.AVANProzentDataGridViewTextBoxColumn.DataPropertyName = "AVANProzent"
        Me.AVANProzentDataGridViewTextBoxColumn.HeaderText = "AVANProzent"
        Me.AVANProzentDataGridViewTextBoxColumn.Name = "AVANProzentDataGridViewTextBoxColumn"
        Me.AVANProzentDataGridViewTextBoxColumn.ReadOnly = True
        'AVAGProzentDataGridViewTextBoxColumn
        Me.AVAGProzentDataGridViewTextBoxColumn.DataPropertyName = "AVAGProzent"
        Me.AVAGProzentDataGridViewTextBoxColumn.HeaderText = "AVAGProzent"
        Me.AVAGProzentDataGridViewTextBoxColumn.Name = "AVAGProzentDataGridViewTextBoxColumn"
        Me.AVAGProzentDataGridViewTextBoxColumn.ReadOnly = True
        'PVANProzentDataGridViewTextBoxColumn
        Me.PVANProzentDataGridViewTextBoxColumn.DataPropertyName = "PVANProzent"
        Me.PVANProzentDataGridViewTextBoxColumn.HeaderText = "PVANProzent"
        Me.PVANProzentDataGridViewTextBoxColumn.Name = "PVANProzentDataGridViewTextBoxColumn"
        Me.PVANProzentDataGridViewTextBoxColumn.ReadOnly = True
        'PVAGProzentDataGridViewTextBoxColumn
        Me.PVAGProzentDataGridViewTextBoxColumn.DataPropertyName = "PVAGProzent"
        Me.PVAGProzentDataGridViewTextBoxColumn.HeaderText = "PVAGProzent"
        Me.PVAGProzentDataGridViewTextBoxColumn.Name = "PVAGProzentDataGridViewTextBoxColumn"
        Me.PVAGProzentDataGridViewTextBoxColumn.ReadOnly = True
        'InsolvProzentDataGridViewTextBoxColumn
        Me.InsolvProzentDataGridViewTextBoxColumn.DataPropertyName = "InsolvProzent"
        Me.InsolvProzentDataGridViewTextBoxColumn.HeaderText = "InsolvProzent"
        Me.InsolvProzentDataGridViewTextBoxColumn.Name = "InsolvProzentDataGridViewTextBoxColumn"
        Me.InsolvProzentDataGridViewTextBoxColumn.ReadOnly = True
        'U1ProzentDataGridViewTextBoxColumn
        Me.U1ProzentDataGridViewTextBoxColumn.DataPropertyName = "U1Prozent"
        Me.U1ProzentDataGridViewTextBoxColumn.HeaderText = "U1Prozent"
        Me.U1ProzentDataGridViewTextBoxColumn.Name = "U1ProzentDataGridViewTextBoxColumn"
        Me.U1ProzentDataGridViewTextBoxColumn.ReadOnly = True
        'U1BeitragDataGridViewTextBoxColumn
        Me.U1BeitragDataGridViewTextBoxColumn.DataPropertyName = "U1Beitrag"
        Me.U1BeitragDataGridViewTextBoxColumn.HeaderText = "U1Beitrag"
        Me.U1BeitragDataGridViewTextBoxColumn.Name = "U1BeitragDataGridViewTextBoxColumn"
        Me.U1BeitragDataGridViewTextBoxColumn.ReadOnly = True
        'U2ProzentDataGridViewTextBoxColumn
        Me.U2ProzentDataGridViewTextBoxColumn.DataPropertyName = "U2Prozent"
        Me.U2ProzentDataGridViewTextBoxColumn.HeaderText = "U2Prozent"
        Me.U2ProzentDataGridViewTextBoxColumn.Name = "U2ProzentDataGridViewTextBoxColumn"
        Me.U2ProzentDataGridViewTextBoxColumn.ReadOnly = True
        'U2BeitragDataGridViewTextBoxColumn
        Me.U2BeitragDataGridViewTextBoxColumn.DataPropertyName = "U2Beitrag"
        Me.U2BeitragDataGridViewTextBoxColumn.HeaderText = "U2Beitrag"
        Me.U2BeitragDataGridViewTextBoxColumn.Name = "U2BeitragDataGridViewTextBoxColumn"
        Me.U2BeitragDataGridViewTextBoxColumn.ReadOnly = True
        'GehaltJahrDataGridViewTextBoxColumn
        Me.GehaltJahrDataGridViewTextBoxColumn.DataPropertyName = "GehaltJahr"
        Me.GehaltJahrDataGridViewTextBoxColumn.HeaderText = "GehaltJahr"
        Me.GehaltJahrDataGridViewTextBoxColumn.Name = "GehaltJahrDataGridViewTextBoxColumn"
        Me.GehaltJahrDataGridViewTextBoxColumn.ReadOnly = True
        'EinmalbezugJahrDataGridViewTextBoxColumn
        Me.EinmalbezugJahrDataGridViewTextBoxColumn.DataPropertyName = "EinmalbezugJahr"
        Me.EinmalbezugJahrDataGridViewTextBoxColumn.HeaderText = "EinmalbezugJahr"
        Me.EinmalbezugJahrDataGridViewTextBoxColumn.Name = "EinmalbezugJahrDataGridViewTextBoxColumn"
        Me.EinmalbezugJahrDataGridViewTextBoxColumn.ReadOnly = True
        'NettolfdJahrDataGridViewTextBoxColumn
        Me.NettolfdJahrDataGridViewTextBoxColumn.DataPropertyName = "NettolfdJahr"
        Me.NettolfdJahrDataGridViewTextBoxColumn.HeaderText = "NettolfdJahr"
        Me.NettolfdJahrDataGridViewTextBoxColumn.Name = "NettolfdJahrDataGridViewTextBoxColumn"
        Me.NettolfdJahrDataGridViewTextBoxColumn.ReadOnly = True
        'NettoeinmalJahrDataGridViewTextBoxColumn
        Me.NettoeinmalJahrDataGridViewTextBoxColumn.DataPropertyName = "NettoeinmalJahr"
        Me.NettoeinmalJahrDataGridViewTextBoxColumn.HeaderText = "NettoeinmalJahr"
        Me.NettoeinmalJahrDataGridViewTextBoxColumn.Name = "NettoeinmalJahrDataGridViewTextBoxColumn"
        Me.NettoeinmalJahrDataGridViewTextBoxColumn.ReadOnly = True
        'LohnsteuerJahrDataGridViewTextBoxColumn
        Me.LohnsteuerJahrDataGridViewTextBoxColumn.DataPropertyName = "LohnsteuerJahr"
        Me.LohnsteuerJahrDataGridViewTextBoxColumn.HeaderText = "LohnsteuerJahr"
        Me.LohnsteuerJahrDataGridViewTextBoxColumn.Name = "LohnsteuerJahrDataGridViewTextBoxColumn"
        Me.LohnsteuerJahrDataGridViewTextBoxColumn.ReadOnly = True
        'SolizuschlagJahrDataGridViewTextBoxColumn
        Me.SolizuschlagJahrDataGridViewTextBoxColumn.DataPropertyName = "SolizuschlagJahr"
        Me.SolizuschlagJahrDataGridViewTextBoxColumn.HeaderText = "SolizuschlagJahr"
        Me.SolizuschlagJahrDataGridViewTextBoxColumn.Name = "SolizuschlagJahrDataGridViewTextBoxColumn"
        Me.SolizuschlagJahrDataGridViewTextBoxColumn.ReadOnly = True
        'KirchensteuerJahrDataGridViewTextBoxColumn
        Me.KirchensteuerJahrDataGridViewTextBoxColumn.DataPropertyName = "KirchensteuerJahr"
        Me.KirchensteuerJahrDataGridViewTextBoxColumn.HeaderText = "KirchensteuerJahr"
        Me.KirchensteuerJahrDataGridViewTextBoxColumn.Name = "KirchensteuerJahrDataGridViewTextBoxColumn"
        Me.KirchensteuerJahrDataGridViewTextBoxColumn.ReadOnly = True
        'SteuerbruttoJahrDataGridViewTextBoxColumn
        Me.SteuerbruttoJahrDataGridViewTextBoxColumn.DataPropertyName = "SteuerbruttoJahr"
        Me.SteuerbruttoJahrDataGridViewTextBoxColumn.HeaderText = "SteuerbruttoJahr"
        Me.SteuerbruttoJahrDataGridViewTextBoxColumn.Name = "SteuerbruttoJahrDataGridViewTextBoxColumn"
        Me.SteuerbruttoJahrDataGridViewTextBoxColumn.ReadOnly = True
        'KVBruttoJahrDataGridViewTextBoxColumn
        Me.KVBruttoJahrDataGridViewTextBoxColumn.DataPropertyName = "KVBruttoJahr"
        Me.KVBruttoJahrDataGridViewTextBoxColumn.HeaderText = "KVBruttoJahr"
        Me.KVBruttoJahrDataGridViewTextBoxColumn.Name = "KVBruttoJahrDataGridViewTextBoxColumn"
        Me.KVBruttoJahrDataGridViewTextBoxColumn.ReadOnly = True
        'RVBruttoJahrDataGridViewTextBoxColumn
        Me.RVBruttoJahrDataGridViewTextBoxColumn.DataPropertyName = "RVBruttoJahr"
        Me.RVBruttoJahrDataGridViewTextBoxColumn.HeaderText = "RVBruttoJahr"
        Me.RVBruttoJahrDataGridViewTextBoxColumn.Name = "RVBruttoJahrDataGridViewTextBoxColumn"
        Me.RVBruttoJahrDataGridViewTextBoxColumn.ReadOnly = True
        'AVBruttoJahrDataGridViewTextBoxColumn
        Me.AVBruttoJahrDataGridViewTextBoxColumn.DataPropertyName = "AVBruttoJahr"
        Me.AVBruttoJahrDataGridViewTextBoxColumn.HeaderText = "AVBruttoJahr"
        Me.AVBruttoJahrDataGridViewTextBoxColumn.Name = "AVBruttoJahrDataGridViewTextBoxColumn"
        Me.AVBruttoJahrDataGridViewTextBoxColumn.ReadOnly = True
        'PVBruttoJahrDataGridViewTextBoxColumn
        Me.PVBruttoJahrDataGridViewTextBoxColumn.DataPropertyName = "PVBruttoJahr"
        Me.PVBruttoJahrDataGridViewTextBoxColumn.HeaderText = "PVBruttoJahr"
        Me.PVBruttoJahrDataGridViewTextBoxColumn.Name = "PVBruttoJahrDataGridViewTextBoxColumn"
        Me.PVBruttoJahrDataGridViewTextBoxColumn.ReadOnly = True
        'KVANantJahrDataGridViewTextBoxColumn
        Me.KVANantJahrDataGridViewTextBoxColumn.DataPropertyName = "KVANantJahr"
        Me.KVANantJahrDataGridViewTextBoxColumn.HeaderText = "KVANantJahr"
        Me.KVANantJahrDataGridViewTextBoxColumn.Name = "KVANantJahrDataGridViewTextBoxColumn"
        Me.KVANantJahrDataGridViewTextBoxColumn.ReadOnly = True
        'RVANantJahrDataGridViewTextBoxColumn
        Me.RVANantJahrDataGridViewTextBoxColumn.DataPropertyName = "RVANantJahr"
        Me.RVANantJahrDataGridViewTextBoxColumn.HeaderText = "RVANantJahr"
        Me.RVANantJahrDataGridViewTextBoxColumn.Name = "RVANantJahrDataGridViewTextBoxColumn"
        Me.RVANantJahrDataGridViewTextBoxColumn.ReadOnly = True
        'AVANantJahrDataGridViewTextBoxColumn
        Me.AVANantJahrDataGridViewTextBoxColumn.DataPropertyName = "AVANantJahr"
        Me.AVANantJahrDataGridViewTextBoxColumn.HeaderText = "AVANantJahr"
        Me.AVANantJahrDataGridViewTextBoxColumn.Name = "AVANantJahrDataGridViewTextBoxColumn"
        Me.AVANantJahrDataGridViewTextBoxColumn.ReadOnly = True
        'PVANantJahrDataGridViewTextBoxColumn
        Me.PVANantJahrDataGridViewTextBoxColumn.DataPropertyName = "PVANantJahr"
        Me.PVANantJahrDataGridViewTextBoxColumn.HeaderText = "PVANantJahr"
        Me.PVANantJahrDataGridViewTextBoxColumn.Name = "PVANantJahrDataGridViewTextBoxColumn"
        Me.PVANantJahrDataGridViewTextBoxColumn.ReadOnly = True
        'PausteuerANJahrDataGridViewTextBoxColumn
        Me.PausteuerANJahrDataGridViewTextBoxColumn.DataPropertyName = "PausteuerANJahr"
        Me.PausteuerANJahrDataGridViewTextBoxColumn.HeaderText = "PausteuerANJahr"
        Me.PausteuerANJahrDataGridViewTextBoxColumn.Name = "PausteuerANJahrDataGridViewTextBoxColumn"
        Me.PausteuerANJahrDataGridViewTextBoxColumn.ReadOnly = True
        'BasisPrivateKVDataGridViewTextBoxColumn
        Me.BasisPrivateKVDataGridViewTextBoxColumn.DataPropertyName = "BasisPrivateKV"
        Me.BasisPrivateKVDataGridViewTextBoxColumn.HeaderText = "BasisPrivateKV"
        Me.BasisPrivateKVDataGridViewTextBoxColumn.Name = "BasisPrivateKVDataGridViewTextBoxColumn"
        Me.BasisPrivateKVDataGridViewTextBoxColumn.ReadOnly = True
        'BasisPrivatePVDataGridViewTextBoxColumn
        Me.BasisPrivatePVDataGridViewTextBoxColumn.DataPropertyName = "BasisPrivatePV"
        Me.BasisPrivatePVDataGridViewTextBoxColumn.HeaderText = "BasisPrivatePV"
        Me.BasisPrivatePVDataGridViewTextBoxColumn.Name = "BasisPrivatePVDataGridViewTextBoxColumn"
        Me.BasisPrivatePVDataGridViewTextBoxColumn.ReadOnly = True
        'KrankenkasseDataGridViewTextBoxColumn
        Me.KrankenkasseDataGridViewTextBoxColumn.DataPropertyName = "Krankenkasse"
        Me.KrankenkasseDataGridViewTextBoxColumn.HeaderText = "Krankenkasse"
        Me.KrankenkasseDataGridViewTextBoxColumn.Name = "KrankenkasseDataGridViewTextBoxColumn"
        Me.KrankenkasseDataGridViewTextBoxColumn.ReadOnly = True
        'PersNummerDataGridViewTextBoxColumn1
        Me.PersNummerDataGridViewTextBoxColumn1.DataPropertyName = "PersNummer"
        Me.PersNummerDataGridViewTextBoxColumn1.HeaderText = "PersNummer"
        Me.PersNummerDataGridViewTextBoxColumn1.Name = "PersNummerDataGridViewTextBoxColumn1"
        Me.PersNummerDataGridViewTextBoxColumn1.ReadOnly = True
        Me.PersNummerDataGridViewTextBoxColumn1.Width = 60
        'VornameDataGridViewTextBoxColumn1
        Me.VornameDataGridViewTextBoxColumn1.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn1.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn1.Name = "VornameDataGridViewTextBoxColumn1"
        Me.VornameDataGridViewTextBoxColumn1.ReadOnly = True
        'NachnameDataGridViewTextBoxColumn1
        Me.NachnameDataGridViewTextBoxColumn1.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn1.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn1.Name = "NachnameDataGridViewTextBoxColumn1"
    End Sub

End Class
