Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVBruttoJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVBruttoJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVBruttoJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVBruttoJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVBruttoJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVBruttoJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVANantJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVANantJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVANantJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVANantJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVANantJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVANantJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVANantJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVANantJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerANJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerANJahr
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
        Public ReadOnly Property KrankenkasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKrankenkasse
            End Get
        End Property
        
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
        Public ReadOnly Property StrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrasse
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
        Public ReadOnly Property SteuerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrwKVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrwKV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FrwPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrwPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGZuschKVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGZuschKV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AGZuschPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAGZuschPV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuszahlungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuszahlung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuszahlungLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuszahlungLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AuszahlungEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuszahlungEin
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
        Public ReadOnly Property VersbezJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersbezJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersbruttoJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersbruttoJahr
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
        Public ReadOnly Property VWLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVWLAG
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
        Public ReadOnly Property FirmennameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmenname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TelefaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PStrasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPStrasse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PPLZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPPLZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property POrtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOrt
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ReportRow
            Get
                Return CType(Me.Rows(index),ReportRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddReportRow(ByVal row As ReportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddReportRow( _
                    ByVal Persnr As Integer,  _
                    ByVal Jahr As Integer,  _
                    ByVal Monat As String,  _
                    ByVal Geburtsdatum As Date,  _
                    ByVal Eintritt As Date,  _
                    ByVal Steuerklasse As Integer,  _
                    ByVal Kinderfreibetrag As Double,  _
                    ByVal Faktor As Double,  _
                    ByVal Kirchensteuer As String,  _
                    ByVal MFreibetrag As Integer,  _
                    ByVal JFreibetrag As Integer,  _
                    ByVal LktoID As Integer,  _
                    ByVal Gleitzone As Boolean,  _
                    ByVal Minijob As Boolean,  _
                    ByVal Pausteuer As Boolean,  _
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
                    ByVal Steuerbrutto As Double,  _
                    ByVal Versorgungsbrutto As Double,  _
                    ByVal Lohnsteuer As Double,  _
                    ByVal SteuerbruttoLfd As Double,  _
                    ByVal SteuerbruttoEin As Double,  _
                    ByVal SteuerbruttoMehr As Double,  _
                    ByVal VersorgungsbruttoLfd As Double,  _
                    ByVal VersorgungsbruttoEin As Double,  _
                    ByVal VersorgungsbruttoMehr As Double,  _
                    ByVal NettobruttoLfd As Double,  _
                    ByVal NettobruttoEin As Double,  _
                    ByVal LohnsteuerLfd As Double,  _
                    ByVal LohnsteuerEin As Double,  _
                    ByVal LohnsteuerMehr As Double,  _
                    ByVal KirchensteuerGes As Double,  _
                    ByVal KirchensteuerLfd As Double,  _
                    ByVal KirchensteuerEin As Double,  _
                    ByVal KirchensteuerMehr As Double,  _
                    ByVal Solizuschlag As Double,  _
                    ByVal SolizuschlagLfd As Double,  _
                    ByVal SolizuschlagEin As Double,  _
                    ByVal SolizuschlagMehr As Double,  _
                    ByVal PausteuerAN As Double,  _
                    ByVal PausteuerANLfd As Double,  _
                    ByVal PausteuerANEin As Double,  _
                    ByVal PausteuerAG As Double,  _
                    ByVal PausteuerAGLfd As Double,  _
                    ByVal PausteuerAGEin As Double,  _
                    ByVal Nettolohn As Double,  _
                    ByVal Austritt As String,  _
                    ByVal NettolohnLfd As Double,  _
                    ByVal NettolohnEin As Double,  _
                    ByVal InsolvenzGes As Double,  _
                    ByVal InsolvenzLfd As Double,  _
                    ByVal InsolvenzEin As Double,  _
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
                    ByVal KVBrutto As Double,  _
                    ByVal RVBrutto As Double,  _
                    ByVal AVBrutto As Double,  _
                    ByVal PVBrutto As Double,  _
                    ByVal KVBruttolfd As Double,  _
                    ByVal KVBruttoein As Double,  _
                    ByVal RVBruttolfd As Double,  _
                    ByVal RVBruttoein As Double,  _
                    ByVal AVBruttolfd As Double,  _
                    ByVal AVBruttoein As Double,  _
                    ByVal PVBruttolfd As Double,  _
                    ByVal PVBruttoein As Double,  _
                    ByVal KVGleitbrutto As Double,  _
                    ByVal RVGleitbrutto As Double,  _
                    ByVal AVGleitbrutto As Double,  _
                    ByVal PVGleitbrutto As Double,  _
                    ByVal KVANant As Double,  _
                    ByVal KVANantlfd As Double,  _
                    ByVal KVANantein As Double,  _
                    ByVal RVANant As Double,  _
                    ByVal RVANantlfd As Double,  _
                    ByVal RVANantein As Double,  _
                    ByVal AVANant As Double,  _
                    ByVal AVANantlfd As Double,  _
                    ByVal AVANantein As Double,  _
                    ByVal PVANant As Double,  _
                    ByVal PVANantlfd As Double,  _
                    ByVal PVANantein As Double,  _
                    ByVal KVAGant As Double,  _
                    ByVal KVAGantlfd As Double,  _
                    ByVal KVAGantein As Double,  _
                    ByVal RVAGant As Double,  _
                    ByVal RVAGantlfd As Double,  _
                    ByVal RVAGantein As Double,  _
                    ByVal AVAGant As Double,  _
                    ByVal AVAGantlfd As Double,  _
                    ByVal AVAGantein As Double,  _
                    ByVal PVAGant As Double,  _
                    ByVal PVAGantlfd As Double,  _
                    ByVal PVAGantein As Double,  _
                    ByVal KVANProzent As Double,  _
                    ByVal KVAGProzent As Double,  _
                    ByVal RVANProzent As Double,  _
                    ByVal RVAGProzent As Double,  _
                    ByVal AVANProzent As Double,  _
                    ByVal AVAGProzent As Double,  _
                    ByVal PVANProzent As Double,  _
                    ByVal PVAGProzent As Double,  _
                    ByVal InsolvProzent As Double,  _
                    ByVal U1Prozent As Double,  _
                    ByVal U1Beitrag As Double,  _
                    ByVal U2Prozent As Double,  _
                    ByVal U2Beitrag As Double,  _
                    ByVal GehaltJahr As Double,  _
                    ByVal EinmalbezugJahr As Double,  _
                    ByVal NettolfdJahr As Double,  _
                    ByVal NettoeinmalJahr As Double,  _
                    ByVal LohnsteuerJahr As Double,  _
                    ByVal SolizuschlagJahr As Double,  _
                    ByVal KirchensteuerJahr As Double,  _
                    ByVal SteuerbruttoJahr As Double,  _
                    ByVal KVBruttoJahr As Double,  _
                    ByVal RVBruttoJahr As Double,  _
                    ByVal AVBruttoJahr As Double,  _
                    ByVal PVBruttoJahr As Double,  _
                    ByVal KVANantJahr As Double,  _
                    ByVal RVANantJahr As Double,  _
                    ByVal AVANantJahr As Double,  _
                    ByVal PVANantJahr As Double,  _
                    ByVal PausteuerANJahr As Double,  _
                    ByVal BasisPrivateKV As Double,  _
                    ByVal BasisPrivatePV As Double,  _
                    ByVal Krankenkasse As String,  _
                    ByVal PersNummer As Integer,  _
                    ByVal Vorname As String,  _
                    ByVal Nachname As String,  _
                    ByVal Strasse As String,  _
                    ByVal Ort As String,  _
                    ByVal Versnr As String,  _
                    ByVal SteuerID As Long,  _
                    ByVal FrwKV As Double,  _
                    ByVal FrwPV As Double,  _
                    ByVal AGZuschKV As Double,  _
                    ByVal AGZuschPV As Double,  _
                    ByVal Auszahlung As Double,  _
                    ByVal AuszahlungLfd As Double,  _
                    ByVal AuszahlungEin As Double,  _
                    ByVal SVBruttoVB As Double,  _
                    ByVal VersbezJahr As Double,  _
                    ByVal VersbruttoJahr As Double,  _
                    ByVal VWLAN As Double,  _
                    ByVal VWLAG As Double,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal Firmenname As String,  _
                    ByVal Plz As String,  _
                    ByVal Telefon As String,  _
                    ByVal Telefax As String,  _
                    ByVal EMail As String,  _
                    ByVal PStrasse As String,  _
                    ByVal PPLZ As String,  _
                    ByVal POrt As String,  _
                    ByVal Mehrfach As Boolean) As ReportRow
            Dim rowReportRow As ReportRow = CType(Me.NewRow,ReportRow)
            Dim columnValuesArray() As Object = New Object() {Persnr, Jahr, Monat, Geburtsdatum, Eintritt, Steuerklasse, Kinderfreibetrag, Faktor, Kirchensteuer, MFreibetrag, JFreibetrag, LktoID, Gleitzone, Minijob, Pausteuer, Steuertage, Gehalt, Einmalbezug, Abfindung, Jubiläum, Nettolfd, Nettoeinmal, Versorgungsbezug, Erstbezugsjahr, Vbezerstjahr, Sonsterstjahr, AbfindungEinmal, Sterbegeld, SonstVB, AbfindungVB, JubiläumVB, Steuerbrutto, Versorgungsbrutto, Lohnsteuer, SteuerbruttoLfd, SteuerbruttoEin, SteuerbruttoMehr, VersorgungsbruttoLfd, VersorgungsbruttoEin, VersorgungsbruttoMehr, NettobruttoLfd, NettobruttoEin, LohnsteuerLfd, LohnsteuerEin, LohnsteuerMehr, KirchensteuerGes, KirchensteuerLfd, KirchensteuerEin, KirchensteuerMehr, Solizuschlag, SolizuschlagLfd, SolizuschlagEin, SolizuschlagMehr, PausteuerAN, PausteuerANLfd, PausteuerANEin, PausteuerAG, PausteuerAGLfd, PausteuerAGEin, Nettolohn, Austritt, NettolohnLfd, NettolohnEin, InsolvenzGes, InsolvenzLfd, InsolvenzEin, BgruppeKV, BgruppeRV, BgruppeAV, BgruppePV, PrivateKV, PrivatePV, AGZuschuss, PVZuschlag, PVSachsen, BBGOst, GleitzoneRV, SVTage, KVBrutto, RVBrutto, AVBrutto, PVBrutto, KVBruttolfd, KVBruttoein, RVBruttolfd, RVBruttoein, AVBruttolfd, AVBruttoein, PVBruttolfd, PVBruttoein, KVGleitbrutto, RVGleitbrutto, AVGleitbrutto, PVGleitbrutto, KVANant, KVANantlfd, KVANantein, RVANant, RVANantlfd, RVANantein, AVANant, AVANantlfd, AVANantein, PVANant, PVANantlfd, PVANantein, KVAGant, KVAGantlfd, KVAGantein, RVAGant, RVAGantlfd, RVAGantein, AVAGant, AVAGantlfd, AVAGantein, PVAGant, PVAGantlfd, PVAGantein, KVANProzent, KVAGProzent, RVANProzent, RVAGProzent, AVANProzent, AVAGProzent, PVANProzent, PVAGProzent, InsolvProzent, U1Prozent, U1Beitrag, U2Prozent, U2Beitrag, GehaltJahr, EinmalbezugJahr, NettolfdJahr, NettoeinmalJahr, LohnsteuerJahr, SolizuschlagJahr, KirchensteuerJahr, SteuerbruttoJahr, KVBruttoJahr, RVBruttoJahr, AVBruttoJahr, PVBruttoJahr, KVANantJahr, RVANantJahr, AVANantJahr, PVANantJahr, PausteuerANJahr, BasisPrivateKV, BasisPrivatePV, Krankenkasse, PersNummer, Vorname, Nachname, Strasse, Ort, Versnr, SteuerID, FrwKV, FrwPV, AGZuschKV, AGZuschPV, Auszahlung, AuszahlungLfd, AuszahlungEin, SVBruttoVB, VersbezJahr, VersbruttoJahr, VWLAN, VWLAG, Firmennummer, Firmenname, Plz, Telefon, Telefax, EMail, PStrasse, PPLZ, POrt, Mehrfach}
            rowReportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReportRow)
            Return rowReportRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReportDataTable = CType(MyBase.Clone,ReportDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReportDataTable
        End Function
        
    End Class
    
End Class
