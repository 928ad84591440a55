Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle117 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle118 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle119 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle120 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle128 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle129 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle130 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle131 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle134 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle136 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle137 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle138 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle139 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle140 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle143 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle144 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle145 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle146 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle147 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle148 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle151 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle152 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle153 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle154 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle155 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle156 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle157 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle158 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle159 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle160 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle161 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle162 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle163 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle164 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle165 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle166 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle167 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle168 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle169 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle170 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle171 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle172 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle173 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle174 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle175 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle176 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle177 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle178 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle179 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle180 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle181 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle182 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle183 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle184 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle185 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.NettoeinmalDataGridViewTextBoxColumn.Name = "NettoeinmalDataGridViewTextBoxColumn"
        Me.NettoeinmalDataGridViewTextBoxColumn.ReadOnly = True
        Me.NettoeinmalDataGridViewTextBoxColumn.Width = 85
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "VWLAG"
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle104.Format = "n2"
        Me.DataGridViewTextBoxColumn79.DefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridViewTextBoxColumn79.HeaderText = "VWL-AG"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        Me.DataGridViewTextBoxColumn79.ReadOnly = True
        Me.DataGridViewTextBoxColumn79.Width = 85
        '
        'VersorgungsbezugDataGridViewTextBoxColumn
        '
        Me.VersorgungsbezugDataGridViewTextBoxColumn.DataPropertyName = "Versorgungsbezug"
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle105.Format = "N2"
        DataGridViewCellStyle105.NullValue = Nothing
        Me.VersorgungsbezugDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle105
        Me.VersorgungsbezugDataGridViewTextBoxColumn.HeaderText = "Vers. bezug"
        Me.VersorgungsbezugDataGridViewTextBoxColumn.Name = "VersorgungsbezugDataGridViewTextBoxColumn"
        Me.VersorgungsbezugDataGridViewTextBoxColumn.ReadOnly = True
        Me.VersorgungsbezugDataGridViewTextBoxColumn.Width = 85
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "SVBruttoVB"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle106.Format = "n2"
        Me.DataGridViewTextBoxColumn80.DefaultCellStyle = DataGridViewCellStyle106
        Me.DataGridViewTextBoxColumn80.HeaderText = "SV-Brutto VB"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        Me.DataGridViewTextBoxColumn80.ReadOnly = True
        Me.DataGridViewTextBoxColumn80.Width = 85
        '
        'ErstbezugsjahrDataGridViewTextBoxColumn
        '
        Me.ErstbezugsjahrDataGridViewTextBoxColumn.DataPropertyName = "Erstbezugsjahr"
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle107.Format = "N2"
        DataGridViewCellStyle107.NullValue = Nothing
        Me.ErstbezugsjahrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle107
        Me.ErstbezugsjahrDataGridViewTextBoxColumn.HeaderText = "Erstbez. Jahr"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn.Name = "ErstbezugsjahrDataGridViewTextBoxColumn"
        Me.ErstbezugsjahrDataGridViewTextBoxColumn.ReadOnly = True
        Me.ErstbezugsjahrDataGridViewTextBoxColumn.Width = 56
        '
        'VbezerstjahrDataGridViewTextBoxColumn
        '
        Me.VbezerstjahrDataGridViewTextBoxColumn.DataPropertyName = "Vbezerstjahr"
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle108.Format = "N2"
        DataGridViewCellStyle108.NullValue = Nothing
        Me.VbezerstjahrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle108
        Me.VbezerstjahrDataGridViewTextBoxColumn.HeaderText = "Vb Erstjahr"
        Me.VbezerstjahrDataGridViewTextBoxColumn.Name = "VbezerstjahrDataGridViewTextBoxColumn"
        Me.VbezerstjahrDataGridViewTextBoxColumn.ReadOnly = True
        Me.VbezerstjahrDataGridViewTextBoxColumn.Width = 85
        '
        'SonsterstjahrDataGridViewTextBoxColumn
        '
        Me.SonsterstjahrDataGridViewTextBoxColumn.DataPropertyName = "Sonsterstjahr"
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle109.Format = "N2"
        DataGridViewCellStyle109.NullValue = Nothing
        Me.SonsterstjahrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle109
        Me.SonsterstjahrDataGridViewTextBoxColumn.HeaderText = "SonstVB Erstjahr"
        Me.SonsterstjahrDataGridViewTextBoxColumn.Name = "SonsterstjahrDataGridViewTextBoxColumn"
        Me.SonsterstjahrDataGridViewTextBoxColumn.ReadOnly = True
        Me.SonsterstjahrDataGridViewTextBoxColumn.Width = 85
        '
        'SterbegeldDataGridViewTextBoxColumn
        '
        Me.SterbegeldDataGridViewTextBoxColumn.DataPropertyName = "Sterbegeld"
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle110.Format = "N2"
        DataGridViewCellStyle110.NullValue = Nothing
        Me.SterbegeldDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle110
        Me.SterbegeldDataGridViewTextBoxColumn.HeaderText = "Sterbegeld"
        Me.SterbegeldDataGridViewTextBoxColumn.Name = "SterbegeldDataGridViewTextBoxColumn"
        Me.SterbegeldDataGridViewTextBoxColumn.ReadOnly = True
        Me.SterbegeldDataGridViewTextBoxColumn.Width = 85
        '
        'SonstVBDataGridViewTextBoxColumn
        '
        Me.SonstVBDataGridViewTextBoxColumn.DataPropertyName = "SonstVB"
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle111.Format = "N2"
        DataGridViewCellStyle111.NullValue = Nothing
        Me.SonstVBDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle111
        Me.SonstVBDataGridViewTextBoxColumn.HeaderText = "Sonstige VB"
        Me.SonstVBDataGridViewTextBoxColumn.Name = "SonstVBDataGridViewTextBoxColumn"
        Me.SonstVBDataGridViewTextBoxColumn.ReadOnly = True
        Me.SonstVBDataGridViewTextBoxColumn.Width = 85
        '
        'AbfindungVBDataGridViewTextBoxColumn
        '
        Me.AbfindungVBDataGridViewTextBoxColumn.DataPropertyName = "AbfindungVB"
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle112.Format = "N2"
        DataGridViewCellStyle112.NullValue = Nothing
        Me.AbfindungVBDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle112
        Me.AbfindungVBDataGridViewTextBoxColumn.HeaderText = "Abfindung VB"
        Me.AbfindungVBDataGridViewTextBoxColumn.Name = "AbfindungVBDataGridViewTextBoxColumn"
        Me.AbfindungVBDataGridViewTextBoxColumn.ReadOnly = True
        Me.AbfindungVBDataGridViewTextBoxColumn.Width = 85
        '
        'JubiläumVBDataGridViewTextBoxColumn
        '
        Me.JubiläumVBDataGridViewTextBoxColumn.DataPropertyName = "JubiläumVB"
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle113.Format = "N2"
        DataGridViewCellStyle113.NullValue = Nothing
        Me.JubiläumVBDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle113
        Me.JubiläumVBDataGridViewTextBoxColumn.HeaderText = "Jubiläum VB"
        Me.JubiläumVBDataGridViewTextBoxColumn.Name = "JubiläumVBDataGridViewTextBoxColumn"
        Me.JubiläumVBDataGridViewTextBoxColumn.ReadOnly = True
        Me.JubiläumVBDataGridViewTextBoxColumn.Width = 85
        '
        'SteuerbruttoDataGridViewTextBoxColumn
        '
        Me.SteuerbruttoDataGridViewTextBoxColumn.DataPropertyName = "Steuerbrutto"
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle114.Format = "N2"
        DataGridViewCellStyle114.NullValue = Nothing
        Me.SteuerbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle114
        Me.SteuerbruttoDataGridViewTextBoxColumn.HeaderText = "Steuerbrutto"
        Me.SteuerbruttoDataGridViewTextBoxColumn.Name = "SteuerbruttoDataGridViewTextBoxColumn"
        Me.SteuerbruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuerbruttoDataGridViewTextBoxColumn.Width = 85
        '
        'SteuerbruttoLfdDataGridViewTextBoxColumn
        '
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn.DataPropertyName = "SteuerbruttoLfd"
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle115.Format = "N2"
        DataGridViewCellStyle115.NullValue = Nothing
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle115
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn.HeaderText = "Steuerbrutto Lfd"
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn.Name = "SteuerbruttoLfdDataGridViewTextBoxColumn"
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuerbruttoLfdDataGridViewTextBoxColumn.Width = 85
        '
        'SteuerbruttoEinDataGridViewTextBoxColumn
        '
        Me.SteuerbruttoEinDataGridViewTextBoxColumn.DataPropertyName = "SteuerbruttoEin"
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle116.Format = "N2"
        DataGridViewCellStyle116.NullValue = Nothing
        Me.SteuerbruttoEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle116
        Me.SteuerbruttoEinDataGridViewTextBoxColumn.HeaderText = "Steuerbrutto Einmal"
        Me.SteuerbruttoEinDataGridViewTextBoxColumn.Name = "SteuerbruttoEinDataGridViewTextBoxColumn"
        Me.SteuerbruttoEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuerbruttoEinDataGridViewTextBoxColumn.Width = 85
        '
        'SteuerbruttoMehrDataGridViewTextBoxColumn
        '
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn.DataPropertyName = "SteuerbruttoMehr"
        DataGridViewCellStyle117.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle117.Format = "N2"
        DataGridViewCellStyle117.NullValue = Nothing
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle117
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn.HeaderText = "Steuerbrutto Mehrjahr"
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn.Name = "SteuerbruttoMehrDataGridViewTextBoxColumn"
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn.ReadOnly = True
        Me.SteuerbruttoMehrDataGridViewTextBoxColumn.Width = 85
        '
        'VersorgungsbruttoDataGridViewTextBoxColumn
        '
        Me.VersorgungsbruttoDataGridViewTextBoxColumn.DataPropertyName = "Versorgungsbrutto"
        DataGridViewCellStyle118.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle118.Format = "N2"
        DataGridViewCellStyle118.NullValue = Nothing
        Me.VersorgungsbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle118
        Me.VersorgungsbruttoDataGridViewTextBoxColumn.HeaderText = "Versorgungs Brutto"
        Me.VersorgungsbruttoDataGridViewTextBoxColumn.Name = "VersorgungsbruttoDataGridViewTextBoxColumn"
        Me.VersorgungsbruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.VersorgungsbruttoDataGridViewTextBoxColumn.Width = 85
        '
        'VersorgungsbruttoLfdDataGridViewTextBoxColumn
        '
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn.DataPropertyName = "VersorgungsbruttoLfd"
        DataGridViewCellStyle119.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle119.Format = "N2"
        DataGridViewCellStyle119.NullValue = Nothing
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle119
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn.HeaderText = "Versorgungs Brutto Lfd"
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn.Name = "VersorgungsbruttoLfdDataGridViewTextBoxColumn"
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.VersorgungsbruttoLfdDataGridViewTextBoxColumn.Width = 85
        '
        'VersorgungsbruttoEinDataGridViewTextBoxColumn
        '
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn.DataPropertyName = "VersorgungsbruttoEin"
        DataGridViewCellStyle120.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle120.Format = "N2"
        DataGridViewCellStyle120.NullValue = Nothing
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle120
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn.HeaderText = "Vers.Brutto Einmal"
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn.Name = "VersorgungsbruttoEinDataGridViewTextBoxColumn"
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.VersorgungsbruttoEinDataGridViewTextBoxColumn.Width = 85
        '
        'VersorgungsbruttoMehrDataGridViewTextBoxColumn
        '
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn.DataPropertyName = "VersorgungsbruttoMehr"
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle121.Format = "N2"
        DataGridViewCellStyle121.NullValue = Nothing
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle121
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn.HeaderText = "Vers.Brutto Mehrjahr"
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn.Name = "VersorgungsbruttoMehrDataGridViewTextBoxColumn"
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn.ReadOnly = True
        Me.VersorgungsbruttoMehrDataGridViewTextBoxColumn.Width = 85
        '
        'KVBruttoDataGridViewTextBoxColumn
        '
        Me.KVBruttoDataGridViewTextBoxColumn.DataPropertyName = "KVBrutto"
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle122.Format = "N2"
        DataGridViewCellStyle122.NullValue = Nothing
        Me.KVBruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle122
        Me.KVBruttoDataGridViewTextBoxColumn.HeaderText = "KV-Brutto"
        Me.KVBruttoDataGridViewTextBoxColumn.Name = "KVBruttoDataGridViewTextBoxColumn"
        Me.KVBruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.KVBruttoDataGridViewTextBoxColumn.Width = 85
        '
        'KVBruttolfd
        '
        Me.KVBruttolfd.DataPropertyName = "KVBruttolfd"
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle123.Format = "n2"
        Me.KVBruttolfd.DefaultCellStyle = DataGridViewCellStyle123
        Me.KVBruttolfd.HeaderText = "KV-Brutto Lfd"
        Me.KVBruttolfd.Name = "KVBruttolfd"
        Me.KVBruttolfd.ReadOnly = True
        Me.KVBruttolfd.Width = 85
        '
        'KVBruttoein
        '
        Me.KVBruttoein.DataPropertyName = "KVBruttoein"
        DataGridViewCellStyle124.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle124.Format = "n2"
        Me.KVBruttoein.DefaultCellStyle = DataGridViewCellStyle124
        Me.KVBruttoein.HeaderText = "KV-Brutto Einmal"
        Me.KVBruttoein.Name = "KVBruttoein"
        Me.KVBruttoein.ReadOnly = True
        Me.KVBruttoein.Width = 85
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "KVANProzent"
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle125.Format = "N2"
        DataGridViewCellStyle125.NullValue = Nothing
        Me.DataGridViewTextBoxColumn81.DefaultCellStyle = DataGridViewCellStyle125
        Me.DataGridViewTextBoxColumn81.HeaderText = "KV-AN Prozent"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        Me.DataGridViewTextBoxColumn81.ReadOnly = True
        Me.DataGridViewTextBoxColumn81.Width = 85
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "KVAGProzent"
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle126.Format = "N2"
        DataGridViewCellStyle126.NullValue = Nothing
        Me.DataGridViewTextBoxColumn82.DefaultCellStyle = DataGridViewCellStyle126
        Me.DataGridViewTextBoxColumn82.HeaderText = "KV-AG Prozent"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        Me.DataGridViewTextBoxColumn82.ReadOnly = True
        Me.DataGridViewTextBoxColumn82.Width = 85
        '
        'RVBruttoDataGridViewTextBoxColumn
        '
        Me.RVBruttoDataGridViewTextBoxColumn.DataPropertyName = "RVBrutto"
        DataGridViewCellStyle127.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle127.Format = "N2"
        DataGridViewCellStyle127.NullValue = Nothing
        Me.RVBruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle127
        Me.RVBruttoDataGridViewTextBoxColumn.HeaderText = "RV-Brutto"
        Me.RVBruttoDataGridViewTextBoxColumn.Name = "RVBruttoDataGridViewTextBoxColumn"
        Me.RVBruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.RVBruttoDataGridViewTextBoxColumn.Width = 85
        '
        'RVBruttolfd
        '
        Me.RVBruttolfd.DataPropertyName = "RVBruttolfd"
        DataGridViewCellStyle128.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle128.Format = "n2"
        Me.RVBruttolfd.DefaultCellStyle = DataGridViewCellStyle128
        Me.RVBruttolfd.HeaderText = "RV-Brutto Lfd"
        Me.RVBruttolfd.Name = "RVBruttolfd"
        Me.RVBruttolfd.ReadOnly = True
        Me.RVBruttolfd.Width = 85
        '
        'RVBruttoein
        '
        Me.RVBruttoein.DataPropertyName = "RVBruttoein"
        DataGridViewCellStyle129.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle129.Format = "n2"
        Me.RVBruttoein.DefaultCellStyle = DataGridViewCellStyle129
        Me.RVBruttoein.HeaderText = "RV-Brutto Einmal"
        Me.RVBruttoein.Name = "RVBruttoein"
        Me.RVBruttoein.ReadOnly = True
        Me.RVBruttoein.Width = 85
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "RVANProzent"
        DataGridViewCellStyle130.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle130.Format = "N2"
        DataGridViewCellStyle130.NullValue = Nothing
        Me.DataGridViewTextBoxColumn83.DefaultCellStyle = DataGridViewCellStyle130
        Me.DataGridViewTextBoxColumn83.HeaderText = "RV-AN Prozent"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        Me.DataGridViewTextBoxColumn83.ReadOnly = True
        Me.DataGridViewTextBoxColumn83.Width = 85
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "RVAGProzent"
        DataGridViewCellStyle131.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle131.Format = "N2"
        DataGridViewCellStyle131.NullValue = Nothing
        Me.DataGridViewTextBoxColumn84.DefaultCellStyle = DataGridViewCellStyle131
        Me.DataGridViewTextBoxColumn84.HeaderText = "RV-AG Prozent"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        Me.DataGridViewTextBoxColumn84.ReadOnly = True
        Me.DataGridViewTextBoxColumn84.Width = 85
        '
        'AVBruttoDataGridViewTextBoxColumn
        '
        Me.AVBruttoDataGridViewTextBoxColumn.DataPropertyName = "AVBrutto"
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle132.Format = "N2"
        DataGridViewCellStyle132.NullValue = Nothing
        Me.AVBruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle132
        Me.AVBruttoDataGridViewTextBoxColumn.HeaderText = "AV-Brutto"
        Me.AVBruttoDataGridViewTextBoxColumn.Name = "AVBruttoDataGridViewTextBoxColumn"
        Me.AVBruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.AVBruttoDataGridViewTextBoxColumn.Width = 85
        '
        'AVBruttolfd
        '
        Me.AVBruttolfd.DataPropertyName = "AVBruttolfd"
        DataGridViewCellStyle133.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle133.Format = "n2"
        Me.AVBruttolfd.DefaultCellStyle = DataGridViewCellStyle133
        Me.AVBruttolfd.HeaderText = "AV-Brutto Lfd"
        Me.AVBruttolfd.Name = "AVBruttolfd"
        Me.AVBruttolfd.ReadOnly = True
        Me.AVBruttolfd.Width = 85
        '
        'AVBruttoein
        '
        Me.AVBruttoein.DataPropertyName = "AVBruttoein"
        DataGridViewCellStyle134.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle134.Format = "n2"
        Me.AVBruttoein.DefaultCellStyle = DataGridViewCellStyle134
        Me.AVBruttoein.HeaderText = "AV-Brutto Einmal"
        Me.AVBruttoein.Name = "AVBruttoein"
        Me.AVBruttoein.ReadOnly = True
        Me.AVBruttoein.Width = 85
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "AVANProzent"
        DataGridViewCellStyle135.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle135.Format = "N2"
        DataGridViewCellStyle135.NullValue = Nothing
        Me.DataGridViewTextBoxColumn85.DefaultCellStyle = DataGridViewCellStyle135
        Me.DataGridViewTextBoxColumn85.HeaderText = "AV-AN Prozent"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        Me.DataGridViewTextBoxColumn85.ReadOnly = True
        Me.DataGridViewTextBoxColumn85.Width = 85
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "AVAGProzent"
        DataGridViewCellStyle136.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle136.Format = "N2"
        DataGridViewCellStyle136.NullValue = Nothing
        Me.DataGridViewTextBoxColumn86.DefaultCellStyle = DataGridViewCellStyle136
        Me.DataGridViewTextBoxColumn86.HeaderText = "AV-AG Prozent"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        Me.DataGridViewTextBoxColumn86.ReadOnly = True
        Me.DataGridViewTextBoxColumn86.Width = 85
        '
        'PVBruttoDataGridViewTextBoxColumn
        '
        Me.PVBruttoDataGridViewTextBoxColumn.DataPropertyName = "PVBrutto"
        DataGridViewCellStyle137.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle137.Format = "N2"
        DataGridViewCellStyle137.NullValue = Nothing
        Me.PVBruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle137
        Me.PVBruttoDataGridViewTextBoxColumn.HeaderText = "PV-Brutto"
        Me.PVBruttoDataGridViewTextBoxColumn.Name = "PVBruttoDataGridViewTextBoxColumn"
        Me.PVBruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PVBruttoDataGridViewTextBoxColumn.Width = 85
        '
        'PVBruttolfd
        '
        Me.PVBruttolfd.DataPropertyName = "PVBruttolfd"
        DataGridViewCellStyle138.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle138.Format = "n2"
        Me.PVBruttolfd.DefaultCellStyle = DataGridViewCellStyle138
        Me.PVBruttolfd.HeaderText = "PV-Brutto Lfd"
        Me.PVBruttolfd.Name = "PVBruttolfd"
        Me.PVBruttolfd.ReadOnly = True
        Me.PVBruttolfd.Width = 85
        '
        'PVBruttoein
        '
        Me.PVBruttoein.DataPropertyName = "PVBruttoein"
        DataGridViewCellStyle139.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle139.Format = "n2"
        Me.PVBruttoein.DefaultCellStyle = DataGridViewCellStyle139
        Me.PVBruttoein.HeaderText = "PV-Brutto Einmal"
        Me.PVBruttoein.Name = "PVBruttoein"
        Me.PVBruttoein.ReadOnly = True
        Me.PVBruttoein.Width = 85
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "PVANProzent"
        DataGridViewCellStyle140.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle140.Format = "N3"
        DataGridViewCellStyle140.NullValue = Nothing
        Me.DataGridViewTextBoxColumn87.DefaultCellStyle = DataGridViewCellStyle140
        Me.DataGridViewTextBoxColumn87.HeaderText = "PV-AN Prozent"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        Me.DataGridViewTextBoxColumn87.ReadOnly = True
        Me.DataGridViewTextBoxColumn87.Width = 85
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "PVAGProzent"
        DataGridViewCellStyle141.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle141.Format = "N3"
        DataGridViewCellStyle141.NullValue = Nothing
        Me.DataGridViewTextBoxColumn88.DefaultCellStyle = DataGridViewCellStyle141
        Me.DataGridViewTextBoxColumn88.HeaderText = "PV-AG Prozent"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        Me.DataGridViewTextBoxColumn88.ReadOnly = True
        Me.DataGridViewTextBoxColumn88.Width = 85
        '
        'KVGleitbruttoDataGridViewTextBoxColumn
        '
        Me.KVGleitbruttoDataGridViewTextBoxColumn.DataPropertyName = "KVGleitbrutto"
        DataGridViewCellStyle142.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle142.Format = "N2"
        DataGridViewCellStyle142.NullValue = Nothing
        Me.KVGleitbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle142
        Me.KVGleitbruttoDataGridViewTextBoxColumn.HeaderText = "KV Gleitbrutto"
        Me.KVGleitbruttoDataGridViewTextBoxColumn.Name = "KVGleitbruttoDataGridViewTextBoxColumn"
        Me.KVGleitbruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.KVGleitbruttoDataGridViewTextBoxColumn.Width = 85
        '
        'RVGleitbruttoDataGridViewTextBoxColumn
        '
        Me.RVGleitbruttoDataGridViewTextBoxColumn.DataPropertyName = "RVGleitbrutto"
        DataGridViewCellStyle143.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle143.Format = "N2"
        DataGridViewCellStyle143.NullValue = Nothing
        Me.RVGleitbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle143
        Me.RVGleitbruttoDataGridViewTextBoxColumn.HeaderText = "RV Gleitbrutto"
        Me.RVGleitbruttoDataGridViewTextBoxColumn.Name = "RVGleitbruttoDataGridViewTextBoxColumn"
        Me.RVGleitbruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.RVGleitbruttoDataGridViewTextBoxColumn.Width = 85
        '
        'AVGleitbruttoDataGridViewTextBoxColumn
        '
        Me.AVGleitbruttoDataGridViewTextBoxColumn.DataPropertyName = "AVGleitbrutto"
        DataGridViewCellStyle144.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle144.Format = "N2"
        DataGridViewCellStyle144.NullValue = Nothing
        Me.AVGleitbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle144
        Me.AVGleitbruttoDataGridViewTextBoxColumn.HeaderText = "AV Gleitbrutto"
        Me.AVGleitbruttoDataGridViewTextBoxColumn.Name = "AVGleitbruttoDataGridViewTextBoxColumn"
        Me.AVGleitbruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.AVGleitbruttoDataGridViewTextBoxColumn.Width = 85
        '
        'PVGleitbruttoDataGridViewTextBoxColumn
        '
        Me.PVGleitbruttoDataGridViewTextBoxColumn.DataPropertyName = "PVGleitbrutto"
        DataGridViewCellStyle145.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle145.Format = "N2"
        DataGridViewCellStyle145.NullValue = Nothing
        Me.PVGleitbruttoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle145
        Me.PVGleitbruttoDataGridViewTextBoxColumn.HeaderText = "PV Gleitbrutto"
        Me.PVGleitbruttoDataGridViewTextBoxColumn.Name = "PVGleitbruttoDataGridViewTextBoxColumn"
        Me.PVGleitbruttoDataGridViewTextBoxColumn.ReadOnly = True
        Me.PVGleitbruttoDataGridViewTextBoxColumn.Width = 85
        '
        'NettobruttoLfdDataGridViewTextBoxColumn
        '
        Me.NettobruttoLfdDataGridViewTextBoxColumn.DataPropertyName = "NettobruttoLfd"
        DataGridViewCellStyle146.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle146.Format = "N2"
        DataGridViewCellStyle146.NullValue = Nothing
        Me.NettobruttoLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle146
        Me.NettobruttoLfdDataGridViewTextBoxColumn.HeaderText = "Nettobrutto Lfd"
        Me.NettobruttoLfdDataGridViewTextBoxColumn.Name = "NettobruttoLfdDataGridViewTextBoxColumn"
        Me.NettobruttoLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.NettobruttoLfdDataGridViewTextBoxColumn.Width = 85
        '
        'NettobruttoEinDataGridViewTextBoxColumn
        '
        Me.NettobruttoEinDataGridViewTextBoxColumn.DataPropertyName = "NettobruttoEin"
        DataGridViewCellStyle147.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle147.Format = "N2"
        DataGridViewCellStyle147.NullValue = Nothing
        Me.NettobruttoEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle147
        Me.NettobruttoEinDataGridViewTextBoxColumn.HeaderText = "Nettobrutto Einmal"
        Me.NettobruttoEinDataGridViewTextBoxColumn.Name = "NettobruttoEinDataGridViewTextBoxColumn"
        Me.NettobruttoEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.NettobruttoEinDataGridViewTextBoxColumn.Width = 85
        '
        'LohnsteuerDataGridViewTextBoxColumn
        '
        Me.LohnsteuerDataGridViewTextBoxColumn.DataPropertyName = "Lohnsteuer"
        DataGridViewCellStyle148.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle148.Format = "N2"
        DataGridViewCellStyle148.NullValue = Nothing
        Me.LohnsteuerDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle148
        Me.LohnsteuerDataGridViewTextBoxColumn.HeaderText = "Lohnsteuer"
        Me.LohnsteuerDataGridViewTextBoxColumn.Name = "LohnsteuerDataGridViewTextBoxColumn"
        Me.LohnsteuerDataGridViewTextBoxColumn.ReadOnly = True
        Me.LohnsteuerDataGridViewTextBoxColumn.Width = 85
        '
        'LohnsteuerLfdDataGridViewTextBoxColumn
        '
        Me.LohnsteuerLfdDataGridViewTextBoxColumn.DataPropertyName = "LohnsteuerLfd"
        DataGridViewCellStyle149.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle149.Format = "N2"
        DataGridViewCellStyle149.NullValue = Nothing
        Me.LohnsteuerLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle149
        Me.LohnsteuerLfdDataGridViewTextBoxColumn.HeaderText = "Lohnsteuer Lfd"
        Me.LohnsteuerLfdDataGridViewTextBoxColumn.Name = "LohnsteuerLfdDataGridViewTextBoxColumn"
        Me.LohnsteuerLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.LohnsteuerLfdDataGridViewTextBoxColumn.Width = 85
        '
        'LohnsteuerEinDataGridViewTextBoxColumn
        '
        Me.LohnsteuerEinDataGridViewTextBoxColumn.DataPropertyName = "LohnsteuerEin"
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle150.Format = "N2"
        DataGridViewCellStyle150.NullValue = Nothing
        Me.LohnsteuerEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle150
        Me.LohnsteuerEinDataGridViewTextBoxColumn.HeaderText = "Lohnsteuer Einmal"
        Me.LohnsteuerEinDataGridViewTextBoxColumn.Name = "LohnsteuerEinDataGridViewTextBoxColumn"
        Me.LohnsteuerEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.LohnsteuerEinDataGridViewTextBoxColumn.Width = 85
        '
        'LohnsteuerMehrDataGridViewTextBoxColumn
        '
        Me.LohnsteuerMehrDataGridViewTextBoxColumn.DataPropertyName = "LohnsteuerMehr"
        DataGridViewCellStyle151.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle151.Format = "N2"
        DataGridViewCellStyle151.NullValue = Nothing
        Me.LohnsteuerMehrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle151
        Me.LohnsteuerMehrDataGridViewTextBoxColumn.HeaderText = "Lohnsteuer Mehrjahr"
        Me.LohnsteuerMehrDataGridViewTextBoxColumn.Name = "LohnsteuerMehrDataGridViewTextBoxColumn"
        Me.LohnsteuerMehrDataGridViewTextBoxColumn.ReadOnly = True
        Me.LohnsteuerMehrDataGridViewTextBoxColumn.Width = 85
        '
        'KirchensteuerGesDataGridViewTextBoxColumn
        '
        Me.KirchensteuerGesDataGridViewTextBoxColumn.DataPropertyName = "KirchensteuerGes"
        DataGridViewCellStyle152.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle152.Format = "N2"
        DataGridViewCellStyle152.NullValue = Nothing
        Me.KirchensteuerGesDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle152
        Me.KirchensteuerGesDataGridViewTextBoxColumn.HeaderText = "Kirch.steuer"
        Me.KirchensteuerGesDataGridViewTextBoxColumn.Name = "KirchensteuerGesDataGridViewTextBoxColumn"
        Me.KirchensteuerGesDataGridViewTextBoxColumn.ReadOnly = True
        Me.KirchensteuerGesDataGridViewTextBoxColumn.Width = 85
        '
        'KirchensteuerLfdDataGridViewTextBoxColumn
        '
        Me.KirchensteuerLfdDataGridViewTextBoxColumn.DataPropertyName = "KirchensteuerLfd"
        DataGridViewCellStyle153.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle153.Format = "N2"
        DataGridViewCellStyle153.NullValue = Nothing
        Me.KirchensteuerLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle153
        Me.KirchensteuerLfdDataGridViewTextBoxColumn.HeaderText = "Kirch.steuer Lfd"
        Me.KirchensteuerLfdDataGridViewTextBoxColumn.Name = "KirchensteuerLfdDataGridViewTextBoxColumn"
        Me.KirchensteuerLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.KirchensteuerLfdDataGridViewTextBoxColumn.Width = 85
        '
        'KirchensteuerEinDataGridViewTextBoxColumn
        '
        Me.KirchensteuerEinDataGridViewTextBoxColumn.DataPropertyName = "KirchensteuerEin"
        DataGridViewCellStyle154.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle154.Format = "N2"
        DataGridViewCellStyle154.NullValue = Nothing
        Me.KirchensteuerEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle154
        Me.KirchensteuerEinDataGridViewTextBoxColumn.HeaderText = "Kirch.steuer Einmal"
        Me.KirchensteuerEinDataGridViewTextBoxColumn.Name = "KirchensteuerEinDataGridViewTextBoxColumn"
        Me.KirchensteuerEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.KirchensteuerEinDataGridViewTextBoxColumn.Width = 85
        '
        'KirchensteuerMehrDataGridViewTextBoxColumn
        '
        Me.KirchensteuerMehrDataGridViewTextBoxColumn.DataPropertyName = "KirchensteuerMehr"
        DataGridViewCellStyle155.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle155.Format = "N2"
        DataGridViewCellStyle155.NullValue = Nothing
        Me.KirchensteuerMehrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle155
        Me.KirchensteuerMehrDataGridViewTextBoxColumn.HeaderText = "Kirch.steuer Mehrjahr"
        Me.KirchensteuerMehrDataGridViewTextBoxColumn.Name = "KirchensteuerMehrDataGridViewTextBoxColumn"
        Me.KirchensteuerMehrDataGridViewTextBoxColumn.ReadOnly = True
        Me.KirchensteuerMehrDataGridViewTextBoxColumn.Width = 85
        '
        'SolizuschlagDataGridViewTextBoxColumn
        '
        Me.SolizuschlagDataGridViewTextBoxColumn.DataPropertyName = "Solizuschlag"
        DataGridViewCellStyle156.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle156.Format = "N2"
        DataGridViewCellStyle156.NullValue = Nothing
        Me.SolizuschlagDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle156
        Me.SolizuschlagDataGridViewTextBoxColumn.HeaderText = "Solizuschlag"
        Me.SolizuschlagDataGridViewTextBoxColumn.Name = "SolizuschlagDataGridViewTextBoxColumn"
        Me.SolizuschlagDataGridViewTextBoxColumn.ReadOnly = True
        Me.SolizuschlagDataGridViewTextBoxColumn.Width = 85
        '
        'SolizuschlagLfdDataGridViewTextBoxColumn
        '
        Me.SolizuschlagLfdDataGridViewTextBoxColumn.DataPropertyName = "SolizuschlagLfd"
        DataGridViewCellStyle157.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle157.Format = "N2"
        DataGridViewCellStyle157.NullValue = Nothing
        Me.SolizuschlagLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle157
        Me.SolizuschlagLfdDataGridViewTextBoxColumn.HeaderText = "Solizuschlag Lfd"
        Me.SolizuschlagLfdDataGridViewTextBoxColumn.Name = "SolizuschlagLfdDataGridViewTextBoxColumn"
        Me.SolizuschlagLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.SolizuschlagLfdDataGridViewTextBoxColumn.Width = 85
        '
        'SolizuschlagEinDataGridViewTextBoxColumn
        '
        Me.SolizuschlagEinDataGridViewTextBoxColumn.DataPropertyName = "SolizuschlagEin"
        DataGridViewCellStyle158.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle158.Format = "N2"
        DataGridViewCellStyle158.NullValue = Nothing
        Me.SolizuschlagEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle158
        Me.SolizuschlagEinDataGridViewTextBoxColumn.HeaderText = "Solizuschlag Einmal"
        Me.SolizuschlagEinDataGridViewTextBoxColumn.Name = "SolizuschlagEinDataGridViewTextBoxColumn"
        Me.SolizuschlagEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.SolizuschlagEinDataGridViewTextBoxColumn.Width = 85
        '
        'SolizuschlagMehrDataGridViewTextBoxColumn
        '
        Me.SolizuschlagMehrDataGridViewTextBoxColumn.DataPropertyName = "SolizuschlagMehr"
        DataGridViewCellStyle159.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle159.Format = "N2"
        DataGridViewCellStyle159.NullValue = Nothing
        Me.SolizuschlagMehrDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle159
        Me.SolizuschlagMehrDataGridViewTextBoxColumn.HeaderText = "Solizuschlag Mehrjahr"
        Me.SolizuschlagMehrDataGridViewTextBoxColumn.Name = "SolizuschlagMehrDataGridViewTextBoxColumn"
        Me.SolizuschlagMehrDataGridViewTextBoxColumn.ReadOnly = True
        Me.SolizuschlagMehrDataGridViewTextBoxColumn.Width = 85
        '
        'PausteuerANDataGridViewTextBoxColumn
        '
        Me.PausteuerANDataGridViewTextBoxColumn.DataPropertyName = "PausteuerAN"
        DataGridViewCellStyle160.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle160.Format = "N2"
        DataGridViewCellStyle160.NullValue = Nothing
        Me.PausteuerANDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle160
        Me.PausteuerANDataGridViewTextBoxColumn.HeaderText = "Pausteuer AN"
        Me.PausteuerANDataGridViewTextBoxColumn.Name = "PausteuerANDataGridViewTextBoxColumn"
        Me.PausteuerANDataGridViewTextBoxColumn.ReadOnly = True
        Me.PausteuerANDataGridViewTextBoxColumn.Width = 85
        '
        'PausteuerANLfdDataGridViewTextBoxColumn
        '
        Me.PausteuerANLfdDataGridViewTextBoxColumn.DataPropertyName = "PausteuerANLfd"
        DataGridViewCellStyle161.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle161.Format = "N2"
        DataGridViewCellStyle161.NullValue = Nothing
        Me.PausteuerANLfdDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle161
        Me.PausteuerANLfdDataGridViewTextBoxColumn.HeaderText = "Pausteuer AN Lfd"
        Me.PausteuerANLfdDataGridViewTextBoxColumn.Name = "PausteuerANLfdDataGridViewTextBoxColumn"
        Me.PausteuerANLfdDataGridViewTextBoxColumn.ReadOnly = True
        Me.PausteuerANLfdDataGridViewTextBoxColumn.Width = 85
        '
        'PausteuerANEinDataGridViewTextBoxColumn
        '
        Me.PausteuerANEinDataGridViewTextBoxColumn.DataPropertyName = "PausteuerANEin"
        DataGridViewCellStyle162.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle162.Format = "N2"
        DataGridViewCellStyle162.NullValue = Nothing
        Me.PausteuerANEinDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle162
        Me.PausteuerANEinDataGridViewTextBoxColumn.HeaderText = "Pausteuer AN Einmal"
        Me.PausteuerANEinDataGridViewTextBoxColumn.Name = "PausteuerANEinDataGridViewTextBoxColumn"
        Me.PausteuerANEinDataGridViewTextBoxColumn.ReadOnly = True
        Me.PausteuerANEinDataGridViewTextBoxColumn.Width = 85
        '
        'KVANant
        '
        Me.KVANant.DataPropertyName = "KVANant"
        DataGridViewCellStyle163.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle163.Format = "n2"
        Me.KVANant.DefaultCellStyle = DataGridViewCellStyle163
        Me.KVANant.HeaderText = "KV-AN Anteil"
        Me.KVANant.Name = "KVANant"
        Me.KVANant.ReadOnly = True
        Me.KVANant.Width = 85
        '
        'KVANantlfd
        '
        Me.KVANantlfd.DataPropertyName = "KVANantlfd"
        DataGridViewCellStyle164.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle164.Format = "n2"
        Me.KVANantlfd.DefaultCellStyle = DataGridViewCellStyle164
        Me.KVANantlfd.HeaderText = "KV-AN Ant Lfd"
        Me.KVANantlfd.Name = "KVANantlfd"
        Me.KVANantlfd.ReadOnly = True
        Me.KVANantlfd.Width = 85
        '
        'KVANantein
        '
        Me.KVANantein.DataPropertyName = "KVANantein"
        DataGridViewCellStyle165.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle165.Format = "n2"
        Me.KVANantein.DefaultCellStyle = DataGridViewCellStyle165
        Me.KVANantein.HeaderText = "KV-AN Ant Ein"
        Me.KVANantein.Name = "KVANantein"
        Me.KVANantein.ReadOnly = True
        Me.KVANantein.Width = 85
        '
        'RVANant
        '
        Me.RVANant.DataPropertyName = "RVANant"
        DataGridViewCellStyle166.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle166.Format = "n2"
        Me.RVANant.DefaultCellStyle = DataGridViewCellStyle166
        Me.RVANant.HeaderText = "RV-AN Anteil"
        Me.RVANant.Name = "RVANant"
        Me.RVANant.ReadOnly = True
        Me.RVANant.Width = 85
        '
        'RVANantlfd
        '
        Me.RVANantlfd.DataPropertyName = "RVANantlfd"
        DataGridViewCellStyle167.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle167.Format = "n2"
        Me.RVANantlfd.DefaultCellStyle = DataGridViewCellStyle167
        Me.RVANantlfd.HeaderText = "RV-AN Ant Lfd"
        Me.RVANantlfd.Name = "RVANantlfd"
        Me.RVANantlfd.ReadOnly = True
        Me.RVANantlfd.Width = 85
        '
        'RVANantein
        '
        Me.RVANantein.DataPropertyName = "RVANantein"
        DataGridViewCellStyle168.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle168.Format = "n2"
        Me.RVANantein.DefaultCellStyle = DataGridViewCellStyle168
        Me.RVANantein.HeaderText = "RV-AN Ant Ein"
        Me.RVANantein.Name = "RVANantein"
        Me.RVANantein.ReadOnly = True
        Me.RVANantein.Width = 85
        '
        'AVANant
        '
        Me.AVANant.DataPropertyName = "AVANant"
        DataGridViewCellStyle169.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle169.Format = "n2"
        Me.AVANant.DefaultCellStyle = DataGridViewCellStyle169
        Me.AVANant.HeaderText = "AV-AN Anteil"
        Me.AVANant.Name = "AVANant"
        Me.AVANant.ReadOnly = True
        Me.AVANant.Width = 85
        '
        'AVANantlfd
        '
        Me.AVANantlfd.DataPropertyName = "AVANantlfd"
        DataGridViewCellStyle170.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle170.Format = "n2"
        Me.AVANantlfd.DefaultCellStyle = DataGridViewCellStyle170
        Me.AVANantlfd.HeaderText = "AV-AN Ant Lfd"
        Me.AVANantlfd.Name = "AVANantlfd"
        Me.AVANantlfd.ReadOnly = True
        Me.AVANantlfd.Width = 85
        '
        'AVANantein
        '
        Me.AVANantein.DataPropertyName = "AVANantein"
        DataGridViewCellStyle171.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle171.Format = "n2"
        Me.AVANantein.DefaultCellStyle = DataGridViewCellStyle171
        Me.AVANantein.HeaderText = "AV-AN Ant Ein"
        Me.AVANantein.Name = "AVANantein"
        Me.AVANantein.ReadOnly = True
        Me.AVANantein.Width = 85
        '
        'PVANant
        '
        Me.PVANant.DataPropertyName = "PVANant"
        DataGridViewCellStyle172.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle172.Format = "n2"
        Me.PVANant.DefaultCellStyle = DataGridViewCellStyle172
        Me.PVANant.HeaderText = "PV-AN Anteil"
        Me.PVANant.Name = "PVANant"
        Me.PVANant.ReadOnly = True
        Me.PVANant.Width = 85
        '
        'PVANantlfd
        '
        Me.PVANantlfd.DataPropertyName = "PVANantlfd"
        DataGridViewCellStyle173.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle173.Format = "n2"
        Me.PVANantlfd.DefaultCellStyle = DataGridViewCellStyle173
        Me.PVANantlfd.HeaderText = "PV-AN Ant Lfd"
        Me.PVANantlfd.Name = "PVANantlfd"
        Me.PVANantlfd.ReadOnly = True
        Me.PVANantlfd.Width = 85
        '
        'PVANantein
        '
        Me.PVANantein.DataPropertyName = "PVANantein"
        DataGridViewCellStyle174.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle174.Format = "n2"
        Me.PVANantein.DefaultCellStyle = DataGridViewCellStyle174
        Me.PVANantein.HeaderText = "PV-AN Ant Ein"
        Me.PVANantein.Name = "PVANantein"
        Me.PVANantein.ReadOnly = True
        Me.PVANantein.Width = 85
        '
        'NettolohnDataGridViewTextBoxColumn
        '
        Me.NettolohnDataGridViewTextBoxColumn.DataPropertyName = "Nettolohn"
        DataGridViewCellStyle175.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle175.Format = "N2"
        DataGridViewCellStyle175.NullValue = Nothing
        Me.NettolohnDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle175
        Me.NettolohnDataGridViewTextBoxColumn.HeaderText = "Nettolohn"
        Me.NettolohnDataGridViewTextBoxColumn.Name = "NettolohnDataGridViewTextBoxColumn"
        Me.NettolohnDataGridViewTextBoxColumn.ReadOnly = True
        Me.NettolohnDataGridViewTextBoxColumn.Width = 85
        '
        'NettolohnLfd
        '
        Me.NettolohnLfd.DataPropertyName = "NettolohnLfd"
        DataGridViewCellStyle176.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle176.Format = "N2"
        DataGridViewCellStyle176.NullValue = Nothing
        Me.NettolohnLfd.DefaultCellStyle = DataGridViewCellStyle176
        Me.NettolohnLfd.HeaderText = "Nettolohn Lfd"
        Me.NettolohnLfd.Name = "NettolohnLfd"
        Me.NettolohnLfd.ReadOnly = True
        Me.NettolohnLfd.Width = 85
        '
        'NettolohnEin
        '
        Me.NettolohnEin.DataPropertyName = "NettolohnEin"
        DataGridViewCellStyle177.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle177.Format = "N2"
        DataGridViewCellStyle177.NullValue = Nothing
        Me.NettolohnEin.DefaultCellStyle = DataGridViewCellStyle177
        Me.NettolohnEin.HeaderText = "Nettolohn Einmal"
        Me.NettolohnEin.Name = "NettolohnEin"
        Me.NettolohnEin.ReadOnly = True
        Me.NettolohnEin.Width = 85
        '
        'vwlann
        '
        Me.vwlann.DataPropertyName = "VWLAN"
        DataGridViewCellStyle178.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle178.Format = "n2"
        Me.vwlann.DefaultCellStyle = DataGridViewCellStyle178
        Me.vwlann.HeaderText = "VWL-AN"
        Me.vwlann.Name = "vwlann"
        Me.vwlann.ReadOnly = True
        Me.vwlann.Width = 85
        '
        'FrwKV
        '
        Me.FrwKV.DataPropertyName = "FrwKV"
        DataGridViewCellStyle179.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle179.Format = "n2"
        Me.FrwKV.DefaultCellStyle = DataGridViewCellStyle179
        Me.FrwKV.HeaderText = "Freiw. KV"
        Me.FrwKV.Name = "FrwKV"
        Me.FrwKV.ReadOnly = True
        Me.FrwKV.Width = 85
        '
        'AGZuschKV
        '
        Me.AGZuschKV.DataPropertyName = "AGZuschKV"
        DataGridViewCellStyle180.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle180.Format = "n2"
        Me.AGZuschKV.DefaultCellStyle = DataGridViewCellStyle180
        Me.AGZuschKV.HeaderText = "AG-Zusch KV"
        Me.AGZuschKV.Name = "AGZuschKV"
        Me.AGZuschKV.ReadOnly = True
        Me.AGZuschKV.Width = 85
        '
        'FrwPV
        '
        Me.FrwPV.DataPropertyName = "FrwPV"
        DataGridViewCellStyle181.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle181.Format = "n2"
        Me.FrwPV.DefaultCellStyle = DataGridViewCellStyle181
        Me.FrwPV.HeaderText = "Freiw. PV"
        Me.FrwPV.Name = "FrwPV"
        Me.FrwPV.ReadOnly = True
        Me.FrwPV.Width = 85
        '
        'AGZuschPV
        '
        Me.AGZuschPV.DataPropertyName = "AGZuschPV"
        DataGridViewCellStyle182.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle182.Format = "n2"
        Me.AGZuschPV.DefaultCellStyle = DataGridViewCellStyle182
        Me.AGZuschPV.HeaderText = "AG-Zusch PV"
        Me.AGZuschPV.Name = "AGZuschPV"
        Me.AGZuschPV.ReadOnly = True
        Me.AGZuschPV.Width = 85
        '
        'Auszahlung
        '
        Me.Auszahlung.DataPropertyName = "Auszahlung"
        DataGridViewCellStyle183.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle183.Format = "n2"
        Me.Auszahlung.DefaultCellStyle = DataGridViewCellStyle183
        Me.Auszahlung.HeaderText = "Auszahlung"
        Me.Auszahlung.Name = "Auszahlung"
        Me.Auszahlung.ReadOnly = True
        Me.Auszahlung.Width = 85
        '
        'AuszahlungLfd
        '
        Me.AuszahlungLfd.DataPropertyName = "AuszahlungLfd"
        DataGridViewCellStyle184.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle184.Format = "n2"
        Me.AuszahlungLfd.DefaultCellStyle = DataGridViewCellStyle184
        Me.AuszahlungLfd.HeaderText = "Auszahlung Lfd"
        Me.AuszahlungLfd.Name = "AuszahlungLfd"
        Me.AuszahlungLfd.ReadOnly = True
        Me.AuszahlungLfd.Width = 85
        '
        'AuszahlungEin
        '
        Me.AuszahlungEin.DataPropertyName = "AuszahlungEin"
        DataGridViewCellStyle185.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle185.Format = "n2"
        Me.AuszahlungEin.DefaultCellStyle = DataGridViewCellStyle185
        Me.AuszahlungEin.HeaderText = "Auszahlung Einmal"
        Me.AuszahlungEin.Name = "AuszahlungEin"
        Me.AuszahlungEin.ReadOnly = True
        Me.AuszahlungEin.Width = 85
        '
        'KVAGant
        '
        Me.KVAGant.DataPropertyName = "KVAGant"
        DataGridViewCellStyle186.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle186.Format = "n2"
        Me.KVAGant.DefaultCellStyle = DataGridViewCellStyle186
        Me.KVAGant.HeaderText = "KV-AG Anteil"
        Me.KVAGant.Name = "KVAGant"
        Me.KVAGant.ReadOnly = True
        Me.KVAGant.Width = 85
        '
        'KVAGantlfd
        '
        Me.KVAGantlfd.DataPropertyName = "KVAGantlfd"
        DataGridViewCellStyle187.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle187.Format = "n2"
        Me.KVAGantlfd.DefaultCellStyle = DataGridViewCellStyle187
        Me.KVAGantlfd.HeaderText = "KV-AG Ant Lfd"
        Me.KVAGantlfd.Name = "KVAGantlfd"
        Me.KVAGantlfd.ReadOnly = True
        Me.KVAGantlfd.Width = 85
        '
        'KVAGantein
        '
        Me.KVAGantein.DataPropertyName = "KVAGantein"
        DataGridViewCellStyle188.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle188.Format = "n2"
        Me.KVAGantein.DefaultCellStyle = DataGridViewCellStyle188
        Me.KVAGantein.HeaderText = "KV-AG Ant Ein"
        Me.KVAGantein.Name = "KVAGantein"
        Me.KVAGantein.ReadOnly = True
        Me.KVAGantein.Width = 85
        '
        'RVAGant
        '
        Me.RVAGant.DataPropertyName = "RVAGant"
        DataGridViewCellStyle189.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle189.Format = "n2"
        Me.RVAGant.DefaultCellStyle = DataGridViewCellStyle189
        Me.RVAGant.HeaderText = "RV-AG Anteil"
        Me.RVAGant.Name = "RVAGant"
        Me.RVAGant.ReadOnly = True
        Me.RVAGant.Width = 85
        '
        'RVAGantlfd
        '
        Me.RVAGantlfd.DataPropertyName = "RVAGantlfd"
        DataGridViewCellStyle190.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle190.Format = "n2"
        Me.RVAGantlfd.DefaultCellStyle = DataGridViewCellStyle190
        Me.RVAGantlfd.HeaderText = "RV-AG Ant Lfd"
        Me.RVAGantlfd.Name = "RVAGantlfd"
        Me.RVAGantlfd.ReadOnly = True
        Me.RVAGantlfd.Width = 85
        '
        'RVAGantein
        '
        Me.RVAGantein.DataPropertyName = "RVAGantein"
        DataGridViewCellStyle191.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle191.Format = "n2"
        Me.RVAGantein.DefaultCellStyle = DataGridViewCellStyle191
        Me.RVAGantein.HeaderText = "RV-AG Ant Ein"
        Me.RVAGantein.Name = "RVAGantein"
        Me.RVAGantein.ReadOnly = True
        Me.RVAGantein.Width = 85
        '
        'AVAGant
        '
        Me.AVAGant.DataPropertyName = "AVAGant"
        DataGridViewCellStyle192.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle192.Format = "n2"
        Me.AVAGant.DefaultCellStyle = DataGridViewCellStyle192
        Me.AVAGant.HeaderText = "AV-AG Anteil"
        Me.AVAGant.Name = "AVAGant"
        Me.AVAGant.ReadOnly = True
        Me.AVAGant.Width = 85
        '
        'AVAGantlfd
        '
        Me.AVAGantlfd.DataPropertyName = "AVAGantlfd"
        DataGridViewCellStyle193.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle193.Format = "n2"
        Me.AVAGantlfd.DefaultCellStyle = DataGridViewCellStyle193
        Me.AVAGantlfd.HeaderText = "AV-AG Ant Lfd"
        Me.AVAGantlfd.Name = "AVAGantlfd"
        Me.AVAGantlfd.ReadOnly = True
        Me.AVAGantlfd.Width = 85
        '
        'AVAGantein
        '
        Me.AVAGantein.DataPropertyName = "AVAGantein"
        DataGridViewCellStyle194.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle194.Format = "n2"
        Me.AVAGantein.DefaultCellStyle = DataGridViewCellStyle194
        Me.AVAGantein.HeaderText = "AV-AG Ant Ein"
        Me.AVAGantein.Name = "AVAGantein"
        Me.AVAGantein.ReadOnly = True
        Me.AVAGantein.Width = 85
        '
        'PVAGant
        '
        Me.PVAGant.DataPropertyName = "PVAGant"
        DataGridViewCellStyle195.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle195.Format = "n2"
        Me.PVAGant.DefaultCellStyle = DataGridViewCellStyle195
        Me.PVAGant.HeaderText = "PV-AG Anteil"
        Me.PVAGant.Name = "PVAGant"
        Me.PVAGant.ReadOnly = True
        Me.PVAGant.Width = 85
        '
        'PVAGantlfd
        '
        Me.PVAGantlfd.DataPropertyName = "PVAGantlfd"
        DataGridViewCellStyle196.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle196.Format = "n2"
        Me.PVAGantlfd.DefaultCellStyle = DataGridViewCellStyle196
        Me.PVAGantlfd.HeaderText = "PV-AG Ant Lfd"
        Me.PVAGantlfd.Name = "PVAGantlfd"
        Me.PVAGantlfd.ReadOnly = True
        Me.PVAGantlfd.Width = 85
        '
        'PVAGantein
        '
        Me.PVAGantein.DataPropertyName = "PVAGantein"
        DataGridViewCellStyle197.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle197.Format = "n2"
        Me.PVAGantein.DefaultCellStyle = DataGridViewCellStyle197
        Me.PVAGantein.HeaderText = "PV-AG Ant Ein"
        Me.PVAGantein.Name = "PVAGantein"
        Me.PVAGantein.ReadOnly = True
        Me.PVAGantein.Width = 85
        '
        'PausteuerAGDataGridViewTextBoxColumn
        '
        Me.PausteuerAGDataGridViewTextBoxColumn.DataPropertyName = "PausteuerAG"
    End Sub
End Class
