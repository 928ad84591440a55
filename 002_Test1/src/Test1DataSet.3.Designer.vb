Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LohnkontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LohnkontoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowChanging As LohnkontoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowChanged As LohnkontoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowDeleting As LohnkontoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LohnkontoRowDeleted As LohnkontoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLohnkontoRow(ByVal row As LohnkontoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLohnkontoRow( _
                    ByVal parentPersonalstammRowByFK_Personalstamm_Lohnkonto As PersonalstammRow,  _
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
                    ByVal FrwKV As Double,  _
                    ByVal FrwPV As Double,  _
                    ByVal AGZuschKV As Double,  _
                    ByVal AGZuschPV As Double,  _
                    ByVal Auszahlung As Double,  _
                    ByVal AuszahlungLfd As Double,  _
                    ByVal AuszahlungEin As Double,  _
                    ByVal Gleit2012 As Boolean,  _
                    ByVal SVBruttoVB As Double,  _
                    ByVal VersbezJahr As Double,  _
                    ByVal VersbruttoJahr As Double,  _
                    ByVal VWLAN As Double,  _
                    ByVal VWLAG As Double,  _
                    ByVal Firmennummer As Integer,  _
                    ByVal Mehrfach As Boolean) As LohnkontoRow
            Dim rowLohnkontoRow As LohnkontoRow = CType(Me.NewRow,LohnkontoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Jahr, Monat, Geburtsdatum, Eintritt, Steuerklasse, Kinderfreibetrag, Faktor, Kirchensteuer, MFreibetrag, JFreibetrag, Nothing, Gleitzone, Minijob, Pausteuer, Steuertage, Gehalt, Einmalbezug, Abfindung, Jubiläum, Nettolfd, Nettoeinmal, Versorgungsbezug, Erstbezugsjahr, Vbezerstjahr, Sonsterstjahr, AbfindungEinmal, Sterbegeld, SonstVB, AbfindungVB, JubiläumVB, Steuerbrutto, Versorgungsbrutto, Lohnsteuer, SteuerbruttoLfd, SteuerbruttoEin, SteuerbruttoMehr, VersorgungsbruttoLfd, VersorgungsbruttoEin, VersorgungsbruttoMehr, NettobruttoLfd, NettobruttoEin, LohnsteuerLfd, LohnsteuerEin, LohnsteuerMehr, KirchensteuerGes, KirchensteuerLfd, KirchensteuerEin, KirchensteuerMehr, Solizuschlag, SolizuschlagLfd, SolizuschlagEin, SolizuschlagMehr, PausteuerAN, PausteuerANLfd, PausteuerANEin, PausteuerAG, PausteuerAGLfd, PausteuerAGEin, Nettolohn, Austritt, NettolohnLfd, NettolohnEin, InsolvenzGes, InsolvenzLfd, InsolvenzEin, BgruppeKV, BgruppeRV, BgruppeAV, BgruppePV, PrivateKV, PrivatePV, AGZuschuss, PVZuschlag, PVSachsen, BBGOst, GleitzoneRV, SVTage, KVBrutto, RVBrutto, AVBrutto, PVBrutto, KVBruttolfd, KVBruttoein, RVBruttolfd, RVBruttoein, AVBruttolfd, AVBruttoein, PVBruttolfd, PVBruttoein, KVGleitbrutto, RVGleitbrutto, AVGleitbrutto, PVGleitbrutto, KVANant, KVANantlfd, KVANantein, RVANant, RVANantlfd, RVANantein, AVANant, AVANantlfd, AVANantein, PVANant, PVANantlfd, PVANantein, KVAGant, KVAGantlfd, KVAGantein, RVAGant, RVAGantlfd, RVAGantein, AVAGant, AVAGantlfd, AVAGantein, PVAGant, PVAGantlfd, PVAGantein, KVANProzent, KVAGProzent, RVANProzent, RVAGProzent, AVANProzent, AVAGProzent, PVANProzent, PVAGProzent, InsolvProzent, U1Prozent, U1Beitrag, U2Prozent, U2Beitrag, GehaltJahr, EinmalbezugJahr, NettolfdJahr, NettoeinmalJahr, LohnsteuerJahr, SolizuschlagJahr, KirchensteuerJahr, SteuerbruttoJahr, KVBruttoJahr, RVBruttoJahr, AVBruttoJahr, PVBruttoJahr, KVANantJahr, RVANantJahr, AVANantJahr, PVANantJahr, PausteuerANJahr, BasisPrivateKV, BasisPrivatePV, Krankenkasse, FrwKV, FrwPV, AGZuschKV, AGZuschPV, Auszahlung, AuszahlungLfd, AuszahlungEin, Gleit2012, SVBruttoVB, VersbezJahr, VersbruttoJahr, VWLAN, VWLAG, Firmennummer, Mehrfach}
            If (Not (parentPersonalstammRowByFK_Personalstamm_Lohnkonto) Is Nothing) Then
                columnValuesArray(0) = parentPersonalstammRowByFK_Personalstamm_Lohnkonto(0)
            End If
            rowLohnkontoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLohnkontoRow)
            Return rowLohnkontoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByLktoID(ByVal LktoID As Integer) As LohnkontoRow
            Return CType(Me.Rows.Find(New Object() {LktoID}),LohnkontoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LohnkontoDataTable = CType(MyBase.Clone,LohnkontoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LohnkontoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPersnr = MyBase.Columns("Persnr")
            Me.columnJahr = MyBase.Columns("Jahr")
            Me.columnMonat = MyBase.Columns("Monat")
            Me.columnGeburtsdatum = MyBase.Columns("Geburtsdatum")
            Me.columnEintritt = MyBase.Columns("Eintritt")
            Me.columnSteuerklasse = MyBase.Columns("Steuerklasse")
            Me.columnKinderfreibetrag = MyBase.Columns("Kinderfreibetrag")
            Me.columnFaktor = MyBase.Columns("Faktor")
            Me.columnKirchensteuer = MyBase.Columns("Kirchensteuer")
            Me.columnMFreibetrag = MyBase.Columns("MFreibetrag")
            Me.columnJFreibetrag = MyBase.Columns("JFreibetrag")
            Me.columnLktoID = MyBase.Columns("LktoID")
            Me.columnGleitzone = MyBase.Columns("Gleitzone")
            Me.columnMinijob = MyBase.Columns("Minijob")
            Me.columnPausteuer = MyBase.Columns("Pausteuer")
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
            Me.columnSteuerbrutto = MyBase.Columns("Steuerbrutto")
            Me.columnVersorgungsbrutto = MyBase.Columns("Versorgungsbrutto")
            Me.columnLohnsteuer = MyBase.Columns("Lohnsteuer")
            Me.columnSteuerbruttoLfd = MyBase.Columns("SteuerbruttoLfd")
            Me.columnSteuerbruttoEin = MyBase.Columns("SteuerbruttoEin")
            Me.columnSteuerbruttoMehr = MyBase.Columns("SteuerbruttoMehr")
            Me.columnVersorgungsbruttoLfd = MyBase.Columns("VersorgungsbruttoLfd")
            Me.columnVersorgungsbruttoEin = MyBase.Columns("VersorgungsbruttoEin")
            Me.columnVersorgungsbruttoMehr = MyBase.Columns("VersorgungsbruttoMehr")
            Me.columnNettobruttoLfd = MyBase.Columns("NettobruttoLfd")
            Me.columnNettobruttoEin = MyBase.Columns("NettobruttoEin")
            Me.columnLohnsteuerLfd = MyBase.Columns("LohnsteuerLfd")
            Me.columnLohnsteuerEin = MyBase.Columns("LohnsteuerEin")
            Me.columnLohnsteuerMehr = MyBase.Columns("LohnsteuerMehr")
            Me.columnKirchensteuerGes = MyBase.Columns("KirchensteuerGes")
            Me.columnKirchensteuerLfd = MyBase.Columns("KirchensteuerLfd")
            Me.columnKirchensteuerEin = MyBase.Columns("KirchensteuerEin")
            Me.columnKirchensteuerMehr = MyBase.Columns("KirchensteuerMehr")
            Me.columnSolizuschlag = MyBase.Columns("Solizuschlag")
            Me.columnSolizuschlagLfd = MyBase.Columns("SolizuschlagLfd")
            Me.columnSolizuschlagEin = MyBase.Columns("SolizuschlagEin")
            Me.columnSolizuschlagMehr = MyBase.Columns("SolizuschlagMehr")
            Me.columnPausteuerAN = MyBase.Columns("PausteuerAN")
            Me.columnPausteuerANLfd = MyBase.Columns("PausteuerANLfd")
            Me.columnPausteuerANEin = MyBase.Columns("PausteuerANEin")
            Me.columnPausteuerAG = MyBase.Columns("PausteuerAG")
            Me.columnPausteuerAGLfd = MyBase.Columns("PausteuerAGLfd")
            Me.columnPausteuerAGEin = MyBase.Columns("PausteuerAGEin")
            Me.columnNettolohn = MyBase.Columns("Nettolohn")
            Me.columnAustritt = MyBase.Columns("Austritt")
            Me.columnNettolohnLfd = MyBase.Columns("NettolohnLfd")
            Me.columnNettolohnEin = MyBase.Columns("NettolohnEin")
            Me.columnInsolvenzGes = MyBase.Columns("InsolvenzGes")
            Me.columnInsolvenzLfd = MyBase.Columns("InsolvenzLfd")
            Me.columnInsolvenzEin = MyBase.Columns("InsolvenzEin")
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
            Me.columnKVBrutto = MyBase.Columns("KVBrutto")
            Me.columnRVBrutto = MyBase.Columns("RVBrutto")
            Me.columnAVBrutto = MyBase.Columns("AVBrutto")
            Me.columnPVBrutto = MyBase.Columns("PVBrutto")
            Me.columnKVBruttolfd = MyBase.Columns("KVBruttolfd")
            Me.columnKVBruttoein = MyBase.Columns("KVBruttoein")
            Me.columnRVBruttolfd = MyBase.Columns("RVBruttolfd")
            Me.columnRVBruttoein = MyBase.Columns("RVBruttoein")
            Me.columnAVBruttolfd = MyBase.Columns("AVBruttolfd")
            Me.columnAVBruttoein = MyBase.Columns("AVBruttoein")
            Me.columnPVBruttolfd = MyBase.Columns("PVBruttolfd")
            Me.columnPVBruttoein = MyBase.Columns("PVBruttoein")
            Me.columnKVGleitbrutto = MyBase.Columns("KVGleitbrutto")
            Me.columnRVGleitbrutto = MyBase.Columns("RVGleitbrutto")
            Me.columnAVGleitbrutto = MyBase.Columns("AVGleitbrutto")
            Me.columnPVGleitbrutto = MyBase.Columns("PVGleitbrutto")
            Me.columnKVANant = MyBase.Columns("KVANant")
            Me.columnKVANantlfd = MyBase.Columns("KVANantlfd")
            Me.columnKVANantein = MyBase.Columns("KVANantein")
            Me.columnRVANant = MyBase.Columns("RVANant")
            Me.columnRVANantlfd = MyBase.Columns("RVANantlfd")
            Me.columnRVANantein = MyBase.Columns("RVANantein")
            Me.columnAVANant = MyBase.Columns("AVANant")
            Me.columnAVANantlfd = MyBase.Columns("AVANantlfd")
            Me.columnAVANantein = MyBase.Columns("AVANantein")
            Me.columnPVANant = MyBase.Columns("PVANant")
            Me.columnPVANantlfd = MyBase.Columns("PVANantlfd")
            Me.columnPVANantein = MyBase.Columns("PVANantein")
            Me.columnKVAGant = MyBase.Columns("KVAGant")
            Me.columnKVAGantlfd = MyBase.Columns("KVAGantlfd")
            Me.columnKVAGantein = MyBase.Columns("KVAGantein")
            Me.columnRVAGant = MyBase.Columns("RVAGant")
            Me.columnRVAGantlfd = MyBase.Columns("RVAGantlfd")
            Me.columnRVAGantein = MyBase.Columns("RVAGantein")
            Me.columnAVAGant = MyBase.Columns("AVAGant")
            Me.columnAVAGantlfd = MyBase.Columns("AVAGantlfd")
            Me.columnAVAGantein = MyBase.Columns("AVAGantein")
            Me.columnPVAGant = MyBase.Columns("PVAGant")
            Me.columnPVAGantlfd = MyBase.Columns("PVAGantlfd")
            Me.columnPVAGantein = MyBase.Columns("PVAGantein")
            Me.columnKVANProzent = MyBase.Columns("KVANProzent")
            Me.columnKVAGProzent = MyBase.Columns("KVAGProzent")
            Me.columnRVANProzent = MyBase.Columns("RVANProzent")
            Me.columnRVAGProzent = MyBase.Columns("RVAGProzent")
            Me.columnAVANProzent = MyBase.Columns("AVANProzent")
            Me.columnAVAGProzent = MyBase.Columns("AVAGProzent")
            Me.columnPVANProzent = MyBase.Columns("PVANProzent")
            Me.columnPVAGProzent = MyBase.Columns("PVAGProzent")
            Me.columnInsolvProzent = MyBase.Columns("InsolvProzent")
            Me.columnU1Prozent = MyBase.Columns("U1Prozent")
            Me.columnU1Beitrag = MyBase.Columns("U1Beitrag")
            Me.columnU2Prozent = MyBase.Columns("U2Prozent")
            Me.columnU2Beitrag = MyBase.Columns("U2Beitrag")
            Me.columnGehaltJahr = MyBase.Columns("GehaltJahr")
            Me.columnEinmalbezugJahr = MyBase.Columns("EinmalbezugJahr")
            Me.columnNettolfdJahr = MyBase.Columns("NettolfdJahr")
            Me.columnNettoeinmalJahr = MyBase.Columns("NettoeinmalJahr")
            Me.columnLohnsteuerJahr = MyBase.Columns("LohnsteuerJahr")
            Me.columnSolizuschlagJahr = MyBase.Columns("SolizuschlagJahr")
            Me.columnKirchensteuerJahr = MyBase.Columns("KirchensteuerJahr")
            Me.columnSteuerbruttoJahr = MyBase.Columns("SteuerbruttoJahr")
            Me.columnKVBruttoJahr = MyBase.Columns("KVBruttoJahr")
            Me.columnRVBruttoJahr = MyBase.Columns("RVBruttoJahr")
            Me.columnAVBruttoJahr = MyBase.Columns("AVBruttoJahr")
            Me.columnPVBruttoJahr = MyBase.Columns("PVBruttoJahr")
            Me.columnKVANantJahr = MyBase.Columns("KVANantJahr")
            Me.columnRVANantJahr = MyBase.Columns("RVANantJahr")
            Me.columnAVANantJahr = MyBase.Columns("AVANantJahr")
            Me.columnPVANantJahr = MyBase.Columns("PVANantJahr")
            Me.columnPausteuerANJahr = MyBase.Columns("PausteuerANJahr")
            Me.columnBasisPrivateKV = MyBase.Columns("BasisPrivateKV")
            Me.columnBasisPrivatePV = MyBase.Columns("BasisPrivatePV")
            Me.columnKrankenkasse = MyBase.Columns("Krankenkasse")
            Me.columnFrwKV = MyBase.Columns("FrwKV")
            Me.columnFrwPV = MyBase.Columns("FrwPV")
            Me.columnAGZuschKV = MyBase.Columns("AGZuschKV")
            Me.columnAGZuschPV = MyBase.Columns("AGZuschPV")
            Me.columnAuszahlung = MyBase.Columns("Auszahlung")
            Me.columnAuszahlungLfd = MyBase.Columns("AuszahlungLfd")
            Me.columnAuszahlungEin = MyBase.Columns("AuszahlungEin")
            Me.columnGleit2012 = MyBase.Columns("Gleit2012")
            Me.columnSVBruttoVB = MyBase.Columns("SVBruttoVB")
            Me.columnVersbezJahr = MyBase.Columns("VersbezJahr")
            Me.columnVersbruttoJahr = MyBase.Columns("VersbruttoJahr")
            Me.columnVWLAN = MyBase.Columns("VWLAN")
            Me.columnVWLAG = MyBase.Columns("VWLAG")
            Me.columnFirmennummer = MyBase.Columns("Firmennummer")
            Me.columnMehrfach = MyBase.Columns("Mehrfach")
        End Sub
        
    End Class
    
End Class
