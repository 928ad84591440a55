Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LohnkontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LohnkontoRow)
        
        Private columnPersnr As Global.System.Data.DataColumn
        
        Private columnJahr As Global.System.Data.DataColumn
        
        Private columnMonat As Global.System.Data.DataColumn
        
        Private columnGeburtsdatum As Global.System.Data.DataColumn
        
        Private columnEintritt As Global.System.Data.DataColumn
        
        Private columnSteuerklasse As Global.System.Data.DataColumn
        
        Private columnKinderfreibetrag As Global.System.Data.DataColumn
        
        Private columnFaktor As Global.System.Data.DataColumn
        
        Private columnKirchensteuer As Global.System.Data.DataColumn
        
        Private columnMFreibetrag As Global.System.Data.DataColumn
        
        Private columnJFreibetrag As Global.System.Data.DataColumn
        
        Private columnLktoID As Global.System.Data.DataColumn
        
        Private columnGleitzone As Global.System.Data.DataColumn
        
        Private columnMinijob As Global.System.Data.DataColumn
        
        Private columnPausteuer As Global.System.Data.DataColumn
        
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
        
        Private columnSteuerbrutto As Global.System.Data.DataColumn
        
        Private columnVersorgungsbrutto As Global.System.Data.DataColumn
        
        Private columnLohnsteuer As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoLfd As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoEin As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoMehr As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoLfd As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoEin As Global.System.Data.DataColumn
        
        Private columnVersorgungsbruttoMehr As Global.System.Data.DataColumn
        
        Private columnNettobruttoLfd As Global.System.Data.DataColumn
        
        Private columnNettobruttoEin As Global.System.Data.DataColumn
        
        Private columnLohnsteuerLfd As Global.System.Data.DataColumn
        
        Private columnLohnsteuerEin As Global.System.Data.DataColumn
        
        Private columnLohnsteuerMehr As Global.System.Data.DataColumn
        
        Private columnKirchensteuerGes As Global.System.Data.DataColumn
        
        Private columnKirchensteuerLfd As Global.System.Data.DataColumn
        
        Private columnKirchensteuerEin As Global.System.Data.DataColumn
        
        Private columnKirchensteuerMehr As Global.System.Data.DataColumn
        
        Private columnSolizuschlag As Global.System.Data.DataColumn
        
        Private columnSolizuschlagLfd As Global.System.Data.DataColumn
        
        Private columnSolizuschlagEin As Global.System.Data.DataColumn
        
        Private columnSolizuschlagMehr As Global.System.Data.DataColumn
        
        Private columnPausteuerAN As Global.System.Data.DataColumn
        
        Private columnPausteuerANLfd As Global.System.Data.DataColumn
        
        Private columnPausteuerANEin As Global.System.Data.DataColumn
        
        Private columnPausteuerAG As Global.System.Data.DataColumn
        
        Private columnPausteuerAGLfd As Global.System.Data.DataColumn
        
        Private columnPausteuerAGEin As Global.System.Data.DataColumn
        
        Private columnNettolohn As Global.System.Data.DataColumn
        
        Private columnAustritt As Global.System.Data.DataColumn
        
        Private columnNettolohnLfd As Global.System.Data.DataColumn
        
        Private columnNettolohnEin As Global.System.Data.DataColumn
        
        Private columnInsolvenzGes As Global.System.Data.DataColumn
        
        Private columnInsolvenzLfd As Global.System.Data.DataColumn
        
        Private columnInsolvenzEin As Global.System.Data.DataColumn
        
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
        
        Private columnKVBrutto As Global.System.Data.DataColumn
        
        Private columnRVBrutto As Global.System.Data.DataColumn
        
        Private columnAVBrutto As Global.System.Data.DataColumn
        
        Private columnPVBrutto As Global.System.Data.DataColumn
        
        Private columnKVBruttolfd As Global.System.Data.DataColumn
        
        Private columnKVBruttoein As Global.System.Data.DataColumn
        
        Private columnRVBruttolfd As Global.System.Data.DataColumn
        
        Private columnRVBruttoein As Global.System.Data.DataColumn
        
        Private columnAVBruttolfd As Global.System.Data.DataColumn
        
        Private columnAVBruttoein As Global.System.Data.DataColumn
        
        Private columnPVBruttolfd As Global.System.Data.DataColumn
        
        Private columnPVBruttoein As Global.System.Data.DataColumn
        
        Private columnKVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnRVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnAVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnPVGleitbrutto As Global.System.Data.DataColumn
        
        Private columnKVANant As Global.System.Data.DataColumn
        
        Private columnKVANantlfd As Global.System.Data.DataColumn
        
        Private columnKVANantein As Global.System.Data.DataColumn
        
        Private columnRVANant As Global.System.Data.DataColumn
        
        Private columnRVANantlfd As Global.System.Data.DataColumn
        
        Private columnRVANantein As Global.System.Data.DataColumn
        
        Private columnAVANant As Global.System.Data.DataColumn
        
        Private columnAVANantlfd As Global.System.Data.DataColumn
        
        Private columnAVANantein As Global.System.Data.DataColumn
        
        Private columnPVANant As Global.System.Data.DataColumn
        
        Private columnPVANantlfd As Global.System.Data.DataColumn
        
        Private columnPVANantein As Global.System.Data.DataColumn
        
        Private columnKVAGant As Global.System.Data.DataColumn
        
        Private columnKVAGantlfd As Global.System.Data.DataColumn
        
        Private columnKVAGantein As Global.System.Data.DataColumn
        
        Private columnRVAGant As Global.System.Data.DataColumn
        
        Private columnRVAGantlfd As Global.System.Data.DataColumn
        
        Private columnRVAGantein As Global.System.Data.DataColumn
        
        Private columnAVAGant As Global.System.Data.DataColumn
        
        Private columnAVAGantlfd As Global.System.Data.DataColumn
        
        Private columnAVAGantein As Global.System.Data.DataColumn
        
        Private columnPVAGant As Global.System.Data.DataColumn
        
        Private columnPVAGantlfd As Global.System.Data.DataColumn
        
        Private columnPVAGantein As Global.System.Data.DataColumn
        
        Private columnKVANProzent As Global.System.Data.DataColumn
        
        Private columnKVAGProzent As Global.System.Data.DataColumn
        
        Private columnRVANProzent As Global.System.Data.DataColumn
        
        Private columnRVAGProzent As Global.System.Data.DataColumn
        
        Private columnAVANProzent As Global.System.Data.DataColumn
        
        Private columnAVAGProzent As Global.System.Data.DataColumn
        
        Private columnPVANProzent As Global.System.Data.DataColumn
        
        Private columnPVAGProzent As Global.System.Data.DataColumn
        
        Private columnInsolvProzent As Global.System.Data.DataColumn
        
        Private columnU1Prozent As Global.System.Data.DataColumn
        
        Private columnU1Beitrag As Global.System.Data.DataColumn
        
        Private columnU2Prozent As Global.System.Data.DataColumn
        
        Private columnU2Beitrag As Global.System.Data.DataColumn
        
        Private columnGehaltJahr As Global.System.Data.DataColumn
        
        Private columnEinmalbezugJahr As Global.System.Data.DataColumn
        
        Private columnNettolfdJahr As Global.System.Data.DataColumn
        
        Private columnNettoeinmalJahr As Global.System.Data.DataColumn
        
        Private columnLohnsteuerJahr As Global.System.Data.DataColumn
        
        Private columnSolizuschlagJahr As Global.System.Data.DataColumn
        
        Private columnKirchensteuerJahr As Global.System.Data.DataColumn
        
        Private columnSteuerbruttoJahr As Global.System.Data.DataColumn
        
        Private columnKVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnRVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnAVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnPVBruttoJahr As Global.System.Data.DataColumn
        
        Private columnKVANantJahr As Global.System.Data.DataColumn
        
        Private columnRVANantJahr As Global.System.Data.DataColumn
        
        Private columnAVANantJahr As Global.System.Data.DataColumn
        
        Private columnPVANantJahr As Global.System.Data.DataColumn
        
        Private columnPausteuerANJahr As Global.System.Data.DataColumn
        
        Private columnBasisPrivateKV As Global.System.Data.DataColumn
        
        Private columnBasisPrivatePV As Global.System.Data.DataColumn
        
        Private columnKrankenkasse As Global.System.Data.DataColumn
        
        Private columnFrwKV As Global.System.Data.DataColumn
        
        Private columnFrwPV As Global.System.Data.DataColumn
        
        Private columnAGZuschKV As Global.System.Data.DataColumn
        
        Private columnAGZuschPV As Global.System.Data.DataColumn
        
        Private columnAuszahlung As Global.System.Data.DataColumn
        
        Private columnAuszahlungLfd As Global.System.Data.DataColumn
        
        Private columnAuszahlungEin As Global.System.Data.DataColumn
        
        Private columnGleit2012 As Global.System.Data.DataColumn
        
        Private columnSVBruttoVB As Global.System.Data.DataColumn
        
        Private columnVersbezJahr As Global.System.Data.DataColumn
        
        Private columnVersbruttoJahr As Global.System.Data.DataColumn
        
        Private columnVWLAN As Global.System.Data.DataColumn
        
        Private columnVWLAG As Global.System.Data.DataColumn
        
        Private columnFirmennummer As Global.System.Data.DataColumn
        
        Private columnMehrfach As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Lohnkonto"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PersnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MonatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonat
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
        Public ReadOnly Property SteuerklasseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerklasse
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
        Public ReadOnly Property LktoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLktoID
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
        Public ReadOnly Property MinijobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinijob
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
        Public ReadOnly Property SteuerbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbruttoLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbruttoEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VersorgungsbruttoMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersorgungsbruttoMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettobruttoLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettobruttoLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettobruttoEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettobruttoEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KirchensteuerGesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuerGes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KirchensteuerLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuerLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KirchensteuerEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuerEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KirchensteuerMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuerMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SolizuschlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolizuschlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SolizuschlagLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolizuschlagLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SolizuschlagEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolizuschlagEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SolizuschlagMehrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolizuschlagMehr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerANLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerANLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerANEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerANEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerAG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerAGLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerAGLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PausteuerAGEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPausteuerAGEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettolohnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettolohn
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
        Public ReadOnly Property NettolohnLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettolohnLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettolohnEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettolohnEin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsolvenzGesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolvenzGes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsolvenzLfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolvenzLfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsolvenzEinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolvenzEin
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
        Public ReadOnly Property KVBruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVBrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVBruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVBrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVBruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVBrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVBruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVBrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVBruttolfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVBruttolfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVBruttoeinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVBruttoein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVBruttolfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVBruttolfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVBruttoeinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVBruttoein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVBruttolfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVBruttolfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVBruttoeinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVBruttoein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVBruttolfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVBruttolfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVBruttoeinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVBruttoein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVGleitbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVGleitbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVGleitbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVGleitbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVGleitbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVGleitbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVGleitbruttoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVGleitbrutto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVANantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVANant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVANantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVANantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVANanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVANantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVANantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVANant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVANantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVANantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVANanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVANantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVANantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVANant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVANantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVANantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVANanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVANantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVANantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVANant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVANantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVANantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVANanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVANantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVAGantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVAGant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVAGantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVAGantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVAGanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVAGantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVAGantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVAGant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVAGantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVAGantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVAGanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVAGantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVAGantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVAGant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVAGantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVAGantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVAGanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVAGantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVAGantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVAGant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVAGantlfdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVAGantlfd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVAGanteinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVAGantein
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVANProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVANProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVAGProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVAGProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVANProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVANProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RVAGProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRVAGProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVANProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVANProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AVAGProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVAGProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVANProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVANProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PVAGProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVAGProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InsolvProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsolvProzent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U1ProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU1Prozent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U1BeitragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU1Beitrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U2ProzentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU2Prozent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property U2BeitragColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnU2Beitrag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GehaltJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGehaltJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EinmalbezugJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEinmalbezugJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettolfdJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettolfdJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NettoeinmalJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNettoeinmalJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LohnsteuerJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLohnsteuerJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SolizuschlagJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSolizuschlagJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KirchensteuerJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKirchensteuerJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SteuerbruttoJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSteuerbruttoJahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KVBruttoJahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKVBruttoJahr
            End Get
        End Property
        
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
        Public ReadOnly Property MehrfachColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMehrfach
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LohnkontoRow
        Inherits Global.System.Data.DataRow
        
        Private tableLohnkonto As LohnkontoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLohnkonto = CType(Me.Table,LohnkontoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Persnr() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.PersnrColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.PersnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jahr() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.JahrColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.JahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Monat() As String
            Get
                Return CType(Me(Me.tableLohnkonto.MonatColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.MonatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsdatum() As Date
            Get
                Return CType(Me(Me.tableLohnkonto.GeburtsdatumColumn),Date)
            End Get
            Set
                Me(Me.tableLohnkonto.GeburtsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eintritt() As Date
            Get
                Return CType(Me(Me.tableLohnkonto.EintrittColumn),Date)
            End Get
            Set
                Me(Me.tableLohnkonto.EintrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerklasse() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.SteuerklasseColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerklasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kinderfreibetrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KinderfreibetragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KinderfreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.FaktorColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirchensteuer() As String
            Get
                Return CType(Me(Me.tableLohnkonto.KirchensteuerColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.KirchensteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MFreibetrag() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.MFreibetragColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.MFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreibetrag() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.JFreibetragColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.JFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LktoID() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.LktoIDColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.LktoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gleitzone() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.GleitzoneColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.GleitzoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minijob() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.MinijobColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.MinijobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pausteuer() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuertage() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.SteuertageColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuertageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gehalt() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.GehaltColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.GehaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einmalbezug() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.EinmalbezugColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.EinmalbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Abfindung() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AbfindungColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AbfindungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jubiläum() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.JubiläumColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.JubiläumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettolfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoeinmal() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettoeinmalColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettoeinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbezug() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersorgungsbezugColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersorgungsbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Erstbezugsjahr() As String
            Get
                Return CType(Me(Me.tableLohnkonto.ErstbezugsjahrColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.ErstbezugsjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vbezerstjahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VbezerstjahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VbezerstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonsterstjahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SonsterstjahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SonsterstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungEinmal() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AbfindungEinmalColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AbfindungEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sterbegeld() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SterbegeldColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SterbegeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstVB() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SonstVBColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SonstVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungVB() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AbfindungVBColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AbfindungVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JubiläumVB() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.JubiläumVBColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.JubiläumVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuerbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SteuerbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersorgungsbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersorgungsbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lohnsteuer() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LohnsteuerColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LohnsteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SteuerbruttoLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerbruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SteuerbruttoEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerbruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoMehr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SteuerbruttoMehrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersorgungsbruttoLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersorgungsbruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersorgungsbruttoEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersorgungsbruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersorgungsbruttoMehr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersorgungsbruttoMehrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersorgungsbruttoMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettobruttoLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettobruttoLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettobruttoLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettobruttoEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettobruttoEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettobruttoEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LohnsteuerLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LohnsteuerLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LohnsteuerEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LohnsteuerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerMehr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LohnsteuerMehrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LohnsteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerGes() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KirchensteuerGesColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KirchensteuerGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KirchensteuerLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KirchensteuerLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KirchensteuerEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KirchensteuerEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerMehr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KirchensteuerMehrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KirchensteuerMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Solizuschlag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SolizuschlagColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SolizuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SolizuschlagLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SolizuschlagLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SolizuschlagEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SolizuschlagEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagMehr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SolizuschlagMehrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SolizuschlagMehrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAN() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerANColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerANLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerANLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerANEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerANEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAG() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerAGColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAGLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerAGLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerAGLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerAGEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerAGEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerAGEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolohn() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettolohnColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettolohnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Austritt() As String
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.AustrittColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Austritt in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.AustrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolohnLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettolohnLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettolohnLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolohnEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettolohnEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettolohnEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzGes() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.InsolvenzGesColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.InsolvenzGesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.InsolvenzLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.InsolvenzLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvenzEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.InsolvenzEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.InsolvenzEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeKV() As String
            Get
                Return CType(Me(Me.tableLohnkonto.BgruppeKVColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.BgruppeKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeRV() As String
            Get
                Return CType(Me(Me.tableLohnkonto.BgruppeRVColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.BgruppeRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeAV() As String
            Get
                Return CType(Me(Me.tableLohnkonto.BgruppeAVColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.BgruppeAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppePV() As String
            Get
                Return CType(Me(Me.tableLohnkonto.BgruppePVColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.BgruppePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivateKV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PrivateKVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PrivateKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivatePV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PrivatePVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PrivatePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschuss() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.AGZuschussColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.AGZuschussColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVZuschlag() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.PVZuschlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.PVZuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVSachsen() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.PVSachsenColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.PVSachsenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BBGOst() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.BBGOstColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.BBGOstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GleitzoneRV() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.GleitzoneRVColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.GleitzoneRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SVTage() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.SVTageColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.SVTageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVBruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVBruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVBruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVBruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVBruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttolfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVBruttolfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttoein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVBruttoeinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttolfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVBruttolfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttoein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVBruttoeinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBruttolfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVBruttolfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBruttoein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVBruttoeinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBruttolfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVBruttolfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVBruttolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBruttoein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVBruttoeinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVBruttoeinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVGleitbrutto() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVGleitbruttoColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVGleitbruttoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVANantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVANantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVANantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVANanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVANanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVANantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVANantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVANantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVANanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVANanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVANantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVANantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVANantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVANanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVANanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVANantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVANantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVANantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVANantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVANanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVANanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVAGant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVAGantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVAGantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVAGantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVAGantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVAGantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVAGantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVAGanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVAGanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVAGant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVAGantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVAGantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVAGantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVAGantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVAGantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVAGantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVAGanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVAGanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVAGant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVAGantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVAGantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVAGantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVAGantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVAGantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVAGantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVAGanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVAGanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVAGant() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVAGantColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVAGantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVAGantlfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVAGantlfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVAGantlfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVAGantein() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVAGanteinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVAGanteinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVANProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVANProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVAGProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVAGProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVAGProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVANProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVANProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVAGProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVAGProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVAGProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVANProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVANProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVAGProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVAGProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVAGProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVANProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVANProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVAGProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVAGProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVAGProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property InsolvProzent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.InsolvProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.InsolvProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U1Prozent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.U1ProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.U1ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U1Beitrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.U1BeitragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.U1BeitragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U2Prozent() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.U2ProzentColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.U2ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property U2Beitrag() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.U2BeitragColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.U2BeitragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GehaltJahr() As Double
            Get
                Try 
                    Return CType(Me(Me.tableLohnkonto.GehaltJahrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GehaltJahr in Tabelle Lohnkonto ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLohnkonto.GehaltJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EinmalbezugJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.EinmalbezugJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.EinmalbezugJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettolfdJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettolfdJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettolfdJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NettoeinmalJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.NettoeinmalJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.NettoeinmalJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LohnsteuerJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.LohnsteuerJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.LohnsteuerJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SolizuschlagJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SolizuschlagJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SolizuschlagJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KirchensteuerJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KirchensteuerJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KirchensteuerJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SteuerbruttoJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SteuerbruttoJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SteuerbruttoJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVBruttoJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVBruttoJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVBruttoJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVBruttoJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVBruttoJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVBruttoJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVBruttoJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVBruttoJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVBruttoJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVBruttoJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVBruttoJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVBruttoJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KVANantJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.KVANantJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.KVANantJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RVANantJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.RVANantJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.RVANantJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AVANantJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AVANantJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AVANantJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVANantJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PVANantJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PVANantJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PausteuerANJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.PausteuerANJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.PausteuerANJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BasisPrivateKV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.BasisPrivateKVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.BasisPrivateKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BasisPrivatePV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.BasisPrivatePVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.BasisPrivatePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Krankenkasse() As String
            Get
                Return CType(Me(Me.tableLohnkonto.KrankenkasseColumn),String)
            End Get
            Set
                Me(Me.tableLohnkonto.KrankenkasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrwKV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.FrwKVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.FrwKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FrwPV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.FrwPVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.FrwPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschKV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AGZuschKVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AGZuschKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschPV() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AGZuschPVColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AGZuschPVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Auszahlung() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AuszahlungColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AuszahlungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AuszahlungLfd() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AuszahlungLfdColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AuszahlungLfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AuszahlungEin() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.AuszahlungEinColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.AuszahlungEinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gleit2012() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.Gleit2012Column),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.Gleit2012Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SVBruttoVB() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.SVBruttoVBColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.SVBruttoVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersbezJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersbezJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersbezJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VersbruttoJahr() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VersbruttoJahrColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VersbruttoJahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VWLAN() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VWLANColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VWLANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VWLAG() As Double
            Get
                Return CType(Me(Me.tableLohnkonto.VWLAGColumn),Double)
            End Get
            Set
                Me(Me.tableLohnkonto.VWLAGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Firmennummer() As Integer
            Get
                Return CType(Me(Me.tableLohnkonto.FirmennummerColumn),Integer)
            End Get
            Set
                Me(Me.tableLohnkonto.FirmennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mehrfach() As Boolean
            Get
                Return CType(Me(Me.tableLohnkonto.MehrfachColumn),Boolean)
            End Get
            Set
                Me(Me.tableLohnkonto.MehrfachColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PersonalstammRow() As PersonalstammRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_Personalstamm_Lohnkonto")),PersonalstammRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_Personalstamm_Lohnkonto"))
            End Set
        End Property
    End Class
    
End Class
