Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LohnkontoDataTable
        Inherits Global.System.Data.TypedTableBase(Of LohnkontoRow)
        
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
            Me.columnGleit2012 = New Global.System.Data.DataColumn("Gleit2012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleit2012)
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
            Me.columnMehrfach = New Global.System.Data.DataColumn("Mehrfach", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMehrfach)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLktoID}, true))
            Me.columnPersnr.AllowDBNull = false
            Me.columnJahr.AllowDBNull = false
            Me.columnMonat.AllowDBNull = false
            Me.columnMonat.MaxLength = 10
            Me.columnGeburtsdatum.AllowDBNull = false
            Me.columnEintritt.AllowDBNull = false
            Me.columnSteuerklasse.AllowDBNull = false
            Me.columnKinderfreibetrag.AllowDBNull = false
            Me.columnFaktor.AllowDBNull = false
            Me.columnKirchensteuer.AllowDBNull = false
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnMFreibetrag.AllowDBNull = false
            Me.columnJFreibetrag.AllowDBNull = false
            Me.columnLktoID.AutoIncrement = true
            Me.columnLktoID.AutoIncrementSeed = 1
            Me.columnLktoID.AllowDBNull = false
            Me.columnLktoID.Unique = true
            Me.columnGleitzone.AllowDBNull = false
            Me.columnMinijob.AllowDBNull = false
            Me.columnPausteuer.AllowDBNull = false
            Me.columnSteuertage.AllowDBNull = false
            Me.columnGehalt.AllowDBNull = false
            Me.columnEinmalbezug.AllowDBNull = false
            Me.columnAbfindung.AllowDBNull = false
            Me.columnJubiläum.AllowDBNull = false
            Me.columnNettolfd.AllowDBNull = false
            Me.columnNettoeinmal.AllowDBNull = false
            Me.columnVersorgungsbezug.AllowDBNull = false
            Me.columnErstbezugsjahr.AllowDBNull = false
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnVbezerstjahr.AllowDBNull = false
            Me.columnSonsterstjahr.AllowDBNull = false
            Me.columnAbfindungEinmal.AllowDBNull = false
            Me.columnSterbegeld.AllowDBNull = false
            Me.columnSonstVB.AllowDBNull = false
            Me.columnAbfindungVB.AllowDBNull = false
            Me.columnJubiläumVB.AllowDBNull = false
            Me.columnSteuerbrutto.AllowDBNull = false
            Me.columnVersorgungsbrutto.AllowDBNull = false
            Me.columnLohnsteuer.AllowDBNull = false
            Me.columnSteuerbruttoLfd.AllowDBNull = false
            Me.columnSteuerbruttoEin.AllowDBNull = false
            Me.columnSteuerbruttoMehr.AllowDBNull = false
            Me.columnVersorgungsbruttoLfd.AllowDBNull = false
            Me.columnVersorgungsbruttoEin.AllowDBNull = false
            Me.columnVersorgungsbruttoMehr.AllowDBNull = false
            Me.columnNettobruttoLfd.AllowDBNull = false
            Me.columnNettobruttoEin.AllowDBNull = false
            Me.columnLohnsteuerLfd.AllowDBNull = false
            Me.columnLohnsteuerEin.AllowDBNull = false
            Me.columnLohnsteuerMehr.AllowDBNull = false
            Me.columnKirchensteuerGes.AllowDBNull = false
            Me.columnKirchensteuerLfd.AllowDBNull = false
            Me.columnKirchensteuerEin.AllowDBNull = false
            Me.columnKirchensteuerMehr.AllowDBNull = false
            Me.columnSolizuschlag.AllowDBNull = false
            Me.columnSolizuschlagLfd.AllowDBNull = false
            Me.columnSolizuschlagEin.AllowDBNull = false
            Me.columnSolizuschlagMehr.AllowDBNull = false
            Me.columnPausteuerAN.AllowDBNull = false
            Me.columnPausteuerANLfd.AllowDBNull = false
            Me.columnPausteuerANEin.AllowDBNull = false
            Me.columnPausteuerAG.AllowDBNull = false
            Me.columnPausteuerAGLfd.AllowDBNull = false
            Me.columnPausteuerAGEin.AllowDBNull = false
            Me.columnNettolohn.AllowDBNull = false
            Me.columnAustritt.MaxLength = 10
            Me.columnNettolohnLfd.AllowDBNull = false
            Me.columnNettolohnEin.AllowDBNull = false
            Me.columnInsolvenzGes.AllowDBNull = false
            Me.columnInsolvenzLfd.AllowDBNull = false
            Me.columnInsolvenzEin.AllowDBNull = false
            Me.columnBgruppeKV.AllowDBNull = false
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeRV.AllowDBNull = false
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnBgruppeAV.AllowDBNull = false
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.AllowDBNull = false
            Me.columnBgruppePV.MaxLength = 20
            Me.columnPrivateKV.AllowDBNull = false
            Me.columnPrivatePV.AllowDBNull = false
            Me.columnAGZuschuss.AllowDBNull = false
            Me.columnPVZuschlag.AllowDBNull = false
            Me.columnPVSachsen.AllowDBNull = false
            Me.columnBBGOst.AllowDBNull = false
            Me.columnGleitzoneRV.AllowDBNull = false
            Me.columnSVTage.AllowDBNull = false
            Me.columnKVBrutto.AllowDBNull = false
            Me.columnRVBrutto.AllowDBNull = false
            Me.columnAVBrutto.AllowDBNull = false
            Me.columnPVBrutto.AllowDBNull = false
            Me.columnKVBruttolfd.AllowDBNull = false
            Me.columnKVBruttoein.AllowDBNull = false
            Me.columnRVBruttolfd.AllowDBNull = false
            Me.columnRVBruttoein.AllowDBNull = false
            Me.columnAVBruttolfd.AllowDBNull = false
            Me.columnAVBruttoein.AllowDBNull = false
            Me.columnPVBruttolfd.AllowDBNull = false
            Me.columnPVBruttoein.AllowDBNull = false
            Me.columnKVGleitbrutto.AllowDBNull = false
            Me.columnRVGleitbrutto.AllowDBNull = false
            Me.columnAVGleitbrutto.AllowDBNull = false
            Me.columnPVGleitbrutto.AllowDBNull = false
            Me.columnKVANant.AllowDBNull = false
            Me.columnKVANantlfd.AllowDBNull = false
            Me.columnKVANantein.AllowDBNull = false
            Me.columnRVANant.AllowDBNull = false
            Me.columnRVANantlfd.AllowDBNull = false
            Me.columnRVANantein.AllowDBNull = false
            Me.columnAVANant.AllowDBNull = false
            Me.columnAVANantlfd.AllowDBNull = false
            Me.columnAVANantein.AllowDBNull = false
            Me.columnPVANant.AllowDBNull = false
            Me.columnPVANantlfd.AllowDBNull = false
            Me.columnPVANantein.AllowDBNull = false
            Me.columnKVAGant.AllowDBNull = false
            Me.columnKVAGantlfd.AllowDBNull = false
            Me.columnKVAGantein.AllowDBNull = false
            Me.columnRVAGant.AllowDBNull = false
            Me.columnRVAGantlfd.AllowDBNull = false
            Me.columnRVAGantein.AllowDBNull = false
            Me.columnAVAGant.AllowDBNull = false
            Me.columnAVAGantlfd.AllowDBNull = false
            Me.columnAVAGantein.AllowDBNull = false
            Me.columnPVAGant.AllowDBNull = false
            Me.columnPVAGantlfd.AllowDBNull = false
            Me.columnPVAGantein.AllowDBNull = false
            Me.columnKVANProzent.AllowDBNull = false
            Me.columnKVAGProzent.AllowDBNull = false
            Me.columnRVANProzent.AllowDBNull = false
            Me.columnRVAGProzent.AllowDBNull = false
            Me.columnAVANProzent.AllowDBNull = false
            Me.columnAVAGProzent.AllowDBNull = false
            Me.columnPVANProzent.AllowDBNull = false
            Me.columnPVAGProzent.AllowDBNull = false
            Me.columnInsolvProzent.AllowDBNull = false
            Me.columnU1Prozent.AllowDBNull = false
            Me.columnU1Beitrag.AllowDBNull = false
            Me.columnU2Prozent.AllowDBNull = false
            Me.columnU2Beitrag.AllowDBNull = false
            Me.columnEinmalbezugJahr.AllowDBNull = false
            Me.columnNettolfdJahr.AllowDBNull = false
            Me.columnNettoeinmalJahr.AllowDBNull = false
            Me.columnLohnsteuerJahr.AllowDBNull = false
            Me.columnSolizuschlagJahr.AllowDBNull = false
            Me.columnKirchensteuerJahr.AllowDBNull = false
            Me.columnSteuerbruttoJahr.AllowDBNull = false
            Me.columnKVBruttoJahr.AllowDBNull = false
            Me.columnRVBruttoJahr.AllowDBNull = false
            Me.columnAVBruttoJahr.AllowDBNull = false
            Me.columnPVBruttoJahr.AllowDBNull = false
            Me.columnKVANantJahr.AllowDBNull = false
            Me.columnRVANantJahr.AllowDBNull = false
            Me.columnAVANantJahr.AllowDBNull = false
            Me.columnPVANantJahr.AllowDBNull = false
            Me.columnPausteuerANJahr.AllowDBNull = false
            Me.columnBasisPrivateKV.AllowDBNull = false
            Me.columnBasisPrivatePV.AllowDBNull = false
            Me.columnKrankenkasse.AllowDBNull = false
            Me.columnKrankenkasse.MaxLength = 30
            Me.columnFrwKV.AllowDBNull = false
            Me.columnFrwPV.AllowDBNull = false
            Me.columnAGZuschKV.AllowDBNull = false
            Me.columnAGZuschPV.AllowDBNull = false
            Me.columnAuszahlung.AllowDBNull = false
            Me.columnAuszahlungLfd.AllowDBNull = false
            Me.columnAuszahlungEin.AllowDBNull = false
            Me.columnGleit2012.AllowDBNull = false
            Me.columnSVBruttoVB.AllowDBNull = false
            Me.columnVersbezJahr.AllowDBNull = false
            Me.columnVersbruttoJahr.AllowDBNull = false
            Me.columnVWLAN.AllowDBNull = false
            Me.columnVWLAG.AllowDBNull = false
            Me.columnFirmennummer.AllowDBNull = false
            Me.columnMehrfach.AllowDBNull = false
        End Sub
        
    End Class
    
End Class
