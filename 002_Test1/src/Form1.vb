' Binds the employee, tax and social-insurance fields to PersonalstammBindingSource and lays out
' the tab pages, then loads data when the form opens. On load the form fills the dataset tables
' and builds the company list and dictionary. It then refreshes the bindings, offers the Lohnkonto
' column names for the queries, and hands a Lohnkonto view to the calculation. The menu items open
' their dialogs modally.
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim PersNummerLabel As System.Windows.Forms.Label
        Dim VornameLabel As System.Windows.Forms.Label
        Dim NachnameLabel As System.Windows.Forms.Label
        Dim GeburtsdatumLabel As System.Windows.Forms.Label
        Dim EintrittLabel As System.Windows.Forms.Label
        Dim SteuerklasseLabel As System.Windows.Forms.Label
        Dim FaktorLabel As System.Windows.Forms.Label
        Dim KinderfreibetragLabel As System.Windows.Forms.Label
        Dim KirchensteuerLabel As System.Windows.Forms.Label
        Dim MFreibetragLabel As System.Windows.Forms.Label
        Dim JFreibetragLabel As System.Windows.Forms.Label
        Dim Bgruppe_KVLabel As System.Windows.Forms.Label
        Dim Bgruppe_RVLabel As System.Windows.Forms.Label
        Dim Bgruppe_AVLabel As System.Windows.Forms.Label
        Dim Bgruppe_PVLabel As System.Windows.Forms.Label
        Dim Private_KVLabel As System.Windows.Forms.Label
        Dim Private_PVLabel As System.Windows.Forms.Label
        Dim GehaltLabel As System.Windows.Forms.Label
        Dim EinmalbezugLabel As System.Windows.Forms.Label
        Dim AbfindungLabel As System.Windows.Forms.Label
        Dim JubiläumLabel As System.Windows.Forms.Label
        Dim NettolfdLabel As System.Windows.Forms.Label
        Dim NettoeinmalLabel As System.Windows.Forms.Label
        Dim VersorgungsbezugLabel As System.Windows.Forms.Label
        Dim ErstbezugsjahrLabel As System.Windows.Forms.Label
        Dim VbezerstjahrLabel As System.Windows.Forms.Label
        Dim SonsterstjahrLabel As System.Windows.Forms.Label
        Dim AbfindungEinmalLabel As System.Windows.Forms.Label
        Dim SterbegeldLabel As System.Windows.Forms.Label
        Dim SonstVBLabel As System.Windows.Forms.Label
        Dim AbfindungVBLabel As System.Windows.Forms.Label
        Dim JubiläumVBLabel As System.Windows.Forms.Label
        Dim UmlageU1Label As System.Windows.Forms.Label
        Dim UmlageU2Label As System.Windows.Forms.Label
        Dim StrasseLabel As System.Windows.Forms.Label
        Dim PLZLabel As System.Windows.Forms.Label
        Dim OrtLabel As System.Windows.Forms.Label
        Dim BasisPrivateKVLabel As System.Windows.Forms.Label
        Dim BasisPrivatePVLabel As System.Windows.Forms.Label
        Dim KrankenkasseLabel As System.Windows.Forms.Label
        Dim VersnrLabel As System.Windows.Forms.Label
        Dim SteuerIDLabel As System.Windows.Forms.Label
        Dim SVBruttoVBLabel As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim VWLAGLabel As System.Windows.Forms.Label
        Dim VWLANLabel As System.Windows.Forms.Label
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn13 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn14 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn15 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn16 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerbruttoLfd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerbruttoEin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuerbruttoMehr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersorgungsbruttoLfd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersorgungsbruttoEin = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VersorgungsbruttoMehr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PersonalstammTableAdapter = New Test1.Test1DataSetTableAdapters.PersonalstammTableAdapter()
        Me.TableAdapterManager = New Test1.Test1DataSetTableAdapters.TableAdapterManager()
        Me.LohnkontoTableAdapter = New Test1.Test1DataSetTableAdapters.LohnkontoTableAdapter()
        Me.ReportTableAdapter = New Test1.Test1DataSetTableAdapters.ReportTableAdapter()
        Me.FirmenstammTableAdapter = New Test1.Test1DataSetTableAdapters.FirmenstammTableAdapter()
        PersNummerLabel = New System.Windows.Forms.Label()
        VornameLabel = New System.Windows.Forms.Label()
        NachnameLabel = New System.Windows.Forms.Label()
        GeburtsdatumLabel = New System.Windows.Forms.Label()
        EintrittLabel = New System.Windows.Forms.Label()
        SteuerklasseLabel = New System.Windows.Forms.Label()
        FaktorLabel = New System.Windows.Forms.Label()
        KinderfreibetragLabel = New System.Windows.Forms.Label()
        KirchensteuerLabel = New System.Windows.Forms.Label()
        MFreibetragLabel = New System.Windows.Forms.Label()
        JFreibetragLabel = New System.Windows.Forms.Label()
        Bgruppe_KVLabel = New System.Windows.Forms.Label()
        Bgruppe_RVLabel = New System.Windows.Forms.Label()
        Bgruppe_AVLabel = New System.Windows.Forms.Label()
        Bgruppe_PVLabel = New System.Windows.Forms.Label()
        Private_KVLabel = New System.Windows.Forms.Label()
        Private_PVLabel = New System.Windows.Forms.Label()
        GehaltLabel = New System.Windows.Forms.Label()
        EinmalbezugLabel = New System.Windows.Forms.Label()
        AbfindungLabel = New System.Windows.Forms.Label()
        JubiläumLabel = New System.Windows.Forms.Label()
        NettolfdLabel = New System.Windows.Forms.Label()
        NettoeinmalLabel = New System.Windows.Forms.Label()
        VersorgungsbezugLabel = New System.Windows.Forms.Label()
        ErstbezugsjahrLabel = New System.Windows.Forms.Label()
        VbezerstjahrLabel = New System.Windows.Forms.Label()
        SonsterstjahrLabel = New System.Windows.Forms.Label()
        AbfindungEinmalLabel = New System.Windows.Forms.Label()
        SterbegeldLabel = New System.Windows.Forms.Label()
        SonstVBLabel = New System.Windows.Forms.Label()
        AbfindungVBLabel = New System.Windows.Forms.Label()
        JubiläumVBLabel = New System.Windows.Forms.Label()
        UmlageU1Label = New System.Windows.Forms.Label()
        UmlageU2Label = New System.Windows.Forms.Label()
        StrasseLabel = New System.Windows.Forms.Label()
        PLZLabel = New System.Windows.Forms.Label()
        OrtLabel = New System.Windows.Forms.Label()
        BasisPrivateKVLabel = New System.Windows.Forms.Label()
        BasisPrivatePVLabel = New System.Windows.Forms.Label()
        KrankenkasseLabel = New System.Windows.Forms.Label()
        VersnrLabel = New System.Windows.Forms.Label()
        SteuerIDLabel = New System.Windows.Forms.Label()
        SVBruttoVBLabel = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        VWLAGLabel = New System.Windows.Forms.Label()
        VWLANLabel = New System.Windows.Forms.Label()
        CType(Me.ReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Test1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.PersonalstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.LohnkontoDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LohnkontoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.ReportDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FirmenstammBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonalstammBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PersonalstammBindingNavigator.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PersonalstammDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PersNummerLabel
        '
        PersNummerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        PersNummerLabel.AutoSize = True
        PersNummerLabel.Location = New System.Drawing.Point(86, 7)
        PersNummerLabel.Name = "PersNummerLabel"
        PersNummerLabel.Size = New System.Drawing.Size(61, 17)
        PersNummerLabel.TabIndex = 0
        PersNummerLabel.Text = "Persnr:"
        '
        'VornameLabel
        '
        VornameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        VornameLabel.AutoSize = True
        VornameLabel.Location = New System.Drawing.Point(70, 37)
        VornameLabel.Name = "VornameLabel"
        VornameLabel.Size = New System.Drawing.Size(77, 17)
        VornameLabel.TabIndex = 2
        VornameLabel.Text = "Vorname:"
        '
        'NachnameLabel
        '
        NachnameLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        NachnameLabel.AutoSize = True
        NachnameLabel.Location = New System.Drawing.Point(58, 66)
        NachnameLabel.Name = "NachnameLabel"
        NachnameLabel.Size = New System.Drawing.Size(89, 17)
        NachnameLabel.TabIndex = 4
        NachnameLabel.Text = "Nachname:"
        '
        'GeburtsdatumLabel
        '
        GeburtsdatumLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        GeburtsdatumLabel.AutoSize = True
        GeburtsdatumLabel.Location = New System.Drawing.Point(300, 37)
        GeburtsdatumLabel.Name = "GeburtsdatumLabel"
        GeburtsdatumLabel.Size = New System.Drawing.Size(115, 17)
        GeburtsdatumLabel.TabIndex = 6
        GeburtsdatumLabel.Text = "Geburtsdatum:"
        '
        'EintrittLabel
        '
        EintrittLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        EintrittLabel.AutoSize = True
        EintrittLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EintrittLabel.Location = New System.Drawing.Point(354, 7)
        EintrittLabel.Name = "EintrittLabel"
        EintrittLabel.Size = New System.Drawing.Size(61, 17)
        EintrittLabel.TabIndex = 8
        EintrittLabel.Text = "Eintritt:"
        '
        'SteuerklasseLabel
        '
        SteuerklasseLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SteuerklasseLabel.AutoSize = True
        SteuerklasseLabel.Location = New System.Drawing.Point(64, 7)
        SteuerklasseLabel.Name = "SteuerklasseLabel"
        SteuerklasseLabel.Size = New System.Drawing.Size(107, 17)
        SteuerklasseLabel.TabIndex = 0
        SteuerklasseLabel.Text = "Steuerklasse:"
        '
        'FaktorLabel
        '
        FaktorLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        FaktorLabel.AutoSize = True
        FaktorLabel.Location = New System.Drawing.Point(112, 99)
        FaktorLabel.Name = "FaktorLabel"
        FaktorLabel.Size = New System.Drawing.Size(59, 17)
        FaktorLabel.TabIndex = 4
        FaktorLabel.Text = "Faktor:"
        '
        'KinderfreibetragLabel
        '
        KinderfreibetragLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        KinderfreibetragLabel.AutoSize = True
        KinderfreibetragLabel.Location = New System.Drawing.Point(40, 38)
        KinderfreibetragLabel.Name = "KinderfreibetragLabel"
        KinderfreibetragLabel.Size = New System.Drawing.Size(131, 17)
        KinderfreibetragLabel.TabIndex = 7
        KinderfreibetragLabel.Text = "Kinderfreibetrag:"
        '
        'KirchensteuerLabel
        '
        KirchensteuerLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        KirchensteuerLabel.AutoSize = True
        KirchensteuerLabel.Location = New System.Drawing.Point(57, 69)
        KirchensteuerLabel.Name = "KirchensteuerLabel"
        KirchensteuerLabel.Size = New System.Drawing.Size(114, 17)
        KirchensteuerLabel.TabIndex = 8
        KirchensteuerLabel.Text = "Kirchensteuer:"
        '
        'MFreibetragLabel
        '
        MFreibetragLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        MFreibetragLabel.AutoSize = True
        MFreibetragLabel.Location = New System.Drawing.Point(18, 128)
        MFreibetragLabel.Name = "MFreibetragLabel"
        MFreibetragLabel.Size = New System.Drawing.Size(153, 17)
        MFreibetragLabel.TabIndex = 10
        MFreibetragLabel.Text = "Mtl. Frei-/Hinzubtrg:"
        '
        'JFreibetragLabel
        '
        JFreibetragLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JFreibetragLabel.AutoSize = True
        JFreibetragLabel.Location = New System.Drawing.Point(3, 157)
        JFreibetragLabel.Name = "JFreibetragLabel"
        JFreibetragLabel.Size = New System.Drawing.Size(168, 17)
        JFreibetragLabel.TabIndex = 12
        JFreibetragLabel.Text = "Jährl. Frei-/Hinzubtrg:"
        '
        'Bgruppe_KVLabel
        '
        Bgruppe_KVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Bgruppe_KVLabel.AutoSize = True
        Bgruppe_KVLabel.Location = New System.Drawing.Point(4, 7)
        Bgruppe_KVLabel.Name = "Bgruppe_KVLabel"
        Bgruppe_KVLabel.Size = New System.Drawing.Size(149, 17)
        Bgruppe_KVLabel.TabIndex = 0
        Bgruppe_KVLabel.Text = "Beitragsgruppe KV:"
        '
        'Bgruppe_RVLabel
        '
        Bgruppe_RVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Bgruppe_RVLabel.AutoSize = True
        Bgruppe_RVLabel.Location = New System.Drawing.Point(3, 38)
        Bgruppe_RVLabel.Name = "Bgruppe_RVLabel"
        Bgruppe_RVLabel.Size = New System.Drawing.Size(150, 17)
        Bgruppe_RVLabel.TabIndex = 2
        Bgruppe_RVLabel.Text = "Beitragsgruppe RV:"
        '
        'Bgruppe_AVLabel
        '
        Bgruppe_AVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Bgruppe_AVLabel.AutoSize = True
        Bgruppe_AVLabel.Location = New System.Drawing.Point(4, 69)
        Bgruppe_AVLabel.Name = "Bgruppe_AVLabel"
        Bgruppe_AVLabel.Size = New System.Drawing.Size(149, 17)
        Bgruppe_AVLabel.TabIndex = 4
        Bgruppe_AVLabel.Text = "Beitragsgruppe AV:"
        '
        'Bgruppe_PVLabel
        '
        Bgruppe_PVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Bgruppe_PVLabel.AutoSize = True
        Bgruppe_PVLabel.Location = New System.Drawing.Point(4, 100)
        Bgruppe_PVLabel.Name = "Bgruppe_PVLabel"
        Bgruppe_PVLabel.Size = New System.Drawing.Size(149, 17)
        Bgruppe_PVLabel.TabIndex = 6
        Bgruppe_PVLabel.Text = "Beitragsgruppe PV:"
        '
        'Private_KVLabel
        '
        Private_KVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Private_KVLabel.AutoSize = True
        Private_KVLabel.Location = New System.Drawing.Point(64, 130)
        Private_KVLabel.Name = "Private_KVLabel"
        Private_KVLabel.Size = New System.Drawing.Size(89, 17)
        Private_KVLabel.TabIndex = 8
        Private_KVLabel.Text = "Private KV:"
        '
        'Private_PVLabel
        '
        Private_PVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        Private_PVLabel.AutoSize = True
        Private_PVLabel.Location = New System.Drawing.Point(64, 159)
        Private_PVLabel.Name = "Private_PVLabel"
        Private_PVLabel.Size = New System.Drawing.Size(89, 17)
        Private_PVLabel.TabIndex = 10
        Private_PVLabel.Text = "Private PV:"
        '
        'GehaltLabel
        '
        GehaltLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        GehaltLabel.AutoSize = True
        GehaltLabel.Location = New System.Drawing.Point(97, 6)
        GehaltLabel.Name = "GehaltLabel"
        GehaltLabel.Size = New System.Drawing.Size(61, 17)
        GehaltLabel.TabIndex = 0
        GehaltLabel.Text = "Gehalt:"
        '
        'EinmalbezugLabel
        '
        EinmalbezugLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        EinmalbezugLabel.AutoSize = True
        EinmalbezugLabel.Location = New System.Drawing.Point(53, 35)
        EinmalbezugLabel.Name = "EinmalbezugLabel"
        EinmalbezugLabel.Size = New System.Drawing.Size(105, 17)
        EinmalbezugLabel.TabIndex = 2
        EinmalbezugLabel.Text = "Einmalbezug:"
        '
        'AbfindungLabel
        '
        AbfindungLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        AbfindungLabel.AutoSize = True
        AbfindungLabel.Location = New System.Drawing.Point(3, 93)
        AbfindungLabel.Name = "AbfindungLabel"
        AbfindungLabel.Size = New System.Drawing.Size(155, 17)
        AbfindungLabel.TabIndex = 4
        AbfindungLabel.Text = "Abfindung mehrjahr:"
        '
        'JubiläumLabel
        '
        JubiläumLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JubiläumLabel.AutoSize = True
        JubiläumLabel.Location = New System.Drawing.Point(81, 122)
        JubiläumLabel.Name = "JubiläumLabel"
        JubiläumLabel.Size = New System.Drawing.Size(77, 17)
        JubiläumLabel.TabIndex = 6
        JubiläumLabel.Text = "Jubiläum:"
        '
        'NettolfdLabel
        '
        NettolfdLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        NettolfdLabel.AutoSize = True
        NettolfdLabel.Location = New System.Drawing.Point(52, 151)
        NettolfdLabel.Name = "NettolfdLabel"
        NettolfdLabel.Size = New System.Drawing.Size(106, 17)
        NettolfdLabel.TabIndex = 8
        NettolfdLabel.Text = "Nettolohn lfd:"
        '
        'NettoeinmalLabel
        '
        NettoeinmalLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        NettoeinmalLabel.AutoSize = True
        NettoeinmalLabel.Location = New System.Drawing.Point(23, 180)
        NettoeinmalLabel.Name = "NettoeinmalLabel"
        NettoeinmalLabel.Size = New System.Drawing.Size(135, 17)
        NettoeinmalLabel.TabIndex = 10
        NettoeinmalLabel.Text = "Nettolohn einmal:"
        '
        'VersorgungsbezugLabel
        '
        VersorgungsbezugLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        VersorgungsbezugLabel.AutoSize = True
        VersorgungsbezugLabel.Location = New System.Drawing.Point(61, 6)
        VersorgungsbezugLabel.Name = "VersorgungsbezugLabel"
        VersorgungsbezugLabel.Size = New System.Drawing.Size(149, 17)
        VersorgungsbezugLabel.TabIndex = 0
        VersorgungsbezugLabel.Text = "Versorgungsbezug:"
        '
        'ErstbezugsjahrLabel
        '
        ErstbezugsjahrLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        ErstbezugsjahrLabel.AutoSize = True
        ErstbezugsjahrLabel.Location = New System.Drawing.Point(88, 65)
        ErstbezugsjahrLabel.Name = "ErstbezugsjahrLabel"
        ErstbezugsjahrLabel.Size = New System.Drawing.Size(122, 17)
        ErstbezugsjahrLabel.TabIndex = 2
        ErstbezugsjahrLabel.Text = "Erstbezugsjahr:"
        '
        'VbezerstjahrLabel
        '
        VbezerstjahrLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        VbezerstjahrLabel.AutoSize = True
        VbezerstjahrLabel.Location = New System.Drawing.Point(54, 95)
        VbezerstjahrLabel.Name = "VbezerstjahrLabel"
        VbezerstjahrLabel.Size = New System.Drawing.Size(156, 17)
        VbezerstjahrLabel.TabIndex = 4
        VbezerstjahrLabel.Text = "Vbez. i. Erstbezjahr:"
        '
        'SonsterstjahrLabel
        '
        SonsterstjahrLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SonsterstjahrLabel.AutoSize = True
        SonsterstjahrLabel.Location = New System.Drawing.Point(3, 124)
        SonsterstjahrLabel.Name = "SonsterstjahrLabel"
        SonsterstjahrLabel.Size = New System.Drawing.Size(207, 17)
        SonsterstjahrLabel.TabIndex = 6
        SonsterstjahrLabel.Text = "Sonst. Vbez. i. Erstbezjahr:"
        '
        'AbfindungEinmalLabel
        '
        AbfindungEinmalLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        AbfindungEinmalLabel.AutoSize = True
        AbfindungEinmalLabel.Location = New System.Drawing.Point(20, 64)
        AbfindungEinmalLabel.Name = "AbfindungEinmalLabel"
        AbfindungEinmalLabel.Size = New System.Drawing.Size(138, 17)
        AbfindungEinmalLabel.TabIndex = 12
        AbfindungEinmalLabel.Text = "Abfindung einmal:"
        '
        'SterbegeldLabel
        '
        SterbegeldLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SterbegeldLabel.AutoSize = True
        SterbegeldLabel.Location = New System.Drawing.Point(118, 153)
        SterbegeldLabel.Name = "SterbegeldLabel"
        SterbegeldLabel.Size = New System.Drawing.Size(92, 17)
        SterbegeldLabel.TabIndex = 8
        SterbegeldLabel.Text = "Sterbegeld:"
        '
        'SonstVBLabel
        '
        SonstVBLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SonstVBLabel.AutoSize = True
        SonstVBLabel.Location = New System.Drawing.Point(31, 182)
        SonstVBLabel.Name = "SonstVBLabel"
        SonstVBLabel.Size = New System.Drawing.Size(179, 17)
        SonstVBLabel.TabIndex = 10
        SonstVBLabel.Text = "Einmalige Vers.bezüge:"
        '
        'AbfindungVBLabel
        '
        AbfindungVBLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        AbfindungVBLabel.AutoSize = True
        AbfindungVBLabel.Location = New System.Drawing.Point(11, 211)
        AbfindungVBLabel.Name = "AbfindungVBLabel"
        AbfindungVBLabel.Size = New System.Drawing.Size(199, 17)
        AbfindungVBLabel.TabIndex = 12
        AbfindungVBLabel.Text = "Abfindung als Vers.bezug:"
        '
        'JubiläumVBLabel
        '
        JubiläumVBLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        JubiläumVBLabel.AutoSize = True
        JubiläumVBLabel.Location = New System.Drawing.Point(20, 240)
        JubiläumVBLabel.Name = "JubiläumVBLabel"
        JubiläumVBLabel.Size = New System.Drawing.Size(190, 17)
        JubiläumVBLabel.TabIndex = 14
        JubiläumVBLabel.Text = "Jubiläum als Vers.bezug:"
        '
        'UmlageU1Label
        '
        UmlageU1Label.Anchor = System.Windows.Forms.AnchorStyles.Right
        UmlageU1Label.AutoSize = True
        UmlageU1Label.Location = New System.Drawing.Point(43, 217)
        UmlageU1Label.Name = "UmlageU1Label"
        UmlageU1Label.Size = New System.Drawing.Size(110, 17)
        UmlageU1Label.TabIndex = 26
        UmlageU1Label.Text = "Umlage U1 %:"
        '
        'UmlageU2Label
        '
        UmlageU2Label.Anchor = System.Windows.Forms.AnchorStyles.Right
        UmlageU2Label.AutoSize = True
        UmlageU2Label.Location = New System.Drawing.Point(43, 246)
        UmlageU2Label.Name = "UmlageU2Label"
        UmlageU2Label.Size = New System.Drawing.Size(110, 17)
        UmlageU2Label.TabIndex = 27
        UmlageU2Label.Text = "Umlage U2 %:"
        '
        'StrasseLabel
        '
        StrasseLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        StrasseLabel.AutoSize = True
        StrasseLabel.Location = New System.Drawing.Point(79, 96)
        StrasseLabel.Name = "StrasseLabel"
        StrasseLabel.Size = New System.Drawing.Size(68, 17)
        StrasseLabel.TabIndex = 14
        StrasseLabel.Text = "Strasse:"
        '
        'PLZLabel
        '
        PLZLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        PLZLabel.AutoSize = True
        PLZLabel.Location = New System.Drawing.Point(105, 127)
        PLZLabel.Name = "PLZLabel"
        PLZLabel.Size = New System.Drawing.Size(42, 17)
        PLZLabel.TabIndex = 16
        PLZLabel.Text = "PLZ:"
        '
        'OrtLabel
        '
        OrtLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        OrtLabel.AutoSize = True
        OrtLabel.Location = New System.Drawing.Point(111, 157)
        OrtLabel.Name = "OrtLabel"
        OrtLabel.Size = New System.Drawing.Size(36, 17)
        OrtLabel.TabIndex = 18
        OrtLabel.Text = "Ort:"
        '
        'BasisPrivateKVLabel
        '
        BasisPrivateKVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        BasisPrivateKVLabel.AutoSize = True
        BasisPrivateKVLabel.Location = New System.Drawing.Point(19, 186)
        BasisPrivateKVLabel.Name = "BasisPrivateKVLabel"
        BasisPrivateKVLabel.Size = New System.Drawing.Size(152, 17)
        BasisPrivateKVLabel.TabIndex = 12
        BasisPrivateKVLabel.Text = "Basispr. private KV:"
        '
        'BasisPrivatePVLabel
        '
        BasisPrivatePVLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        BasisPrivatePVLabel.AutoSize = True
        BasisPrivatePVLabel.Location = New System.Drawing.Point(19, 215)
        BasisPrivatePVLabel.Name = "BasisPrivatePVLabel"
        BasisPrivatePVLabel.Size = New System.Drawing.Size(152, 17)
        BasisPrivatePVLabel.TabIndex = 14
        BasisPrivatePVLabel.Text = "Basispr. private PV:"
        '
        'KrankenkasseLabel
        '
        KrankenkasseLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        KrankenkasseLabel.AutoSize = True
        KrankenkasseLabel.Location = New System.Drawing.Point(38, 188)
        KrankenkasseLabel.Name = "KrankenkasseLabel"
        KrankenkasseLabel.Size = New System.Drawing.Size(115, 17)
        KrankenkasseLabel.TabIndex = 34
        KrankenkasseLabel.Text = "Krankenkasse:"
        '
        'VersnrLabel
        '
        VersnrLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        VersnrLabel.AutoSize = True
        VersnrLabel.Location = New System.Drawing.Point(283, 96)
        VersnrLabel.Name = "VersnrLabel"
        VersnrLabel.Size = New System.Drawing.Size(132, 17)
        VersnrLabel.TabIndex = 20
        VersnrLabel.Text = "Versicherungsnr:"
        '
        'SteuerIDLabel
        '
        SteuerIDLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SteuerIDLabel.AutoSize = True
        SteuerIDLabel.Location = New System.Drawing.Point(334, 127)
        SteuerIDLabel.Name = "SteuerIDLabel"
        SteuerIDLabel.Size = New System.Drawing.Size(81, 17)
        SteuerIDLabel.TabIndex = 22
        SteuerIDLabel.Text = "Steuer ID:"
        '
        'SVBruttoVBLabel
        '
        SVBruttoVBLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        SVBruttoVBLabel.AutoSize = True
        SVBruttoVBLabel.Location = New System.Drawing.Point(86, 35)
        SVBruttoVBLabel.Name = "SVBruttoVBLabel"
        SVBruttoVBLabel.Size = New System.Drawing.Size(124, 17)
        SVBruttoVBLabel.TabIndex = 16
        SVBruttoVBLabel.Text = "SV-Brutto Vbez:"
        '
        'Label4
        '
        Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(660, 96)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(93, 17)
        Label4.TabIndex = 32
        Label4.Text = "Steuertage:"
        '
        'Label3
        '
        Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(677, 127)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(76, 17)
        Label3.TabIndex = 34
        Label3.Text = "SV-Tage:"
        '
        'VWLAGLabel
        '
        VWLAGLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        VWLAGLabel.AutoSize = True
        VWLAGLabel.Location = New System.Drawing.Point(43, 209)
        VWLAGLabel.Name = "VWLAGLabel"
        VWLAGLabel.Size = New System.Drawing.Size(115, 17)
        VWLAGLabel.TabIndex = 14
        VWLAGLabel.Text = "VWL AG-Anteil"
        '
        'VWLANLabel
        '
        VWLANLabel.Anchor = System.Windows.Forms.AnchorStyles.Right
        VWLANLabel.AutoSize = True
        VWLANLabel.Location = New System.Drawing.Point(67, 238)
        VWLANLabel.Name = "VWLANLabel"
        VWLANLabel.Size = New System.Drawing.Size(91, 17)
        VWLANLabel.TabIndex = 16
        VWLANLabel.Text = "VWL Abzug"
        '
        'ReportBindingSource
        '
        Me.ReportBindingSource.DataMember = "Report"
        Me.ReportBindingSource.DataSource = Me.Test1DataSet
        '
        'Test1DataSet
        '
        Me.Test1DataSet.DataSetName = "Test1DataSet"
        Me.Test1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(0, 52)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1002, 537)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(994, 507)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Name, Steuer, SV"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox4.Location = New System.Drawing.Point(358, 205)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(628, 296)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sozialversicherung"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel3.Controls.Add(Bgruppe_KVLabel, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.KrankenkasseTextBox, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(KrankenkasseLabel, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Bgruppe_RVLabel, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Bgruppe_KVComboBox, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.UmlageU2TextBox, 1, 8)
        Me.TableLayoutPanel3.Controls.Add(UmlageU2Label, 0, 8)
        Me.TableLayoutPanel3.Controls.Add(Me.UmlageU1TextBox, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(UmlageU1Label, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Bgruppe_RVComboBox, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.PV_ZuschlagCheckBox, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.PV_SachsenCheckBox, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Bgruppe_AVLabel, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Bgruppe_PVLabel, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Private_PVTextBox, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Private_PVLabel, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.Private_KVTextBox, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Bgruppe_AVComboBox, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.GleitzoneCheckBox, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Private_KVLabel, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Bgruppe_PVComboBox, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.BBG_OstCheckBox, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.PausteuerCheckBox, 2, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.MinijobCheckBox, 2, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.Gleitzone_RVCheckBox, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.Gleit2012CheckBox, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.MehrfachCheckBox, 2, 8)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(8, 20)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 10
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(572, 316)
        Me.TableLayoutPanel3.TabIndex = 36
        '
        'KrankenkasseTextBox
        '
        Me.KrankenkasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Krankenkasse", True))
        Me.KrankenkasseTextBox.Location = New System.Drawing.Point(159, 185)
        Me.KrankenkasseTextBox.MaxLength = 30
        Me.KrankenkasseTextBox.Name = "KrankenkasseTextBox"
        Me.KrankenkasseTextBox.Size = New System.Drawing.Size(153, 23)
        Me.KrankenkasseTextBox.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.KrankenkasseTextBox, "Krankenkasse")
        '
        'PersonalstammBindingSource
        '
        Me.PersonalstammBindingSource.DataMember = "Personalstamm"
        Me.PersonalstammBindingSource.DataSource = Me.Test1DataSet
        '
        'Bgruppe_KVComboBox
        '
        Me.Bgruppe_KVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppeKV", True))
        Me.Bgruppe_KVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bgruppe_KVComboBox.FormattingEnabled = True
        Me.Bgruppe_KVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Allg. Beitrag", "3 Erm. Beitrag", "6 Pausch.Beitrag", "9 Freiw. Vers."})
        Me.Bgruppe_KVComboBox.Location = New System.Drawing.Point(159, 3)
        Me.Bgruppe_KVComboBox.Name = "Bgruppe_KVComboBox"
        Me.Bgruppe_KVComboBox.Size = New System.Drawing.Size(153, 25)
        Me.Bgruppe_KVComboBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.Bgruppe_KVComboBox, "Beitragsgruppe KV")
        '
        'UmlageU2TextBox
        '
        Me.UmlageU2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "UmlageU2", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.UmlageU2TextBox.Location = New System.Drawing.Point(159, 243)
        Me.UmlageU2TextBox.Name = "UmlageU2TextBox"
        Me.UmlageU2TextBox.Size = New System.Drawing.Size(50, 23)
        Me.UmlageU2TextBox.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.UmlageU2TextBox, "Beitragssatz zur U2")
        '
        'UmlageU1TextBox
        '
        Me.UmlageU1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "UmlageU1", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.UmlageU1TextBox.Location = New System.Drawing.Point(159, 214)
        Me.UmlageU1TextBox.Name = "UmlageU1TextBox"
        Me.UmlageU1TextBox.Size = New System.Drawing.Size(50, 23)
        Me.UmlageU1TextBox.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.UmlageU1TextBox, "Beitragssatz zur U1")
        '
        'Bgruppe_RVComboBox
        '
        Me.Bgruppe_RVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppeRV", True))
        Me.Bgruppe_RVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bgruppe_RVComboBox.FormattingEnabled = True
        Me.Bgruppe_RVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Voller Beitrag", "3 Halber Beitrag", "5 Pausch.Beitrag"})
        Me.Bgruppe_RVComboBox.Location = New System.Drawing.Point(159, 34)
        Me.Bgruppe_RVComboBox.Name = "Bgruppe_RVComboBox"
        Me.Bgruppe_RVComboBox.Size = New System.Drawing.Size(153, 25)
        Me.Bgruppe_RVComboBox.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.Bgruppe_RVComboBox, "Beitragsgruppe RV")
        '
        'PV_ZuschlagCheckBox
        '
        Me.PV_ZuschlagCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PV_ZuschlagCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PV_ZuschlagCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "PVZuschlag", True))
        Me.PV_ZuschlagCheckBox.Location = New System.Drawing.Point(324, 5)
        Me.PV_ZuschlagCheckBox.Name = "PV_ZuschlagCheckBox"
        Me.PV_ZuschlagCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.PV_ZuschlagCheckBox.TabIndex = 24
        Me.PV_ZuschlagCheckBox.Text = "Pflegeversich. Zuschlag"
        Me.ToolTip1.SetToolTip(Me.PV_ZuschlagCheckBox, "Zuschlag zur PV bei Kinderlosen")
        Me.PV_ZuschlagCheckBox.UseVisualStyleBackColor = True
        '
        'PV_SachsenCheckBox
        '
        Me.PV_SachsenCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PV_SachsenCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PV_SachsenCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "PVSachsen", True))
        Me.PV_SachsenCheckBox.Location = New System.Drawing.Point(324, 36)
        Me.PV_SachsenCheckBox.Name = "PV_SachsenCheckBox"
        Me.PV_SachsenCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.PV_SachsenCheckBox.TabIndex = 25
        Me.PV_SachsenCheckBox.Text = "Pflegeversich. Sachsen"
        Me.ToolTip1.SetToolTip(Me.PV_SachsenCheckBox, "Arbeitsort Sachsen")
        Me.PV_SachsenCheckBox.UseVisualStyleBackColor = True
        '
        'Private_PVTextBox
        '
        Me.Private_PVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PrivatePV", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Private_PVTextBox.Location = New System.Drawing.Point(159, 156)
        Me.Private_PVTextBox.Name = "Private_PVTextBox"
        Me.Private_PVTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Private_PVTextBox.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Private_PVTextBox, "Beitrag zur privaten PV")
        '
        'Private_KVTextBox
        '
        Me.Private_KVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PrivateKV", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.Private_KVTextBox.Location = New System.Drawing.Point(159, 127)
        Me.Private_KVTextBox.Name = "Private_KVTextBox"
        Me.Private_KVTextBox.Size = New System.Drawing.Size(100, 23)
        Me.Private_KVTextBox.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.Private_KVTextBox, "Beitrag zur privaten KV")
        '
        'Bgruppe_AVComboBox
        '
        Me.Bgruppe_AVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppeAV", True))
        Me.Bgruppe_AVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bgruppe_AVComboBox.FormattingEnabled = True
        Me.Bgruppe_AVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Voller Beitrag", "2 Halber Beitrag"})
        Me.Bgruppe_AVComboBox.Location = New System.Drawing.Point(159, 65)
        Me.Bgruppe_AVComboBox.Name = "Bgruppe_AVComboBox"
        Me.Bgruppe_AVComboBox.Size = New System.Drawing.Size(153, 25)
        Me.Bgruppe_AVComboBox.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.Bgruppe_AVComboBox, "Beitragsgruppe AV")
        '
        'GleitzoneCheckBox
        '
        Me.GleitzoneCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.GleitzoneCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.GleitzoneCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Gleitzone", True))
        Me.GleitzoneCheckBox.Location = New System.Drawing.Point(324, 98)
        Me.GleitzoneCheckBox.Name = "GleitzoneCheckBox"
        Me.GleitzoneCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.GleitzoneCheckBox.TabIndex = 27
        Me.GleitzoneCheckBox.Text = "Gleitzone"
        Me.ToolTip1.SetToolTip(Me.GleitzoneCheckBox, "Abrechnung in der Gleitzone")
        Me.GleitzoneCheckBox.UseVisualStyleBackColor = True
        '
        'Bgruppe_PVComboBox
        '
        Me.Bgruppe_PVComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BgruppePV", True))
        Me.Bgruppe_PVComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Bgruppe_PVComboBox.FormattingEnabled = True
        Me.Bgruppe_PVComboBox.Items.AddRange(New Object() {"0 Kein Beitrag", "1 Voller Beitrag", "2 Halber Beitrag"})
        Me.Bgruppe_PVComboBox.Location = New System.Drawing.Point(159, 96)
        Me.Bgruppe_PVComboBox.Name = "Bgruppe_PVComboBox"
        Me.Bgruppe_PVComboBox.Size = New System.Drawing.Size(153, 25)
        Me.Bgruppe_PVComboBox.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.Bgruppe_PVComboBox, "Beitragsgruppe PV")
        '
        'BBG_OstCheckBox
        '
        Me.BBG_OstCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.BBG_OstCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BBG_OstCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "BBGOst", True))
        Me.BBG_OstCheckBox.Location = New System.Drawing.Point(324, 67)
        Me.BBG_OstCheckBox.Name = "BBG_OstCheckBox"
        Me.BBG_OstCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.BBG_OstCheckBox.TabIndex = 26
        Me.BBG_OstCheckBox.Text = "Beitragsbem.grenze Ost"
        Me.ToolTip1.SetToolTip(Me.BBG_OstCheckBox, "Beitragsbemessungsrenze Ost")
        Me.BBG_OstCheckBox.UseVisualStyleBackColor = True
        '
        'PausteuerCheckBox
        '
        Me.PausteuerCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PausteuerCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PausteuerCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Pausteuer", True))
        Me.PausteuerCheckBox.Enabled = False
        Me.PausteuerCheckBox.Location = New System.Drawing.Point(324, 215)
        Me.PausteuerCheckBox.Name = "PausteuerCheckBox"
        Me.PausteuerCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.PausteuerCheckBox.TabIndex = 31
        Me.PausteuerCheckBox.Text = "Pauschsteuer z.L. AN"
        Me.ToolTip1.SetToolTip(Me.PausteuerCheckBox, "Pauschsteuer Minijob zu lasten AN")
        Me.PausteuerCheckBox.UseVisualStyleBackColor = True
        '
        'MinijobCheckBox
        '
        Me.MinijobCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MinijobCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MinijobCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Minijob", True))
        Me.MinijobCheckBox.Location = New System.Drawing.Point(324, 186)
        Me.MinijobCheckBox.Name = "MinijobCheckBox"
        Me.MinijobCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.MinijobCheckBox.TabIndex = 30
        Me.MinijobCheckBox.Text = "Minijob"
        Me.ToolTip1.SetToolTip(Me.MinijobCheckBox, "Abrechnung als Minijob")
        Me.MinijobCheckBox.UseVisualStyleBackColor = True
        '
        'Gleitzone_RVCheckBox
        '
        Me.Gleitzone_RVCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Gleitzone_RVCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Gleitzone_RVCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "GleitzoneRV", True))
        Me.Gleitzone_RVCheckBox.Enabled = False
        Me.Gleitzone_RVCheckBox.Location = New System.Drawing.Point(324, 128)
        Me.Gleitzone_RVCheckBox.Name = "Gleitzone_RVCheckBox"
        Me.Gleitzone_RVCheckBox.Size = New System.Drawing.Size(228, 20)
        Me.Gleitzone_RVCheckBox.TabIndex = 28
        Me.Gleitzone_RVCheckBox.Text = "Gleitzone ohne RV"
        Me.ToolTip1.SetToolTip(Me.Gleitzone_RVCheckBox, "Abrechnung in der Gleitzone ohne RV")
        Me.Gleitzone_RVCheckBox.UseVisualStyleBackColor = True
        '
        'Gleit2012CheckBox
        '
        Me.Gleit2012CheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Gleit2012CheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Gleit2012CheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Gleit2012", True))
        Me.Gleit2012CheckBox.Enabled = False
        Me.Gleit2012CheckBox.Location = New System.Drawing.Point(324, 157)
        Me.Gleit2012CheckBox.Name = "Gleit2012CheckBox"
        Me.Gleit2012CheckBox.Size = New System.Drawing.Size(228, 20)
        Me.Gleit2012CheckBox.TabIndex = 29
        Me.Gleit2012CheckBox.Text = "Gleitzone 2012"
        Me.ToolTip1.SetToolTip(Me.Gleit2012CheckBox, "Übergangsregelung für Gleitzonenfälle die in 2012 ein Einkommen zwischen 400,01 u" & _
                "nd 450 Euro erzielt haben." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Es gilt die für 2012 " & _
                "gültige Gleitzonenformel mit dem Faktor für 2013.")
        Me.Gleit2012CheckBox.UseVisualStyleBackColor = True
        '
        'MehrfachCheckBox
        '
        Me.MehrfachCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.MehrfachCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MehrfachCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "Mehrfach", True))
        Me.MehrfachCheckBox.Location = New System.Drawing.Point(324, 244)
        Me.MehrfachCheckBox.Name = "MehrfachCheckBox"
        Me.MehrfachCheckBox.Size = New System.Drawing.Size(228, 21)
        Me.MehrfachCheckBox.TabIndex = 35
        Me.MehrfachCheckBox.Text = "Mehrfachbeschäftigt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.MehrfachCheckBox, "Mehrfachbeschäftigt - wenn JA, bei Minijobs keine Berechnung auf Mindestbeitrag " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MehrfachCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(983, 196)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Persönliches"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.SVTageComboBox, 6, 4)
        Me.TableLayoutPanel1.Controls.Add(PersNummerLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.SteuertageComboBox, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Label3, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.AustrittDateTimePicker, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(SteuerIDLabel, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Label4, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.AlterLabel, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(VornameLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(VersnrLabel, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.VornameTextBox, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(NachnameLabel, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.OrtTextBox, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(OrtLabel, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.PLZTextBox, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.NachnameTextBox, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(EintrittLabel, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(GeburtsdatumLabel, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.StrasseTextBox, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(PLZLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(StrasseLabel, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.EintrittDateTimePicker, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GeburtsdatumDateTimePicker, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AustrittTextBox, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.VersnrTextBox, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.SteuerIDTextBox, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.PersNummerTextBox, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmennummerComboBox, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FirmennameLabel1, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 5, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(10, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(907, 197)
        Me.TableLayoutPanel1.TabIndex = 23
        '
        'SVTageComboBox
        '
        Me.SVTageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SVTage", True))
        Me.SVTageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SVTageComboBox.FormattingEnabled = True
        Me.SVTageComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.SVTageComboBox.Location = New System.Drawing.Point(759, 123)
        Me.SVTageComboBox.Name = "SVTageComboBox"
        Me.SVTageComboBox.Size = New System.Drawing.Size(58, 25)
        Me.SVTageComboBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.SVTageComboBox, "SV-Tage")
        '
        'SteuertageComboBox
        '
        Me.SteuertageComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Steuertage", True))
        Me.SteuertageComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SteuertageComboBox.FormattingEnabled = True
        Me.SteuertageComboBox.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30"})
        Me.SteuertageComboBox.Location = New System.Drawing.Point(759, 92)
        Me.SteuertageComboBox.Name = "SteuertageComboBox"
        Me.SteuertageComboBox.Size = New System.Drawing.Size(58, 25)
        Me.SteuertageComboBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.SteuertageComboBox, "Steuertage ")
        '
        'AustrittDateTimePicker
        '
        Me.AustrittDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.AustrittDateTimePicker.Location = New System.Drawing.Point(547, 63)
        Me.AustrittDateTimePicker.Name = "AustrittDateTimePicker"
        Me.AustrittDateTimePicker.Size = New System.Drawing.Size(107, 23)
        Me.AustrittDateTimePicker.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.AustrittDateTimePicker, "Austrittsdatum")
        Me.AustrittDateTimePicker.Visible = False
        '
        'AlterLabel
        '
        Me.AlterLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AlterLabel.AutoSize = True
        Me.AlterLabel.Location = New System.Drawing.Point(547, 37)
        Me.AlterLabel.Name = "AlterLabel"
        Me.AlterLabel.Size = New System.Drawing.Size(57, 17)
        Me.AlterLabel.TabIndex = 9
        Me.AlterLabel.Text = "Label1"
        '
        'VornameTextBox
        '
        Me.VornameTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.VornameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vorname", True))
        Me.VornameTextBox.Location = New System.Drawing.Point(153, 34)
        Me.VornameTextBox.MaxLength = 30
        Me.VornameTextBox.Name = "VornameTextBox"
        Me.VornameTextBox.Size = New System.Drawing.Size(114, 23)
        Me.VornameTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.VornameTextBox, "Vorname")
        '
        'Label33
        '
        Me.Label33.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(350, 66)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 17)
        Me.Label33.TabIndex = 12
        Me.Label33.Text = "Austritt:"
        '
        'OrtTextBox
        '
        Me.OrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Ort", True))
        Me.OrtTextBox.Location = New System.Drawing.Point(153, 154)
        Me.OrtTextBox.MaxLength = 35
        Me.OrtTextBox.Name = "OrtTextBox"
        Me.OrtTextBox.Size = New System.Drawing.Size(114, 23)
        Me.OrtTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.OrtTextBox, "Wohnort")
        '
        'PLZTextBox
        '
        Me.PLZTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PLZ", True))
        Me.PLZTextBox.Location = New System.Drawing.Point(153, 123)
        Me.PLZTextBox.MaxLength = 5
        Me.PLZTextBox.Name = "PLZTextBox"
        Me.PLZTextBox.Size = New System.Drawing.Size(60, 23)
        Me.PLZTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.PLZTextBox, "Postleitzahl")
        '
        'NachnameTextBox
        '
        Me.NachnameTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.NachnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Nachname", True))
        Me.NachnameTextBox.Location = New System.Drawing.Point(153, 63)
        Me.NachnameTextBox.MaxLength = 30
        Me.NachnameTextBox.Name = "NachnameTextBox"
        Me.NachnameTextBox.Size = New System.Drawing.Size(114, 23)
        Me.NachnameTextBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.NachnameTextBox, "Nachname")
        '
        'StrasseTextBox
        '
        Me.StrasseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Strasse", True))
        Me.StrasseTextBox.Location = New System.Drawing.Point(153, 92)
        Me.StrasseTextBox.MaxLength = 35
        Me.StrasseTextBox.Name = "StrasseTextBox"
        Me.StrasseTextBox.Size = New System.Drawing.Size(114, 23)
        Me.StrasseTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.StrasseTextBox, "Strasse")
        '
        'EintrittDateTimePicker
        '
        Me.EintrittDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PersonalstammBindingSource, "Eintritt", True))
        Me.EintrittDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EintrittDateTimePicker.Location = New System.Drawing.Point(421, 3)
        Me.EintrittDateTimePicker.Name = "EintrittDateTimePicker"
        Me.EintrittDateTimePicker.Size = New System.Drawing.Size(107, 23)
        Me.EintrittDateTimePicker.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.EintrittDateTimePicker, "Eintrittsdatum")
        '
        'GeburtsdatumDateTimePicker
        '
        Me.GeburtsdatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PersonalstammBindingSource, "Geburtsdatum", True))
        Me.GeburtsdatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.GeburtsdatumDateTimePicker.Location = New System.Drawing.Point(421, 34)
        Me.GeburtsdatumDateTimePicker.Name = "GeburtsdatumDateTimePicker"
        Me.GeburtsdatumDateTimePicker.Size = New System.Drawing.Size(107, 23)
        Me.GeburtsdatumDateTimePicker.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.GeburtsdatumDateTimePicker, "Geburtsdatum")
        '
        'AustrittTextBox
        '
        Me.AustrittTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Austritt", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, "0", "d"))
        Me.AustrittTextBox.Location = New System.Drawing.Point(421, 63)
        Me.AustrittTextBox.Name = "AustrittTextBox"
        Me.AustrittTextBox.Size = New System.Drawing.Size(120, 23)
        Me.AustrittTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.AustrittTextBox, "Austrittsdatum")
        '
        'VersnrTextBox
        '
        Me.VersnrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Versnr", True))
        Me.VersnrTextBox.Location = New System.Drawing.Point(421, 92)
        Me.VersnrTextBox.MaxLength = 12
        Me.VersnrTextBox.Name = "VersnrTextBox"
        Me.VersnrTextBox.Size = New System.Drawing.Size(120, 23)
        Me.VersnrTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.VersnrTextBox, "Versicherungsnummer")
        '
        'SteuerIDTextBox
        '
        Me.SteuerIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SteuerID", True))
        Me.SteuerIDTextBox.Location = New System.Drawing.Point(421, 123)
        Me.SteuerIDTextBox.MaxLength = 11
        Me.SteuerIDTextBox.Name = "SteuerIDTextBox"
        Me.SteuerIDTextBox.Size = New System.Drawing.Size(120, 23)
        Me.SteuerIDTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.SteuerIDTextBox, "Steueridentifikationsnummer")
        '
        'PersNummerTextBox
        '
        Me.PersNummerTextBox.BackColor = System.Drawing.SystemColors.Window
        Me.PersNummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "PersNummer", True))
        Me.PersNummerTextBox.Enabled = False
        Me.PersNummerTextBox.Location = New System.Drawing.Point(153, 3)
        Me.PersNummerTextBox.Name = "PersNummerTextBox"
        Me.PersNummerTextBox.Size = New System.Drawing.Size(114, 23)
        Me.PersNummerTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.PersNummerTextBox, "Personalnummer")
        '
        'FirmennummerComboBox
        '
        Me.FirmennummerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Firmennummer", True))
        Me.FirmennummerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.FirmennummerComboBox.FormattingEnabled = True
        Me.FirmennummerComboBox.Location = New System.Drawing.Point(759, 3)
        Me.FirmennummerComboBox.Name = "FirmennummerComboBox"
        Me.FirmennummerComboBox.Size = New System.Drawing.Size(58, 25)
        Me.FirmennummerComboBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.FirmennummerComboBox, "Auswahl Firma")
        '
        'FirmennameLabel1
        '
        Me.FirmennameLabel1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.FirmennameLabel1.AutoSize = True
        Me.FirmennameLabel1.Location = New System.Drawing.Point(759, 37)
        Me.FirmennameLabel1.Name = "FirmennameLabel1"
        Me.FirmennameLabel1.Size = New System.Drawing.Size(57, 17)
        Me.FirmennameLabel1.TabIndex = 37
        Me.FirmennameLabel1.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(700, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 17)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Firma:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 205)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(349, 296)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Lohnsteuer"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(SteuerklasseLabel, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(JFreibetragLabel, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.BasisPrivatePVTextBox, 1, 7)
        Me.TableLayoutPanel2.Controls.Add(Me.BasisPrivateKVTextBox, 1, 6)
        Me.TableLayoutPanel2.Controls.Add(BasisPrivatePVLabel, 0, 7)
        Me.TableLayoutPanel2.Controls.Add(BasisPrivateKVLabel, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(KinderfreibetragLabel, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(FaktorLabel, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(MFreibetragLabel, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.SteuerklasseComboBox, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.JFreibetragTextBox, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.KinderfreibetragComboBox, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(KirchensteuerLabel, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.MFreibetragTextBox, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.FaktorTextBox, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.KirchensteuerComboBox, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.AG_ZuschussCheckBox, 0, 8)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(10, 20)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 10
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(327, 263)
        Me.TableLayoutPanel2.TabIndex = 24
        '
        'BasisPrivatePVTextBox
        '
        Me.BasisPrivatePVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BasisPrivatePV", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.BasisPrivatePVTextBox.Location = New System.Drawing.Point(177, 212)
        Me.BasisPrivatePVTextBox.Name = "BasisPrivatePVTextBox"
        Me.BasisPrivatePVTextBox.Size = New System.Drawing.Size(100, 23)
        Me.BasisPrivatePVTextBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.BasisPrivatePVTextBox, "Basisprämie zur privaten Pflegeversicherung")
        '
        'BasisPrivateKVTextBox
        '
        Me.BasisPrivateKVTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "BasisPrivateKV", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.BasisPrivateKVTextBox.Location = New System.Drawing.Point(177, 183)
        Me.BasisPrivateKVTextBox.Name = "BasisPrivateKVTextBox"
        Me.BasisPrivateKVTextBox.Size = New System.Drawing.Size(100, 23)
        Me.BasisPrivateKVTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.BasisPrivateKVTextBox, "Basisprämie zur privaten Krankenvesrsicherung")
        '
        'SteuerklasseComboBox
        '
        Me.SteuerklasseComboBox.BackColor = System.Drawing.Color.White
        Me.SteuerklasseComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Steuerklasse", True))
        Me.SteuerklasseComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.SteuerklasseComboBox.FormattingEnabled = True
        Me.SteuerklasseComboBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        Me.SteuerklasseComboBox.Location = New System.Drawing.Point(177, 3)
        Me.SteuerklasseComboBox.Name = "SteuerklasseComboBox"
        Me.SteuerklasseComboBox.Size = New System.Drawing.Size(58, 25)
        Me.SteuerklasseComboBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.SteuerklasseComboBox, "Steuerklasse")
        '
        'JFreibetragTextBox
        '
        Me.JFreibetragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JFreibetrag", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.JFreibetragTextBox.Location = New System.Drawing.Point(177, 154)
        Me.JFreibetragTextBox.Name = "JFreibetragTextBox"
        Me.JFreibetragTextBox.Size = New System.Drawing.Size(100, 23)
        Me.JFreibetragTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.JFreibetragTextBox, "Eingabe positiv ist Freibetrag - negativ ist Hinzurechnungsbetrag")
        '
        'KinderfreibetragComboBox
        '
        Me.KinderfreibetragComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Kinderfreibetrag", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N1"))
        Me.KinderfreibetragComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KinderfreibetragComboBox.FormatString = "N1"
        Me.KinderfreibetragComboBox.FormattingEnabled = True
        Me.KinderfreibetragComboBox.Items.AddRange(New Object() {"0,0", "0,5", "1,0", "1,5", "2,0", "2,5", "3,0", "3,5", "4,0", "4,5", "5,0", "5,5", "6,0"})
        Me.KinderfreibetragComboBox.Location = New System.Drawing.Point(177, 34)
        Me.KinderfreibetragComboBox.Name = "KinderfreibetragComboBox"
        Me.KinderfreibetragComboBox.Size = New System.Drawing.Size(58, 25)
        Me.KinderfreibetragComboBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.KinderfreibetragComboBox, "Anzahl Kinderfreibeträge")
        '
        'MFreibetragTextBox
        '
        Me.MFreibetragTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "MFreibetrag", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N0"))
        Me.MFreibetragTextBox.Location = New System.Drawing.Point(177, 125)
        Me.MFreibetragTextBox.Name = "MFreibetragTextBox"
        Me.MFreibetragTextBox.Size = New System.Drawing.Size(100, 23)
        Me.MFreibetragTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.MFreibetragTextBox, "Eingabe positiv ist Freibetrag - negativ ist Hinzurechnungsbetrag")
        '
        'FaktorTextBox
        '
        Me.FaktorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Faktor", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N3"))
        Me.FaktorTextBox.Location = New System.Drawing.Point(177, 96)
        Me.FaktorTextBox.Name = "FaktorTextBox"
        Me.FaktorTextBox.Size = New System.Drawing.Size(100, 23)
        Me.FaktorTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.FaktorTextBox, "Faktor - nur bei Stkl 4")
        '
        'KirchensteuerComboBox
        '
        Me.KirchensteuerComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Kirchensteuer", True))
        Me.KirchensteuerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KirchensteuerComboBox.FormattingEnabled = True
        Me.KirchensteuerComboBox.Items.AddRange(New Object() {"0% kein Abzug", "8% Baden-Württ.", "8% Bayern", "9% Berlin", "9% Brandenburg", "9% Bremen", "9% Hamburg", "9% Hessen", "9% Mecklenb.- V.", "9% Niedersachsen", "9% Nordrhein-W.", "9% Rheinland-Pf.", "9% Saarland", "9% Sachsen", "9% Sachsen-Anh.", "9% Schleswig-H.", "9% Thüringen"})
        Me.KirchensteuerComboBox.Location = New System.Drawing.Point(177, 65)
        Me.KirchensteuerComboBox.Name = "KirchensteuerComboBox"
        Me.KirchensteuerComboBox.Size = New System.Drawing.Size(137, 25)
        Me.KirchensteuerComboBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.KirchensteuerComboBox, "Kirchensteuer")
        '
        'AG_ZuschussCheckBox
        '
        Me.AG_ZuschussCheckBox.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.AG_ZuschussCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TableLayoutPanel2.SetColumnSpan(Me.AG_ZuschussCheckBox, 2)
        Me.AG_ZuschussCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PersonalstammBindingSource, "AGZuschuss", True))
        Me.AG_ZuschussCheckBox.Location = New System.Drawing.Point(3, 241)
        Me.AG_ZuschussCheckBox.Name = "AG_ZuschussCheckBox"
        Me.AG_ZuschussCheckBox.Size = New System.Drawing.Size(247, 20)
        Me.AG_ZuschussCheckBox.TabIndex = 14
        Me.AG_ZuschussCheckBox.Text = "AG Zuschuss private KV/PV"
        Me.ToolTip1.SetToolTip(Me.AG_ZuschussCheckBox, "AG Zuschuss zur privaten KV/PV")
        Me.AG_ZuschussCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox20)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox5)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(994, 507)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Entgelt"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.BemerkungTextBox)
        Me.GroupBox20.Location = New System.Drawing.Point(3, 395)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(298, 110)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Bemerkungen"
        '
        'BemerkungTextBox
        '
        Me.BemerkungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Bemerkung", True))
        Me.BemerkungTextBox.Location = New System.Drawing.Point(6, 22)
        Me.BemerkungTextBox.MaxLength = 500
        Me.BemerkungTextBox.Multiline = True
        Me.BemerkungTextBox.Name = "BemerkungTextBox"
        Me.BemerkungTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.BemerkungTextBox.Size = New System.Drawing.Size(286, 82)
        Me.BemerkungTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.BemerkungTextBox, "Eingabe von Bemerkungen - max. 500 Zeichen")
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox6.Location = New System.Drawing.Point(343, 81)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(648, 308)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Versorgungsbezüge"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.VersorgungsbezugTextBox, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(JubiläumVBLabel, 0, 8)
        Me.TableLayoutPanel6.Controls.Add(SVBruttoVBLabel, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(AbfindungVBLabel, 0, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.SVBruttoVBTextBox, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(SonstVBLabel, 0, 6)
        Me.TableLayoutPanel6.Controls.Add(Me.ErstbezugsjahrComboBox, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(SterbegeldLabel, 0, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.JubiläumVBTextBox, 1, 8)
        Me.TableLayoutPanel6.Controls.Add(SonsterstjahrLabel, 0, 4)
        Me.TableLayoutPanel6.Controls.Add(Me.VbezerstjahrTextBox, 1, 3)
        Me.TableLayoutPanel6.Controls.Add(VbezerstjahrLabel, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.SonsterstjahrTextBox, 1, 4)
        Me.TableLayoutPanel6.Controls.Add(ErstbezugsjahrLabel, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.AbfindungVBTextBox, 1, 7)
        Me.TableLayoutPanel6.Controls.Add(Me.SterbegeldTextBox, 1, 5)
        Me.TableLayoutPanel6.Controls.Add(Me.SonstVBTextBox, 1, 6)
        Me.TableLayoutPanel6.Controls.Add(VersorgungsbezugLabel, 0, 0)
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(16, 28)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 10
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(399, 262)
        Me.TableLayoutPanel6.TabIndex = 17
        '
        'VersorgungsbezugTextBox
        '
        Me.VersorgungsbezugTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Versorgungsbezug", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.VersorgungsbezugTextBox.Location = New System.Drawing.Point(216, 3)
        Me.VersorgungsbezugTextBox.Name = "VersorgungsbezugTextBox"
        Me.VersorgungsbezugTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VersorgungsbezugTextBox.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.VersorgungsbezugTextBox, "Versorgungsbezug")
        '
        'SVBruttoVBTextBox
        '
        Me.SVBruttoVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SVBruttoVB", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.SVBruttoVBTextBox.Location = New System.Drawing.Point(216, 32)
        Me.SVBruttoVBTextBox.Name = "SVBruttoVBTextBox"
        Me.SVBruttoVBTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SVBruttoVBTextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.SVBruttoVBTextBox, "KV/PV-pflichtiger Versorgungsbezug")
        '
        'ErstbezugsjahrComboBox
        '
        Me.ErstbezugsjahrComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Erstbezugsjahr", True))
        Me.ErstbezugsjahrComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ErstbezugsjahrComboBox.FormattingEnabled = True
        Me.ErstbezugsjahrComboBox.Items.AddRange(New Object() {"vor 2006", "2006", "2007", "2008", "2009", "2010", "2011", "2012", "2013"})
        Me.ErstbezugsjahrComboBox.Location = New System.Drawing.Point(216, 61)
        Me.ErstbezugsjahrComboBox.Name = "ErstbezugsjahrComboBox"
        Me.ErstbezugsjahrComboBox.Size = New System.Drawing.Size(75, 25)
        Me.ErstbezugsjahrComboBox.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.ErstbezugsjahrComboBox, "Erstbezugsjahr des Versorgungsbezugs")
        '
        'JubiläumVBTextBox
        '
        Me.JubiläumVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "JubiläumVB", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.JubiläumVBTextBox.Location = New System.Drawing.Point(216, 237)
        Me.JubiläumVBTextBox.Name = "JubiläumVBTextBox"
        Me.JubiläumVBTextBox.Size = New System.Drawing.Size(100, 23)
        Me.JubiläumVBTextBox.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.JubiläumVBTextBox, "Jubiläum als Versorgunsbezug")
        '
        'VbezerstjahrTextBox
        '
        Me.VbezerstjahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Vbezerstjahr", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.VbezerstjahrTextBox.Location = New System.Drawing.Point(216, 92)
        Me.VbezerstjahrTextBox.Name = "VbezerstjahrTextBox"
        Me.VbezerstjahrTextBox.Size = New System.Drawing.Size(100, 23)
        Me.VbezerstjahrTextBox.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.VbezerstjahrTextBox, "Höhe des Versorgungsbezugs im Erstbezugsjahr")
        '
        'SonsterstjahrTextBox
        '
        Me.SonsterstjahrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sonsterstjahr", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.SonsterstjahrTextBox.Location = New System.Drawing.Point(216, 121)
        Me.SonsterstjahrTextBox.Name = "SonsterstjahrTextBox"
        Me.SonsterstjahrTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SonsterstjahrTextBox.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.SonsterstjahrTextBox, "Sonstige Versorgungsbezüge im Erstbezugsjahr")
        '
        'AbfindungVBTextBox
        '
        Me.AbfindungVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "AbfindungVB", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.AbfindungVBTextBox.Location = New System.Drawing.Point(216, 208)
        Me.AbfindungVBTextBox.Name = "AbfindungVBTextBox"
        Me.AbfindungVBTextBox.Size = New System.Drawing.Size(100, 23)
        Me.AbfindungVBTextBox.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.AbfindungVBTextBox, "Abfindung als Versorgungsbezug")
        '
        'SterbegeldTextBox
        '
        Me.SterbegeldTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "Sterbegeld", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.SterbegeldTextBox.Location = New System.Drawing.Point(216, 150)
        Me.SterbegeldTextBox.Name = "SterbegeldTextBox"
        Me.SterbegeldTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SterbegeldTextBox.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.SterbegeldTextBox, "Vesorgungsbezug als Sterbegeld")
        '
        'SonstVBTextBox
        '
        Me.SonstVBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PersonalstammBindingSource, "SonstVB", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.SonstVBTextBox.Location = New System.Drawing.Point(216, 179)
        Me.SonstVBTextBox.Name = "SonstVBTextBox"
        Me.SonstVBTextBox.Size = New System.Drawing.Size(100, 23)
        Me.SonstVBTextBox.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.SonstVBTextBox, "Einmaliger Versorgungsbezug")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel5)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 81)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(324, 308)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Entgelt"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel5.Controls.Add(VWLANLabel, 0, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.VWLANTextBox, 1, 8)
        Me.TableLayoutPanel5.Controls.Add(Me.NettoeinmalTextBox, 1, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.AbfindungEinmalTextBox, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.NettolfdTextBox, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(AbfindungEinmalLabel, 0, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.JubiläumTextBox, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(NettoeinmalLabel, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.AbfindungTextBox, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(GehaltLabel, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(EinmalbezugLabel, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(NettolfdLabel, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.EinmalbezugTextBox, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(AbfindungLabel, 0, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.GehaltTextBox, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(JubiläumLabel, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.VWLAGTextBox, 1, 7)
        Me.TableLayoutPanel5.Controls.Add(VWLAGLabel, 0, 7)
    End Sub

    ' Firmennummer -> Firmenname, von Firmenstamm beim Speichern neu gefüllt
    Public dic As New Dictionary(Of Integer, String)
    ' Alter des aktuellen Mitarbeiters in ganzen Jahren, von Berechnung gelesen
    Public nyears As Integer
    Friend berechnung As New Berechnung()

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Firmenstamm zuerst, Lohnkonto nach Personalstamm wegen der Beziehung
        Try
            Me.FirmenstammTableAdapter.Fill(Me.Test1DataSet.Firmenstamm)
            Me.PersonalstammTableAdapter.Fill(Me.Test1DataSet.Personalstamm)
            Me.LohnkontoTableAdapter.Fill(Me.Test1DataSet.Lohnkonto)
            Me.ReportTableAdapter.Fill(Me.Test1DataSet.Report)
            ' Firmenliste wie in Firmenstamm.updateFirmenstamm
            For Each FirmenstammRow As Test1DataSet.FirmenstammRow In Me.Test1DataSet.Firmenstamm.Rows
                FirmennummerComboBox.Items.Add(FirmenstammRow.Firmennummer)
                ' Each Firmennummer may occur only once; a duplicate makes Add throw, and the
                ' Catch then skips the binding resets below.
                dic.Add(FirmenstammRow.Firmennummer, FirmenstammRow.Firmenname)
            Next
            ' Mono zeigt die gefüllten Tabellen erst nach ResetBindings und verliert beim Initialisieren den DataMember der Beziehung
            Me.PersonalstammBindingSource.ResetBindings(False)
            Me.ReportBindingSource.ResetBindings(False)
            Me.LohnkontoBindingSource.DataMember = "FK_Personalstamm_Lohnkonto"
        Catch ex As Exception
            MessageBox.Show("Die Datenbank Test1.sdf konnte nicht gelesen werden !" & vbCrLf & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Spalten des Lohnkontos für die Abfragen
        For Each column As DataColumn In Me.Test1DataSet.Lohnkonto.Columns
            ' Each column name is added to all four combos in table order. This runs even after a
            ' failed load, because the columns come from the dataset schema.
            For Each combo As ComboBox In New ComboBox() {Spalte1ComboBox, Spalte2ComboBox, Spalte3ComboBox, Spalte4ComboBox}
                combo.Items.Add(column.ColumnName)
            Next
        Next
        ' The view covers the whole Lohnkonto table, with no filter or sort.
        berechnung.dv1 = New DataView(Me.Test1DataSet.Lohnkonto)
        alterBerechnen()
    End Sub

    ''' <summary>Alter in ganzen Jahren aus dem Geburtsdatum des aktuellen Mitarbeiters.</summary>
    Friend Sub alterBerechnen()
        Dim geburtsdatum As Date = GeburtsdatumDateTimePicker.Value.Date
        ' Example: born 15.06.1980, today 01.03.2024 gives 44, but 15.06.2024 is still ahead, so
        ' the age is 43.
        nyears = Today.Year - geburtsdatum.Year
        If geburtsdatum.AddYears(nyears) > Today Then nyears -= 1
        AlterLabel.Text = nyears.ToString
    End Sub

    Private Sub FirmenstammToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmenstammToolStripMenuItem.Click
        ' The dialog is modal, so Form1 waits until it closes.
        Firmenstamm.ShowDialog()
    End Sub

    Private Sub GesetzlicheWerteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GesetzlicheWerteToolStripMenuItem.Click
        Dialog1.ShowDialog()
    End Sub

    Private Sub LohnsteuertabellenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LohnsteuertabellenToolStripMenuItem.Click
        FormTabelle.ShowDialog()
    End Sub
End Class
