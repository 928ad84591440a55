Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tablePersonalstamm As PersonalstammDataTable
    
    Private tableLohnkonto As LohnkontoDataTable
    
    Private tableReport As ReportDataTable
    
    Private tableFirmenstamm As FirmenstammDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Personalstamm() As PersonalstammDataTable
        Get
            Return Me.tablePersonalstamm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lohnkonto() As LohnkontoDataTable
        Get
            Return Me.tableLohnkonto
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Report() As ReportDataTable
        Get
            Return Me.tableReport
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Firmenstamm() As FirmenstammDataTable
        Get
            Return Me.tableFirmenstamm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Test1DataSet = CType(MyBase.Clone,Test1DataSet)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub InitVars()
        Me.tablePersonalstamm = CType(MyBase.Tables("Personalstamm"),PersonalstammDataTable)
        If (Not (Me.tablePersonalstamm) Is Nothing) Then
            Me.tablePersonalstamm.InitVars
        End If
        Me.tableLohnkonto = CType(MyBase.Tables("Lohnkonto"),LohnkontoDataTable)
        If (Not (Me.tableLohnkonto) Is Nothing) Then
            Me.tableLohnkonto.InitVars
        End If
        Me.tableReport = CType(MyBase.Tables("Report"),ReportDataTable)
        If (Not (Me.tableReport) Is Nothing) Then
            Me.tableReport.InitVars
        End If
        Me.tableFirmenstamm = CType(MyBase.Tables("Firmenstamm"),FirmenstammDataTable)
        If (Not (Me.tableFirmenstamm) Is Nothing) Then
            Me.tableFirmenstamm.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "Test1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Test1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePersonalstamm = New PersonalstammDataTable()
        MyBase.Tables.Add(Me.tablePersonalstamm)
        Me.tableLohnkonto = New LohnkontoDataTable()
        MyBase.Tables.Add(Me.tableLohnkonto)
        Me.tableReport = New ReportDataTable()
        MyBase.Tables.Add(Me.tableReport)
        Me.tableFirmenstamm = New FirmenstammDataTable()
        MyBase.Tables.Add(Me.tableFirmenstamm)
        Me.Relations.Add(New Global.System.Data.DataRelation("FK_Personalstamm_Lohnkonto", New Global.System.Data.DataColumn() {Me.tablePersonalstamm.PersNummerColumn}, New Global.System.Data.DataColumn() {Me.tableLohnkonto.PersnrColumn}, false))
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PersonalstammRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonalstammRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LohnkontoRowChangeEventHandler(ByVal sender As Object, ByVal e As LohnkontoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FirmenstammRowChangeEventHandler(ByVal sender As Object, ByVal e As FirmenstammRowChangeEvent)
    
    Partial Public Class PersonalstammDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalstammRow)
        
        Private columnPersNummer As Global.System.Data.DataColumn
        
        Private columnVorname As Global.System.Data.DataColumn
        
        Private columnNachname As Global.System.Data.DataColumn
        
        Private columnSteuerklasse As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnEintritt As Global.System.Data.DataColumn
        
        Private columnKinderfreibetrag As Global.System.Data.DataColumn
        
        Private columnFaktor As Global.System.Data.DataColumn
        
        Private columnMinijob As Global.System.Data.DataColumn
        
        Private columnKirchensteuer As Global.System.Data.DataColumn
        
        Private columnMFreibetrag As Global.System.Data.DataColumn
        
        Private columnJFreibetrag As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
        Private columnGleitzone As Global.System.Data.DataColumn
        
        Private columnSteuertage As Global.System.Data.DataColumn
        
        Private columnGehalt As Global.System.Data.DataColumn
        
        Private columnEinmalbezug As Global.System.Data.DataColumn
        
        Private columnAbfindung As Global.System.Data.DataColumn
        
        Private columnJubiläum As Global.System.Data.DataColumn
        
        Private columnNettolfd As Global.System.Data.DataColumn
        
        Private columnNettoeinmal As Global.System.Data.DataColumn
        
        Private columnVersorgungsbezug As Global.System.Data.DataColumn
        
        Private columnErstbezugsjahr As Global.System.Data.DataColumn
        
        Private columnVbezerstjahr As Global.System.Data.DataColumn
        
        Private columnSonsterstjahr As Global.System.Data.DataColumn
        
        Private columnAbfindungEinmal As Global.System.Data.DataColumn
        
        Private columnSterbegeld As Global.System.Data.DataColumn
        
        Private columnSonstVB As Global.System.Data.DataColumn
        
        Private columnAbfindungVB As Global.System.Data.DataColumn
        
        Private columnJubiläumVB As Global.System.Data.DataColumn
        
        Private columnAustritt As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnUmlageU1 As Global.System.Data.DataColumn
        
        Private columnUmlageU2 As Global.System.Data.DataColumn
        
        Private columnBgruppeKV As Global.System.Data.DataColumn
        
        Private columnBgruppeRV As Global.System.Data.DataColumn
        
        Private columnBgruppeAV As Global.System.Data.DataColumn
        
        Private columnBgruppePV As Global.System.Data.DataColumn
        
        Private columnPrivateKV As Global.System.Data.DataColumn
        
        Private columnPrivatePV As Global.System.Data.DataColumn
        
        Private columnAGZuschuss As Global.System.Data.DataColumn
        
        Private columnPVZuschlag As Global.System.Data.DataColumn
        
        Private columnPVSachsen As Global.System.Data.DataColumn
        
        Private columnBBGOst As Global.System.Data.DataColumn
        
        Private columnGleitzoneRV As Global.System.Data.DataColumn
        
        Private columnSVTage As Global.System.Data.DataColumn
        
        Private columnStrasse As Global.System.Data.DataColumn
        
        Private columnPLZ As Global.System.Data.DataColumn
        
        Private columnOrt As Global.System.Data.DataColumn
        
        Private columnVersnr As Global.System.Data.DataColumn
        
        Private columnKrankenkasse As Global.System.Data.DataColumn
        
        Private columnBasisPrivateKV As Global.System.Data.DataColumn
        
        Private columnBasisPrivatePV As Global.System.Data.DataColumn
        
        Private columnSteuerID As Global.System.Data.DataColumn
        
        Private columnGleit2012 As Global.System.Data.DataColumn
        
        Private columnSVBruttoVB As Global.System.Data.DataColumn
        
        Private columnVWLAG As Global.System.Data.DataColumn
        
        Private columnVWLAN As Global.System.Data.DataColumn
        
        Private columnFirmennummer As Global.System.Data.DataColumn
        
        Private columnMehrfach As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Personalstamm"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PersNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VornameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVorname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NachnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNachname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerklasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerklasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeburtsdatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeburtsdatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EintrittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEintritt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KinderfreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKinderfreibetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FaktorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaktor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MinijobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinijob
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KirchensteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MFreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMFreibetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JFreibetragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJFreibetrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GleitzoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGleitzone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuertageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuertage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GehaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGehalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EinmalbezugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinmalbezug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbfindungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbfindung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JubiläumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJubiläum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettolfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettolfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettoeinmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettoeinmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbezugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbezug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ErstbezugsjahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErstbezugsjahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VbezerstjahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVbezerstjahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonsterstjahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonsterstjahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbfindungEinmalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbfindungEinmal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SterbegeldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSterbegeld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SonstVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSonstVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AbfindungVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbfindungVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JubiläumVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJubiläumVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AustrittColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAustritt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BemerkungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBemerkung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UmlageU1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmlageU1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UmlageU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnUmlageU2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BgruppeKVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBgruppeKV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BgruppeRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBgruppeRV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BgruppeAVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBgruppeAV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BgruppePVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBgruppePV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrivateKVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivateKV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrivatePVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrivatePV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGZuschussColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGZuschuss
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVZuschlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVZuschlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVSachsenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVSachsen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BBGOstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBBGOst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GleitzoneRVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGleitzoneRV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SVTageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVTage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KrankenkasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKrankenkasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BasisPrivateKVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasisPrivateKV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BasisPrivatePVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBasisPrivatePV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Gleit2012Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGleit2012
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SVBruttoVBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSVBruttoVB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VWLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVWLAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VWLANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVWLAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FirmennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmennummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MehrfachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMehrfach
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As PersonalstammRow
            Get
                Return CType(Me.Rows(index),PersonalstammRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowChanging As PersonalstammRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowChanged As PersonalstammRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowDeleting As PersonalstammRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PersonalstammRowDeleted As PersonalstammRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPersonalstammRow(ByVal row As PersonalstammRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPersonalstammRow( _
                    ByVal Vorname As String,  _
                    ByVal Nachname As String,  _
                    ByVal Steuerklasse As Integer,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Eintritt As Date,  _
                    ByVal Kinderfreibetrag As Double,  _
                    ByVal Faktor As Double,  _
                    ByVal Minijob As Boolean,  _
                    ByVal Kirchensteuer As String,  _
                    ByVal MFreibetrag As Integer,  _
                    ByVal JFreibetrag As Integer,  _
                    ByVal Pausteuer As Boolean,  _
                    ByVal Gleitzone As Boolean,  _
                    ByVal Steuertage As Integer,  _
                    ByVal Gehalt As Double,  _
                    ByVal Einmalbezug As Double,  _
                    ByVal Abfindung As Double,  _
                    ByVal Jubiläum As Double,  _
                    ByVal Nettolfd As Double,  _
                    ByVal Nettoeinmal As Double,  _
                    ByVal Versorgungsbezug As Double,  _
                    ByVal Erstbezugsjahr As String,  _
                    ByVal Vbezerstjahr As Double,  _
                    ByVal Sonsterstjahr As Double,  _
                    ByVal AbfindungEinmal As Double,  _
                    ByVal Sterbegeld As Double,  _
                    ByVal SonstVB As Double,  _
                    ByVal AbfindungVB As Double,  _
                    ByVal JubiläumVB As Double,  _
                    ByVal Austritt As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal UmlageU1 As Double,  _
                    ByVal UmlageU2 As Double,  _
                    ByVal BgruppeKV As String,  _
                    ByVal BgruppeRV As String,  _
                    ByVal BgruppeAV As String,  _
                    ByVal BgruppePV As String,  _
                    ByVal PrivateKV As Double,  _
                    ByVal PrivatePV As Double,  _
                    ByVal AGZuschuss As Boolean,  _
                    ByVal PVZuschlag As Boolean,  _
                    ByVal PVSachsen As Boolean,  _
                    ByVal BBGOst As Boolean,  _
                    ByVal GleitzoneRV As Boolean,  _
                    ByVal SVTage As Integer,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal Versnr As String,  _
                    ByVal Krankenkasse As String,  _
                    ByVal BasisPrivateKV As Double,  _
                    ByVal BasisPrivatePV As Double,  _
                    ByVal SteuerID As Long,  _
                    ByVal Gleit2012 As Boolean,  _
                    ByVal SVBruttoVB As Double,  _
                    ByVal VWLAG As Double,  _
                    ByVal VWLAN As Double,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal Mehrfach As Boolean) As PersonalstammRow
            Dim rowPersonalstammRow As PersonalstammRow = CType(Me.NewRow,PersonalstammRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Vorname, Nachname, Steuerklasse, Geburtsdatum, Eintritt, Kinderfreibetrag, Faktor, Minijob, Kirchensteuer, MFreibetrag, JFreibetrag, Pausteuer, Gleitzone, Steuertage, Gehalt, Einmalbezug, Abfindung, Jubiläum, Nettolfd, Nettoeinmal, Versorgungsbezug, Erstbezugsjahr, Vbezerstjahr, Sonsterstjahr, AbfindungEinmal, Sterbegeld, SonstVB, AbfindungVB, JubiläumVB, Austritt, Bemerkung, UmlageU1, UmlageU2, BgruppeKV, BgruppeRV, BgruppeAV, BgruppePV, PrivateKV, PrivatePV, AGZuschuss, PVZuschlag, PVSachsen, BBGOst, GleitzoneRV, SVTage, Strasse, PLZ, Ort, Versnr, Krankenkasse, BasisPrivateKV, BasisPrivatePV, SteuerID, Gleit2012, SVBruttoVB, VWLAG, VWLAN, Firmennummer, Mehrfach}
            rowPersonalstammRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPersonalstammRow)
            Return rowPersonalstammRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByPersNummer(ByVal PersNummer As Integer) As PersonalstammRow
            Return CType(Me.Rows.Find(New Object() {PersNummer}),PersonalstammRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PersonalstammDataTable = CType(MyBase.Clone,PersonalstammDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PersonalstammDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPersNummer = MyBase.Columns("PersNummer")
            Me.columnVorname = MyBase.Columns("Vorname")
            Me.columnNachname = MyBase.Columns("Nachname")
            Me.columnSteuerklasse = MyBase.Columns("Steuerklasse")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnEintritt = MyBase.Columns("Eintritt")
            Me.columnKinderfreibetrag = MyBase.Columns("Kinderfreibetrag")
            Me.columnFaktor = MyBase.Columns("Faktor")
            Me.columnMinijob = MyBase.Columns("Minijob")
            Me.columnKirchensteuer = MyBase.Columns("Kirchensteuer")
            Me.columnMFreibetrag = MyBase.Columns("MFreibetrag")
            Me.columnJFreibetrag = MyBase.Columns("JFreibetrag")
            Me.columnPausteuer = MyBase.Columns("Pausteuer")
            Me.columnGleitzone = MyBase.Columns("Gleitzone")
            Me.columnSteuertage = MyBase.Columns("Steuertage")
            Me.columnGehalt = MyBase.Columns("Gehalt")
            Me.columnEinmalbezug = MyBase.Columns("Einmalbezug")
            Me.columnAbfindung = MyBase.Columns("Abfindung")
            Me.columnJubiläum = MyBase.Columns("Jubiläum")
            Me.columnNettolfd = MyBase.Columns("Nettolfd")
            Me.columnNettoeinmal = MyBase.Columns("Nettoeinmal")
            Me.columnVersorgungsbezug = MyBase.Columns("Versorgungsbezug")
            Me.columnErstbezugsjahr = MyBase.Columns("Erstbezugsjahr")
            Me.columnVbezerstjahr = MyBase.Columns("Vbezerstjahr")
            Me.columnSonsterstjahr = MyBase.Columns("Sonsterstjahr")
            Me.columnAbfindungEinmal = MyBase.Columns("AbfindungEinmal")
            Me.columnSterbegeld = MyBase.Columns("Sterbegeld")
            Me.columnSonstVB = MyBase.Columns("SonstVB")
            Me.columnAbfindungVB = MyBase.Columns("AbfindungVB")
            Me.columnJubiläumVB = MyBase.Columns("JubiläumVB")
            Me.columnAustritt = MyBase.Columns("Austritt")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnUmlageU1 = MyBase.Columns("UmlageU1")
            Me.columnUmlageU2 = MyBase.Columns("UmlageU2")
            Me.columnBgruppeKV = MyBase.Columns("BgruppeKV")
            Me.columnBgruppeRV = MyBase.Columns("BgruppeRV")
            Me.columnBgruppeAV = MyBase.Columns("BgruppeAV")
            Me.columnBgruppePV = MyBase.Columns("BgruppePV")
            Me.columnPrivateKV = MyBase.Columns("PrivateKV")
            Me.columnPrivatePV = MyBase.Columns("PrivatePV")
            Me.columnAGZuschuss = MyBase.Columns("AGZuschuss")
            Me.columnPVZuschlag = MyBase.Columns("PVZuschlag")
            Me.columnPVSachsen = MyBase.Columns("PVSachsen")
            Me.columnBBGOst = MyBase.Columns("BBGOst")
            Me.columnGleitzoneRV = MyBase.Columns("GleitzoneRV")
            Me.columnSVTage = MyBase.Columns("SVTage")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnVersnr = MyBase.Columns("Versnr")
            Me.columnKrankenkasse = MyBase.Columns("Krankenkasse")
            Me.columnBasisPrivateKV = MyBase.Columns("BasisPrivateKV")
            Me.columnBasisPrivatePV = MyBase.Columns("BasisPrivatePV")
            Me.columnSteuerID = MyBase.Columns("SteuerID")
            Me.columnGleit2012 = MyBase.Columns("Gleit2012")
            Me.columnSVBruttoVB = MyBase.Columns("SVBruttoVB")
            Me.columnVWLAG = MyBase.Columns("VWLAG")
            Me.columnVWLAN = MyBase.Columns("VWLAN")
            Me.columnFirmennummer = MyBase.Columns("Firmennummer")
            Me.columnMehrfach = MyBase.Columns("Mehrfach")
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PersonalstammRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PersonalstammRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PersonalstammRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PersonalstammRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class LohnkontoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As LohnkontoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As LohnkontoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As LohnkontoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class ReportRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ReportRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As ReportRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As ReportRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class FirmenstammRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As FirmenstammRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As FirmenstammRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As FirmenstammRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
