Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ReportDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReportRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersnr = New Global.System.Data.DataColumn("Persnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersnr)
            Me.columnJahr = New Global.System.Data.DataColumn("Jahr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJahr)
            Me.columnMonat = New Global.System.Data.DataColumn("Monat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonat)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnEintritt = New Global.System.Data.DataColumn("Eintritt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEintritt)
            Me.columnSteuerklasse = New Global.System.Data.DataColumn("Steuerklasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerklasse)
            Me.columnKinderfreibetrag = New Global.System.Data.DataColumn("Kinderfreibetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinderfreibetrag)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.columnKirchensteuer = New Global.System.Data.DataColumn("Kirchensteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuer)
            Me.columnMFreibetrag = New Global.System.Data.DataColumn("MFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreibetrag)
            Me.columnJFreibetrag = New Global.System.Data.DataColumn("JFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreibetrag)
            Me.columnLktoID = New Global.System.Data.DataColumn("LktoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLktoID)
            Me.columnGleitzone = New Global.System.Data.DataColumn("Gleitzone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzone)
            Me.columnMinijob = New Global.System.Data.DataColumn("Minijob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinijob)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
            Me.columnSteuertage = New Global.System.Data.DataColumn("Steuertage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuertage)
            Me.columnGehalt = New Global.System.Data.DataColumn("Gehalt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGehalt)
            Me.columnEinmalbezug = New Global.System.Data.DataColumn("Einmalbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinmalbezug)
            Me.columnAbfindung = New Global.System.Data.DataColumn("Abfindung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindung)
            Me.columnJubiläum = New Global.System.Data.DataColumn("Jubiläum", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJubiläum)
            Me.columnNettolfd = New Global.System.Data.DataColumn("Nettolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolfd)
            Me.columnNettoeinmal = New Global.System.Data.DataColumn("Nettoeinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoeinmal)
            Me.columnVersorgungsbezug = New Global.System.Data.DataColumn("Versorgungsbezug", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbezug)
            Me.columnErstbezugsjahr = New Global.System.Data.DataColumn("Erstbezugsjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErstbezugsjahr)
            Me.columnVbezerstjahr = New Global.System.Data.DataColumn("Vbezerstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVbezerstjahr)
            Me.columnSonsterstjahr = New Global.System.Data.DataColumn("Sonsterstjahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonsterstjahr)
            Me.columnAbfindungEinmal = New Global.System.Data.DataColumn("AbfindungEinmal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungEinmal)
            Me.columnSterbegeld = New Global.System.Data.DataColumn("Sterbegeld", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSterbegeld)
            Me.columnSonstVB = New Global.System.Data.DataColumn("SonstVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSonstVB)
            Me.columnAbfindungVB = New Global.System.Data.DataColumn("AbfindungVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbfindungVB)
            Me.columnJubiläumVB = New Global.System.Data.DataColumn("JubiläumVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJubiläumVB)
            Me.columnSteuerbrutto = New Global.System.Data.DataColumn("Steuerbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbrutto)
            Me.columnVersorgungsbrutto = New Global.System.Data.DataColumn("Versorgungsbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbrutto)
            Me.columnLohnsteuer = New Global.System.Data.DataColumn("Lohnsteuer", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuer)
            Me.columnSteuerbruttoLfd = New Global.System.Data.DataColumn("SteuerbruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoLfd)
            Me.columnSteuerbruttoEin = New Global.System.Data.DataColumn("SteuerbruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoEin)
            Me.columnSteuerbruttoMehr = New Global.System.Data.DataColumn("SteuerbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoMehr)
            Me.columnVersorgungsbruttoLfd = New Global.System.Data.DataColumn("VersorgungsbruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoLfd)
            Me.columnVersorgungsbruttoEin = New Global.System.Data.DataColumn("VersorgungsbruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoEin)
            Me.columnVersorgungsbruttoMehr = New Global.System.Data.DataColumn("VersorgungsbruttoMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersorgungsbruttoMehr)
            Me.columnNettobruttoLfd = New Global.System.Data.DataColumn("NettobruttoLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettobruttoLfd)
            Me.columnNettobruttoEin = New Global.System.Data.DataColumn("NettobruttoEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettobruttoEin)
            Me.columnLohnsteuerLfd = New Global.System.Data.DataColumn("LohnsteuerLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerLfd)
            Me.columnLohnsteuerEin = New Global.System.Data.DataColumn("LohnsteuerEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerEin)
            Me.columnLohnsteuerMehr = New Global.System.Data.DataColumn("LohnsteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerMehr)
            Me.columnKirchensteuerGes = New Global.System.Data.DataColumn("KirchensteuerGes", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerGes)
            Me.columnKirchensteuerLfd = New Global.System.Data.DataColumn("KirchensteuerLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerLfd)
            Me.columnKirchensteuerEin = New Global.System.Data.DataColumn("KirchensteuerEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerEin)
            Me.columnKirchensteuerMehr = New Global.System.Data.DataColumn("KirchensteuerMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerMehr)
            Me.columnSolizuschlag = New Global.System.Data.DataColumn("Solizuschlag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlag)
            Me.columnSolizuschlagLfd = New Global.System.Data.DataColumn("SolizuschlagLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagLfd)
            Me.columnSolizuschlagEin = New Global.System.Data.DataColumn("SolizuschlagEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagEin)
            Me.columnSolizuschlagMehr = New Global.System.Data.DataColumn("SolizuschlagMehr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagMehr)
            Me.columnPausteuerAN = New Global.System.Data.DataColumn("PausteuerAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAN)
            Me.columnPausteuerANLfd = New Global.System.Data.DataColumn("PausteuerANLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANLfd)
            Me.columnPausteuerANEin = New Global.System.Data.DataColumn("PausteuerANEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANEin)
            Me.columnPausteuerAG = New Global.System.Data.DataColumn("PausteuerAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAG)
            Me.columnPausteuerAGLfd = New Global.System.Data.DataColumn("PausteuerAGLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAGLfd)
            Me.columnPausteuerAGEin = New Global.System.Data.DataColumn("PausteuerAGEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerAGEin)
            Me.columnNettolohn = New Global.System.Data.DataColumn("Nettolohn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohn)
            Me.columnAustritt = New Global.System.Data.DataColumn("Austritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAustritt)
            Me.columnNettolohnLfd = New Global.System.Data.DataColumn("NettolohnLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohnLfd)
            Me.columnNettolohnEin = New Global.System.Data.DataColumn("NettolohnEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolohnEin)
            Me.columnInsolvenzGes = New Global.System.Data.DataColumn("InsolvenzGes", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenzGes)
            Me.columnInsolvenzLfd = New Global.System.Data.DataColumn("InsolvenzLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenzLfd)
            Me.columnInsolvenzEin = New Global.System.Data.DataColumn("InsolvenzEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvenzEin)
            Me.columnBgruppeKV = New Global.System.Data.DataColumn("BgruppeKV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeKV)
            Me.columnBgruppeRV = New Global.System.Data.DataColumn("BgruppeRV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeRV)
            Me.columnBgruppeAV = New Global.System.Data.DataColumn("BgruppeAV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppeAV)
            Me.columnBgruppePV = New Global.System.Data.DataColumn("BgruppePV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBgruppePV)
            Me.columnPrivateKV = New Global.System.Data.DataColumn("PrivateKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivateKV)
            Me.columnPrivatePV = New Global.System.Data.DataColumn("PrivatePV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrivatePV)
            Me.columnAGZuschuss = New Global.System.Data.DataColumn("AGZuschuss", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschuss)
            Me.columnPVZuschlag = New Global.System.Data.DataColumn("PVZuschlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVZuschlag)
            Me.columnPVSachsen = New Global.System.Data.DataColumn("PVSachsen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVSachsen)
            Me.columnBBGOst = New Global.System.Data.DataColumn("BBGOst", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBBGOst)
            Me.columnGleitzoneRV = New Global.System.Data.DataColumn("GleitzoneRV", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzoneRV)
            Me.columnSVTage = New Global.System.Data.DataColumn("SVTage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVTage)
            Me.columnKVBrutto = New Global.System.Data.DataColumn("KVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBrutto)
            Me.columnRVBrutto = New Global.System.Data.DataColumn("RVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBrutto)
            Me.columnAVBrutto = New Global.System.Data.DataColumn("AVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBrutto)
            Me.columnPVBrutto = New Global.System.Data.DataColumn("PVBrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBrutto)
            Me.columnKVBruttolfd = New Global.System.Data.DataColumn("KVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBruttolfd)
            Me.columnKVBruttoein = New Global.System.Data.DataColumn("KVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBruttoein)
            Me.columnRVBruttolfd = New Global.System.Data.DataColumn("RVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBruttolfd)
            Me.columnRVBruttoein = New Global.System.Data.DataColumn("RVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBruttoein)
            Me.columnAVBruttolfd = New Global.System.Data.DataColumn("AVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBruttolfd)
            Me.columnAVBruttoein = New Global.System.Data.DataColumn("AVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBruttoein)
            Me.columnPVBruttolfd = New Global.System.Data.DataColumn("PVBruttolfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBruttolfd)
            Me.columnPVBruttoein = New Global.System.Data.DataColumn("PVBruttoein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBruttoein)
            Me.columnKVGleitbrutto = New Global.System.Data.DataColumn("KVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVGleitbrutto)
            Me.columnRVGleitbrutto = New Global.System.Data.DataColumn("RVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVGleitbrutto)
            Me.columnAVGleitbrutto = New Global.System.Data.DataColumn("AVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVGleitbrutto)
            Me.columnPVGleitbrutto = New Global.System.Data.DataColumn("PVGleitbrutto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVGleitbrutto)
            Me.columnKVANant = New Global.System.Data.DataColumn("KVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANant)
            Me.columnKVANantlfd = New Global.System.Data.DataColumn("KVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantlfd)
            Me.columnKVANantein = New Global.System.Data.DataColumn("KVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantein)
            Me.columnRVANant = New Global.System.Data.DataColumn("RVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANant)
            Me.columnRVANantlfd = New Global.System.Data.DataColumn("RVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantlfd)
            Me.columnRVANantein = New Global.System.Data.DataColumn("RVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantein)
            Me.columnAVANant = New Global.System.Data.DataColumn("AVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANant)
            Me.columnAVANantlfd = New Global.System.Data.DataColumn("AVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantlfd)
            Me.columnAVANantein = New Global.System.Data.DataColumn("AVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantein)
            Me.columnPVANant = New Global.System.Data.DataColumn("PVANant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANant)
            Me.columnPVANantlfd = New Global.System.Data.DataColumn("PVANantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANantlfd)
            Me.columnPVANantein = New Global.System.Data.DataColumn("PVANantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANantein)
            Me.columnKVAGant = New Global.System.Data.DataColumn("KVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGant)
            Me.columnKVAGantlfd = New Global.System.Data.DataColumn("KVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGantlfd)
            Me.columnKVAGantein = New Global.System.Data.DataColumn("KVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGantein)
            Me.columnRVAGant = New Global.System.Data.DataColumn("RVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGant)
            Me.columnRVAGantlfd = New Global.System.Data.DataColumn("RVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGantlfd)
            Me.columnRVAGantein = New Global.System.Data.DataColumn("RVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGantein)
            Me.columnAVAGant = New Global.System.Data.DataColumn("AVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGant)
            Me.columnAVAGantlfd = New Global.System.Data.DataColumn("AVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGantlfd)
            Me.columnAVAGantein = New Global.System.Data.DataColumn("AVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGantein)
            Me.columnPVAGant = New Global.System.Data.DataColumn("PVAGant", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGant)
            Me.columnPVAGantlfd = New Global.System.Data.DataColumn("PVAGantlfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGantlfd)
            Me.columnPVAGantein = New Global.System.Data.DataColumn("PVAGantein", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGantein)
            Me.columnKVANProzent = New Global.System.Data.DataColumn("KVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANProzent)
            Me.columnKVAGProzent = New Global.System.Data.DataColumn("KVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVAGProzent)
            Me.columnRVANProzent = New Global.System.Data.DataColumn("RVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANProzent)
            Me.columnRVAGProzent = New Global.System.Data.DataColumn("RVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVAGProzent)
            Me.columnAVANProzent = New Global.System.Data.DataColumn("AVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANProzent)
            Me.columnAVAGProzent = New Global.System.Data.DataColumn("AVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVAGProzent)
            Me.columnPVANProzent = New Global.System.Data.DataColumn("PVANProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANProzent)
            Me.columnPVAGProzent = New Global.System.Data.DataColumn("PVAGProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVAGProzent)
            Me.columnInsolvProzent = New Global.System.Data.DataColumn("InsolvProzent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsolvProzent)
            Me.columnU1Prozent = New Global.System.Data.DataColumn("U1Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU1Prozent)
            Me.columnU1Beitrag = New Global.System.Data.DataColumn("U1Beitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU1Beitrag)
            Me.columnU2Prozent = New Global.System.Data.DataColumn("U2Prozent", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU2Prozent)
            Me.columnU2Beitrag = New Global.System.Data.DataColumn("U2Beitrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU2Beitrag)
            Me.columnGehaltJahr = New Global.System.Data.DataColumn("GehaltJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGehaltJahr)
            Me.columnEinmalbezugJahr = New Global.System.Data.DataColumn("EinmalbezugJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinmalbezugJahr)
            Me.columnNettolfdJahr = New Global.System.Data.DataColumn("NettolfdJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettolfdJahr)
            Me.columnNettoeinmalJahr = New Global.System.Data.DataColumn("NettoeinmalJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNettoeinmalJahr)
            Me.columnLohnsteuerJahr = New Global.System.Data.DataColumn("LohnsteuerJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLohnsteuerJahr)
            Me.columnSolizuschlagJahr = New Global.System.Data.DataColumn("SolizuschlagJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSolizuschlagJahr)
            Me.columnKirchensteuerJahr = New Global.System.Data.DataColumn("KirchensteuerJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuerJahr)
            Me.columnSteuerbruttoJahr = New Global.System.Data.DataColumn("SteuerbruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerbruttoJahr)
            Me.columnKVBruttoJahr = New Global.System.Data.DataColumn("KVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVBruttoJahr)
            Me.columnRVBruttoJahr = New Global.System.Data.DataColumn("RVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVBruttoJahr)
            Me.columnAVBruttoJahr = New Global.System.Data.DataColumn("AVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVBruttoJahr)
            Me.columnPVBruttoJahr = New Global.System.Data.DataColumn("PVBruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVBruttoJahr)
            Me.columnKVANantJahr = New Global.System.Data.DataColumn("KVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKVANantJahr)
            Me.columnRVANantJahr = New Global.System.Data.DataColumn("RVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRVANantJahr)
            Me.columnAVANantJahr = New Global.System.Data.DataColumn("AVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVANantJahr)
            Me.columnPVANantJahr = New Global.System.Data.DataColumn("PVANantJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVANantJahr)
            Me.columnPausteuerANJahr = New Global.System.Data.DataColumn("PausteuerANJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuerANJahr)
            Me.columnBasisPrivateKV = New Global.System.Data.DataColumn("BasisPrivateKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivateKV)
            Me.columnBasisPrivatePV = New Global.System.Data.DataColumn("BasisPrivatePV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivatePV)
            Me.columnKrankenkasse = New Global.System.Data.DataColumn("Krankenkasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKrankenkasse)
            Me.columnPersNummer = New Global.System.Data.DataColumn("PersNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersNummer)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnVersnr = New Global.System.Data.DataColumn("Versnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersnr)
            Me.columnSteuerID = New Global.System.Data.DataColumn("SteuerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerID)
            Me.columnFrwKV = New Global.System.Data.DataColumn("FrwKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrwKV)
            Me.columnFrwPV = New Global.System.Data.DataColumn("FrwPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrwPV)
            Me.columnAGZuschKV = New Global.System.Data.DataColumn("AGZuschKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschKV)
            Me.columnAGZuschPV = New Global.System.Data.DataColumn("AGZuschPV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGZuschPV)
            Me.columnAuszahlung = New Global.System.Data.DataColumn("Auszahlung", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlung)
            Me.columnAuszahlungLfd = New Global.System.Data.DataColumn("AuszahlungLfd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlungLfd)
            Me.columnAuszahlungEin = New Global.System.Data.DataColumn("AuszahlungEin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuszahlungEin)
            Me.columnSVBruttoVB = New Global.System.Data.DataColumn("SVBruttoVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVBruttoVB)
            Me.columnVersbezJahr = New Global.System.Data.DataColumn("VersbezJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersbezJahr)
            Me.columnVersbruttoJahr = New Global.System.Data.DataColumn("VersbruttoJahr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersbruttoJahr)
            Me.columnVWLAN = New Global.System.Data.DataColumn("VWLAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAN)
            Me.columnVWLAG = New Global.System.Data.DataColumn("VWLAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAG)
            Me.columnFirmennummer = New Global.System.Data.DataColumn("Firmennummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmennummer)
            Me.columnFirmenname = New Global.System.Data.DataColumn("Firmenname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmenname)
            Me.columnPlz = New Global.System.Data.DataColumn("Plz", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlz)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnTelefax = New Global.System.Data.DataColumn("Telefax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefax)
            Me.columnEMail = New Global.System.Data.DataColumn("EMail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMail)
            Me.columnPStrasse = New Global.System.Data.DataColumn("PStrasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPStrasse)
            Me.columnPPLZ = New Global.System.Data.DataColumn("PPLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPPLZ)
            Me.columnPOrt = New Global.System.Data.DataColumn("POrt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOrt)
            Me.columnMehrfach = New Global.System.Data.DataColumn("Mehrfach", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMehrfach)
            Me.columnPersnr.ReadOnly = true
            Me.columnJahr.ReadOnly = true
            Me.columnMonat.ReadOnly = true
            Me.columnMonat.MaxLength = 10
            Me.columnGeburtsdatum.ReadOnly = true
            Me.columnEintritt.ReadOnly = true
            Me.columnSteuerklasse.ReadOnly = true
            Me.columnKinderfreibetrag.ReadOnly = true
            Me.columnFaktor.ReadOnly = true
            Me.columnKirchensteuer.ReadOnly = true
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnMFreibetrag.ReadOnly = true
            Me.columnJFreibetrag.ReadOnly = true
            Me.columnLktoID.ReadOnly = true
            Me.columnGleitzone.ReadOnly = true
            Me.columnMinijob.ReadOnly = true
            Me.columnPausteuer.ReadOnly = true
            Me.columnSteuertage.ReadOnly = true
            Me.columnGehalt.ReadOnly = true
            Me.columnEinmalbezug.ReadOnly = true
            Me.columnAbfindung.ReadOnly = true
            Me.columnJubiläum.ReadOnly = true
            Me.columnNettolfd.ReadOnly = true
            Me.columnNettoeinmal.ReadOnly = true
            Me.columnVersorgungsbezug.ReadOnly = true
            Me.columnErstbezugsjahr.ReadOnly = true
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnVbezerstjahr.ReadOnly = true
            Me.columnSonsterstjahr.ReadOnly = true
            Me.columnAbfindungEinmal.ReadOnly = true
            Me.columnSterbegeld.ReadOnly = true
            Me.columnSonstVB.ReadOnly = true
            Me.columnAbfindungVB.ReadOnly = true
            Me.columnJubiläumVB.ReadOnly = true
            Me.columnSteuerbrutto.ReadOnly = true
            Me.columnVersorgungsbrutto.ReadOnly = true
            Me.columnLohnsteuer.ReadOnly = true
            Me.columnSteuerbruttoLfd.ReadOnly = true
            Me.columnSteuerbruttoEin.ReadOnly = true
            Me.columnSteuerbruttoMehr.ReadOnly = true
            Me.columnVersorgungsbruttoLfd.ReadOnly = true
            Me.columnVersorgungsbruttoEin.ReadOnly = true
            Me.columnVersorgungsbruttoMehr.ReadOnly = true
            Me.columnNettobruttoLfd.ReadOnly = true
            Me.columnNettobruttoEin.ReadOnly = true
            Me.columnLohnsteuerLfd.ReadOnly = true
            Me.columnLohnsteuerEin.ReadOnly = true
            Me.columnLohnsteuerMehr.ReadOnly = true
            Me.columnKirchensteuerGes.ReadOnly = true
            Me.columnKirchensteuerLfd.ReadOnly = true
            Me.columnKirchensteuerEin.ReadOnly = true
            Me.columnKirchensteuerMehr.ReadOnly = true
            Me.columnSolizuschlag.ReadOnly = true
            Me.columnSolizuschlagLfd.ReadOnly = true
            Me.columnSolizuschlagEin.ReadOnly = true
            Me.columnSolizuschlagMehr.ReadOnly = true
            Me.columnPausteuerAN.ReadOnly = true
            Me.columnPausteuerANLfd.ReadOnly = true
            Me.columnPausteuerANEin.ReadOnly = true
            Me.columnPausteuerAG.ReadOnly = true
            Me.columnPausteuerAGLfd.ReadOnly = true
            Me.columnPausteuerAGEin.ReadOnly = true
            Me.columnNettolohn.ReadOnly = true
            Me.columnAustritt.ReadOnly = true
            Me.columnAustritt.MaxLength = 10
            Me.columnNettolohnLfd.ReadOnly = true
            Me.columnNettolohnEin.ReadOnly = true
            Me.columnInsolvenzGes.ReadOnly = true
            Me.columnInsolvenzLfd.ReadOnly = true
            Me.columnInsolvenzEin.ReadOnly = true
            Me.columnBgruppeKV.ReadOnly = true
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeRV.ReadOnly = true
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnBgruppeAV.ReadOnly = true
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.ReadOnly = true
            Me.columnBgruppePV.MaxLength = 20
            Me.columnPrivateKV.ReadOnly = true
            Me.columnPrivatePV.ReadOnly = true
            Me.columnAGZuschuss.ReadOnly = true
            Me.columnPVZuschlag.ReadOnly = true
            Me.columnPVSachsen.ReadOnly = true
            Me.columnBBGOst.ReadOnly = true
            Me.columnGleitzoneRV.ReadOnly = true
            Me.columnSVTage.ReadOnly = true
            Me.columnKVBrutto.ReadOnly = true
            Me.columnRVBrutto.ReadOnly = true
            Me.columnAVBrutto.ReadOnly = true
            Me.columnPVBrutto.ReadOnly = true
            Me.columnKVBruttolfd.ReadOnly = true
            Me.columnKVBruttoein.ReadOnly = true
            Me.columnRVBruttolfd.ReadOnly = true
            Me.columnRVBruttoein.ReadOnly = true
            Me.columnAVBruttolfd.ReadOnly = true
            Me.columnAVBruttoein.ReadOnly = true
            Me.columnPVBruttolfd.ReadOnly = true
            Me.columnPVBruttoein.ReadOnly = true
            Me.columnKVGleitbrutto.ReadOnly = true
            Me.columnRVGleitbrutto.ReadOnly = true
            Me.columnAVGleitbrutto.ReadOnly = true
            Me.columnPVGleitbrutto.ReadOnly = true
            Me.columnKVANant.ReadOnly = true
            Me.columnKVANantlfd.ReadOnly = true
            Me.columnKVANantein.ReadOnly = true
            Me.columnRVANant.ReadOnly = true
            Me.columnRVANantlfd.ReadOnly = true
            Me.columnRVANantein.ReadOnly = true
            Me.columnAVANant.ReadOnly = true
            Me.columnAVANantlfd.ReadOnly = true
            Me.columnAVANantein.ReadOnly = true
            Me.columnPVANant.ReadOnly = true
            Me.columnPVANantlfd.ReadOnly = true
            Me.columnPVANantein.ReadOnly = true
            Me.columnKVAGant.ReadOnly = true
            Me.columnKVAGantlfd.ReadOnly = true
            Me.columnKVAGantein.ReadOnly = true
            Me.columnRVAGant.ReadOnly = true
            Me.columnRVAGantlfd.ReadOnly = true
            Me.columnRVAGantein.ReadOnly = true
            Me.columnAVAGant.ReadOnly = true
            Me.columnAVAGantlfd.ReadOnly = true
            Me.columnAVAGantein.ReadOnly = true
            Me.columnPVAGant.ReadOnly = true
            Me.columnPVAGantlfd.ReadOnly = true
            Me.columnPVAGantein.ReadOnly = true
            Me.columnKVANProzent.ReadOnly = true
            Me.columnKVAGProzent.ReadOnly = true
            Me.columnRVANProzent.ReadOnly = true
            Me.columnRVAGProzent.ReadOnly = true
            Me.columnAVANProzent.ReadOnly = true
            Me.columnAVAGProzent.ReadOnly = true
            Me.columnPVANProzent.ReadOnly = true
            Me.columnPVAGProzent.ReadOnly = true
            Me.columnInsolvProzent.ReadOnly = true
            Me.columnU1Prozent.ReadOnly = true
            Me.columnU1Beitrag.ReadOnly = true
            Me.columnU2Prozent.ReadOnly = true
            Me.columnU2Beitrag.ReadOnly = true
            Me.columnGehaltJahr.ReadOnly = true
            Me.columnEinmalbezugJahr.ReadOnly = true
            Me.columnNettolfdJahr.ReadOnly = true
            Me.columnNettoeinmalJahr.ReadOnly = true
            Me.columnLohnsteuerJahr.ReadOnly = true
            Me.columnSolizuschlagJahr.ReadOnly = true
            Me.columnKirchensteuerJahr.ReadOnly = true
            Me.columnSteuerbruttoJahr.ReadOnly = true
            Me.columnKVBruttoJahr.ReadOnly = true
            Me.columnRVBruttoJahr.ReadOnly = true
            Me.columnAVBruttoJahr.ReadOnly = true
            Me.columnPVBruttoJahr.ReadOnly = true
            Me.columnKVANantJahr.ReadOnly = true
            Me.columnRVANantJahr.ReadOnly = true
            Me.columnAVANantJahr.ReadOnly = true
            Me.columnPVANantJahr.ReadOnly = true
            Me.columnPausteuerANJahr.ReadOnly = true
            Me.columnBasisPrivateKV.ReadOnly = true
            Me.columnBasisPrivatePV.ReadOnly = true
            Me.columnKrankenkasse.ReadOnly = true
            Me.columnKrankenkasse.MaxLength = 30
            Me.columnPersNummer.ReadOnly = true
            Me.columnVorname.ReadOnly = true
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.ReadOnly = true
            Me.columnNachname.MaxLength = 30
            Me.columnStrasse.ReadOnly = true
            Me.columnStrasse.MaxLength = 35
            Me.columnOrt.ReadOnly = true
            Me.columnOrt.MaxLength = 35
            Me.columnVersnr.ReadOnly = true
            Me.columnVersnr.MaxLength = 12
            Me.columnSteuerID.ReadOnly = true
            Me.columnFrwKV.ReadOnly = true
            Me.columnFrwPV.ReadOnly = true
            Me.columnAGZuschKV.ReadOnly = true
            Me.columnAGZuschPV.ReadOnly = true
            Me.columnAuszahlung.ReadOnly = true
            Me.columnAuszahlungLfd.ReadOnly = true
            Me.columnAuszahlungEin.ReadOnly = true
            Me.columnSVBruttoVB.ReadOnly = true
            Me.columnVersbezJahr.ReadOnly = true
            Me.columnVersbruttoJahr.ReadOnly = true
            Me.columnVWLAN.ReadOnly = true
            Me.columnVWLAG.ReadOnly = true
            Me.columnFirmennummer.ReadOnly = true
            Me.columnFirmenname.ReadOnly = true
            Me.columnFirmenname.MaxLength = 50
            Me.columnPlz.ReadOnly = true
            Me.columnPlz.MaxLength = 5
            Me.columnTelefon.ReadOnly = true
            Me.columnTelefon.MaxLength = 25
            Me.columnTelefax.ReadOnly = true
            Me.columnTelefax.MaxLength = 25
            Me.columnEMail.ReadOnly = true
            Me.columnEMail.MaxLength = 25
            Me.columnPStrasse.ReadOnly = true
            Me.columnPStrasse.MaxLength = 35
            Me.columnPPLZ.ReadOnly = true
            Me.columnPPLZ.MaxLength = 5
            Me.columnPOrt.ReadOnly = true
            Me.columnPOrt.MaxLength = 35
            Me.columnMehrfach.ReadOnly = true
        End Sub
        
    End Class
    
End Class
