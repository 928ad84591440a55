Option Strict Off
Option Explicit On

Namespace Test1DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ReportTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter
        
        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection
        
        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction
        
        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Report"
            tableMapping.ColumnMappings.Add("Persnr", "Persnr")
            tableMapping.ColumnMappings.Add("Jahr", "Jahr")
            tableMapping.ColumnMappings.Add("Monat", "Monat")
            tableMapping.ColumnMappings.Add("Geburtsdatum", "Geburtsdatum")
            tableMapping.ColumnMappings.Add("Eintritt", "Eintritt")
            tableMapping.ColumnMappings.Add("Steuerklasse", "Steuerklasse")
            tableMapping.ColumnMappings.Add("Kinderfreibetrag", "Kinderfreibetrag")
            tableMapping.ColumnMappings.Add("Faktor", "Faktor")
            tableMapping.ColumnMappings.Add("Kirchensteuer", "Kirchensteuer")
            tableMapping.ColumnMappings.Add("MFreibetrag", "MFreibetrag")
            tableMapping.ColumnMappings.Add("JFreibetrag", "JFreibetrag")
            tableMapping.ColumnMappings.Add("LktoID", "LktoID")
            tableMapping.ColumnMappings.Add("Gleitzone", "Gleitzone")
            tableMapping.ColumnMappings.Add("Minijob", "Minijob")
            tableMapping.ColumnMappings.Add("Pausteuer", "Pausteuer")
            tableMapping.ColumnMappings.Add("Steuertage", "Steuertage")
            tableMapping.ColumnMappings.Add("Gehalt", "Gehalt")
            tableMapping.ColumnMappings.Add("Einmalbezug", "Einmalbezug")
            tableMapping.ColumnMappings.Add("Abfindung", "Abfindung")
            tableMapping.ColumnMappings.Add("Jubiläum", "Jubiläum")
            tableMapping.ColumnMappings.Add("Nettolfd", "Nettolfd")
            tableMapping.ColumnMappings.Add("Nettoeinmal", "Nettoeinmal")
            tableMapping.ColumnMappings.Add("Versorgungsbezug", "Versorgungsbezug")
            tableMapping.ColumnMappings.Add("Erstbezugsjahr", "Erstbezugsjahr")
            tableMapping.ColumnMappings.Add("Vbezerstjahr", "Vbezerstjahr")
            tableMapping.ColumnMappings.Add("Sonsterstjahr", "Sonsterstjahr")
            tableMapping.ColumnMappings.Add("AbfindungEinmal", "AbfindungEinmal")
            tableMapping.ColumnMappings.Add("Sterbegeld", "Sterbegeld")
            tableMapping.ColumnMappings.Add("SonstVB", "SonstVB")
            tableMapping.ColumnMappings.Add("AbfindungVB", "AbfindungVB")
            tableMapping.ColumnMappings.Add("JubiläumVB", "JubiläumVB")
            tableMapping.ColumnMappings.Add("Steuerbrutto", "Steuerbrutto")
            tableMapping.ColumnMappings.Add("Versorgungsbrutto", "Versorgungsbrutto")
            tableMapping.ColumnMappings.Add("Lohnsteuer", "Lohnsteuer")
            tableMapping.ColumnMappings.Add("SteuerbruttoLfd", "SteuerbruttoLfd")
            tableMapping.ColumnMappings.Add("SteuerbruttoEin", "SteuerbruttoEin")
            tableMapping.ColumnMappings.Add("SteuerbruttoMehr", "SteuerbruttoMehr")
            tableMapping.ColumnMappings.Add("VersorgungsbruttoLfd", "VersorgungsbruttoLfd")
            tableMapping.ColumnMappings.Add("VersorgungsbruttoEin", "VersorgungsbruttoEin")
            tableMapping.ColumnMappings.Add("VersorgungsbruttoMehr", "VersorgungsbruttoMehr")
            tableMapping.ColumnMappings.Add("NettobruttoLfd", "NettobruttoLfd")
            tableMapping.ColumnMappings.Add("NettobruttoEin", "NettobruttoEin")
            tableMapping.ColumnMappings.Add("LohnsteuerLfd", "LohnsteuerLfd")
            tableMapping.ColumnMappings.Add("LohnsteuerEin", "LohnsteuerEin")
            tableMapping.ColumnMappings.Add("LohnsteuerMehr", "LohnsteuerMehr")
            tableMapping.ColumnMappings.Add("KirchensteuerGes", "KirchensteuerGes")
            tableMapping.ColumnMappings.Add("KirchensteuerLfd", "KirchensteuerLfd")
            tableMapping.ColumnMappings.Add("KirchensteuerEin", "KirchensteuerEin")
            tableMapping.ColumnMappings.Add("KirchensteuerMehr", "KirchensteuerMehr")
            tableMapping.ColumnMappings.Add("Solizuschlag", "Solizuschlag")
            tableMapping.ColumnMappings.Add("SolizuschlagLfd", "SolizuschlagLfd")
            tableMapping.ColumnMappings.Add("SolizuschlagEin", "SolizuschlagEin")
            tableMapping.ColumnMappings.Add("SolizuschlagMehr", "SolizuschlagMehr")
            tableMapping.ColumnMappings.Add("PausteuerAN", "PausteuerAN")
            tableMapping.ColumnMappings.Add("PausteuerANLfd", "PausteuerANLfd")
            tableMapping.ColumnMappings.Add("PausteuerANEin", "PausteuerANEin")
            tableMapping.ColumnMappings.Add("PausteuerAG", "PausteuerAG")
            tableMapping.ColumnMappings.Add("PausteuerAGLfd", "PausteuerAGLfd")
            tableMapping.ColumnMappings.Add("PausteuerAGEin", "PausteuerAGEin")
            tableMapping.ColumnMappings.Add("Nettolohn", "Nettolohn")
            tableMapping.ColumnMappings.Add("Austritt", "Austritt")
            tableMapping.ColumnMappings.Add("NettolohnLfd", "NettolohnLfd")
            tableMapping.ColumnMappings.Add("NettolohnEin", "NettolohnEin")
            tableMapping.ColumnMappings.Add("InsolvenzGes", "InsolvenzGes")
            tableMapping.ColumnMappings.Add("InsolvenzLfd", "InsolvenzLfd")
            tableMapping.ColumnMappings.Add("InsolvenzEin", "InsolvenzEin")
            tableMapping.ColumnMappings.Add("BgruppeKV", "BgruppeKV")
            tableMapping.ColumnMappings.Add("BgruppeRV", "BgruppeRV")
            tableMapping.ColumnMappings.Add("BgruppeAV", "BgruppeAV")
            tableMapping.ColumnMappings.Add("BgruppePV", "BgruppePV")
            tableMapping.ColumnMappings.Add("PrivateKV", "PrivateKV")
            tableMapping.ColumnMappings.Add("PrivatePV", "PrivatePV")
            tableMapping.ColumnMappings.Add("AGZuschuss", "AGZuschuss")
            tableMapping.ColumnMappings.Add("PVZuschlag", "PVZuschlag")
            tableMapping.ColumnMappings.Add("PVSachsen", "PVSachsen")
            tableMapping.ColumnMappings.Add("BBGOst", "BBGOst")
            tableMapping.ColumnMappings.Add("GleitzoneRV", "GleitzoneRV")
            tableMapping.ColumnMappings.Add("SVTage", "SVTage")
            tableMapping.ColumnMappings.Add("KVBrutto", "KVBrutto")
            tableMapping.ColumnMappings.Add("RVBrutto", "RVBrutto")
            tableMapping.ColumnMappings.Add("AVBrutto", "AVBrutto")
            tableMapping.ColumnMappings.Add("PVBrutto", "PVBrutto")
            tableMapping.ColumnMappings.Add("KVBruttolfd", "KVBruttolfd")
            tableMapping.ColumnMappings.Add("KVBruttoein", "KVBruttoein")
            tableMapping.ColumnMappings.Add("RVBruttolfd", "RVBruttolfd")
            tableMapping.ColumnMappings.Add("RVBruttoein", "RVBruttoein")
            tableMapping.ColumnMappings.Add("AVBruttolfd", "AVBruttolfd")
            tableMapping.ColumnMappings.Add("AVBruttoein", "AVBruttoein")
            tableMapping.ColumnMappings.Add("PVBruttolfd", "PVBruttolfd")
            tableMapping.ColumnMappings.Add("PVBruttoein", "PVBruttoein")
            tableMapping.ColumnMappings.Add("KVGleitbrutto", "KVGleitbrutto")
            tableMapping.ColumnMappings.Add("RVGleitbrutto", "RVGleitbrutto")
            tableMapping.ColumnMappings.Add("AVGleitbrutto", "AVGleitbrutto")
            tableMapping.ColumnMappings.Add("PVGleitbrutto", "PVGleitbrutto")
            tableMapping.ColumnMappings.Add("KVANant", "KVANant")
            tableMapping.ColumnMappings.Add("KVANantlfd", "KVANantlfd")
            tableMapping.ColumnMappings.Add("KVANantein", "KVANantein")
            tableMapping.ColumnMappings.Add("RVANant", "RVANant")
            tableMapping.ColumnMappings.Add("RVANantlfd", "RVANantlfd")
            tableMapping.ColumnMappings.Add("RVANantein", "RVANantein")
            tableMapping.ColumnMappings.Add("AVANant", "AVANant")
            tableMapping.ColumnMappings.Add("AVANantlfd", "AVANantlfd")
            tableMapping.ColumnMappings.Add("AVANantein", "AVANantein")
            tableMapping.ColumnMappings.Add("PVANant", "PVANant")
            tableMapping.ColumnMappings.Add("PVANantlfd", "PVANantlfd")
            tableMapping.ColumnMappings.Add("PVANantein", "PVANantein")
            tableMapping.ColumnMappings.Add("KVAGant", "KVAGant")
            tableMapping.ColumnMappings.Add("KVAGantlfd", "KVAGantlfd")
            tableMapping.ColumnMappings.Add("KVAGantein", "KVAGantein")
            tableMapping.ColumnMappings.Add("RVAGant", "RVAGant")
            tableMapping.ColumnMappings.Add("RVAGantlfd", "RVAGantlfd")
            tableMapping.ColumnMappings.Add("RVAGantein", "RVAGantein")
            tableMapping.ColumnMappings.Add("AVAGant", "AVAGant")
            tableMapping.ColumnMappings.Add("AVAGantlfd", "AVAGantlfd")
            tableMapping.ColumnMappings.Add("AVAGantein", "AVAGantein")
            tableMapping.ColumnMappings.Add("PVAGant", "PVAGant")
            tableMapping.ColumnMappings.Add("PVAGantlfd", "PVAGantlfd")
            tableMapping.ColumnMappings.Add("PVAGantein", "PVAGantein")
            tableMapping.ColumnMappings.Add("KVANProzent", "KVANProzent")
            tableMapping.ColumnMappings.Add("KVAGProzent", "KVAGProzent")
            tableMapping.ColumnMappings.Add("RVANProzent", "RVANProzent")
            tableMapping.ColumnMappings.Add("RVAGProzent", "RVAGProzent")
            tableMapping.ColumnMappings.Add("AVANProzent", "AVANProzent")
            tableMapping.ColumnMappings.Add("AVAGProzent", "AVAGProzent")
            tableMapping.ColumnMappings.Add("PVANProzent", "PVANProzent")
            tableMapping.ColumnMappings.Add("PVAGProzent", "PVAGProzent")
            tableMapping.ColumnMappings.Add("InsolvProzent", "InsolvProzent")
            tableMapping.ColumnMappings.Add("U1Prozent", "U1Prozent")
            tableMapping.ColumnMappings.Add("U1Beitrag", "U1Beitrag")
            tableMapping.ColumnMappings.Add("U2Prozent", "U2Prozent")
            tableMapping.ColumnMappings.Add("U2Beitrag", "U2Beitrag")
            tableMapping.ColumnMappings.Add("GehaltJahr", "GehaltJahr")
            tableMapping.ColumnMappings.Add("EinmalbezugJahr", "EinmalbezugJahr")
            tableMapping.ColumnMappings.Add("NettolfdJahr", "NettolfdJahr")
            tableMapping.ColumnMappings.Add("NettoeinmalJahr", "NettoeinmalJahr")
            tableMapping.ColumnMappings.Add("LohnsteuerJahr", "LohnsteuerJahr")
            tableMapping.ColumnMappings.Add("SolizuschlagJahr", "SolizuschlagJahr")
            tableMapping.ColumnMappings.Add("KirchensteuerJahr", "KirchensteuerJahr")
            tableMapping.ColumnMappings.Add("SteuerbruttoJahr", "SteuerbruttoJahr")
            tableMapping.ColumnMappings.Add("KVBruttoJahr", "KVBruttoJahr")
            tableMapping.ColumnMappings.Add("RVBruttoJahr", "RVBruttoJahr")
            tableMapping.ColumnMappings.Add("AVBruttoJahr", "AVBruttoJahr")
            tableMapping.ColumnMappings.Add("PVBruttoJahr", "PVBruttoJahr")
            tableMapping.ColumnMappings.Add("KVANantJahr", "KVANantJahr")
            tableMapping.ColumnMappings.Add("RVANantJahr", "RVANantJahr")
            tableMapping.ColumnMappings.Add("AVANantJahr", "AVANantJahr")
            tableMapping.ColumnMappings.Add("PVANantJahr", "PVANantJahr")
            tableMapping.ColumnMappings.Add("PausteuerANJahr", "PausteuerANJahr")
            tableMapping.ColumnMappings.Add("BasisPrivateKV", "BasisPrivateKV")
            tableMapping.ColumnMappings.Add("BasisPrivatePV", "BasisPrivatePV")
            tableMapping.ColumnMappings.Add("Krankenkasse", "Krankenkasse")
            tableMapping.ColumnMappings.Add("PersNummer", "PersNummer")
            tableMapping.ColumnMappings.Add("Vorname", "Vorname")
            tableMapping.ColumnMappings.Add("Nachname", "Nachname")
            tableMapping.ColumnMappings.Add("Strasse", "Strasse")
            tableMapping.ColumnMappings.Add("Ort", "Ort")
            tableMapping.ColumnMappings.Add("Versnr", "Versnr")
            tableMapping.ColumnMappings.Add("SteuerID", "SteuerID")
            tableMapping.ColumnMappings.Add("FrwKV", "FrwKV")
            tableMapping.ColumnMappings.Add("FrwPV", "FrwPV")
            tableMapping.ColumnMappings.Add("AGZuschKV", "AGZuschKV")
            tableMapping.ColumnMappings.Add("AGZuschPV", "AGZuschPV")
            tableMapping.ColumnMappings.Add("Auszahlung", "Auszahlung")
            tableMapping.ColumnMappings.Add("AuszahlungLfd", "AuszahlungLfd")
            tableMapping.ColumnMappings.Add("AuszahlungEin", "AuszahlungEin")
            tableMapping.ColumnMappings.Add("SVBruttoVB", "SVBruttoVB")
            tableMapping.ColumnMappings.Add("VersbezJahr", "VersbezJahr")
            tableMapping.ColumnMappings.Add("VersbruttoJahr", "VersbruttoJahr")
            tableMapping.ColumnMappings.Add("VWLAN", "VWLAN")
            tableMapping.ColumnMappings.Add("VWLAG", "VWLAG")
            tableMapping.ColumnMappings.Add("Firmennummer", "Firmennummer")
            tableMapping.ColumnMappings.Add("Firmenname", "Firmenname")
            tableMapping.ColumnMappings.Add("Plz", "Plz")
            tableMapping.ColumnMappings.Add("Telefon", "Telefon")
            tableMapping.ColumnMappings.Add("Telefax", "Telefax")
            tableMapping.ColumnMappings.Add("EMail", "EMail")
            tableMapping.ColumnMappings.Add("PStrasse", "PStrasse")
            tableMapping.ColumnMappings.Add("PPLZ", "PPLZ")
            tableMapping.ColumnMappings.Add("POrt", "POrt")
            tableMapping.ColumnMappings.Add("Mehrfach", "Mehrfach")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection
            Me._connection.ConnectionString = My.MySettings.Default.Test1ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Lohnkonto.Persnr, Lohnkonto.Jahr, Lohnkonto.Monat, Lohnkonto.Geburtsdatum" & _ 
                ", Lohnkonto.Eintritt, Lohnkonto.Steuerklasse, Lohnkonto.Kinderfreibetrag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.Faktor, Lohnkonto.Kirchensteuer, Lohnkonto.MFreibetrag, Lohnkonto.JFre" & _ 
                "ibetrag, Lohnkonto.LktoID, Lohnkonto.Gleitzone, Lohnkonto.Minijob, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.Pausteuer, Lohnkonto.Steuertage, Lohnkonto.Gehalt, Lohnkonto.Einmalbezu" & _ 
                "g, Lohnkonto.Abfindung, Lohnkonto.Jubiläum, Lohnkonto.Nettolfd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.Nettoeinmal, Lohnkonto.Versorgungsbezug, Lohnkonto.Erstbezugsjahr, Loh" & _ 
                "nkonto.Vbezerstjahr, Lohnkonto.Sonsterstjahr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.AbfindungEinmal, Lohnkonto.Sterbegeld, Lohnkonto.SonstVB, Lohnkonto.Abf" & _ 
                "indungVB, Lohnkonto.JubiläumVB, Lohnkonto.Steuerbrutto, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.Versorgungsbrutto, Lohnkonto.Lohnsteuer, Lohnkonto.SteuerbruttoLfd, Lo" & _ 
                "hnkonto.SteuerbruttoEin, Lohnkonto.SteuerbruttoMehr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.VersorgungsbruttoLfd, Lohnkonto.VersorgungsbruttoEin, Lohnkonto.Versor" & _ 
                "gungsbruttoMehr, Lohnkonto.NettobruttoLfd, Lohnkonto.NettobruttoEin, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.LohnsteuerLfd, Lohnkonto.LohnsteuerEin, Lohnkonto.LohnsteuerMehr, Lohn" & _ 
                "konto.KirchensteuerGes, Lohnkonto.KirchensteuerLfd, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.KirchensteuerEin, Lohnkonto.KirchensteuerMehr, Lohnkonto.Solizuschlag," & _ 
                " Lohnkonto.SolizuschlagLfd, Lohnkonto.SolizuschlagEin, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.SolizuschlagMehr, Lohnkonto.PausteuerAN, Lohnkonto.PausteuerANLfd, Loh" & _ 
                "nkonto.PausteuerANEin, Lohnkonto.PausteuerAG, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.PausteuerAGLfd, Lohnkonto.PausteuerAGEin, Lohnkonto.Nettolohn, Lohnkont" & _ 
                "o.Austritt, Lohnkonto.NettolohnLfd, Lohnkonto.NettolohnEin, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.InsolvenzGes, Lohnkonto.InsolvenzLfd, Lohnkonto.InsolvenzEin, Lohnkont" & _ 
                "o.BgruppeKV, Lohnkonto.BgruppeRV, Lohnkonto.BgruppeAV, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.BgruppePV, Lohnkonto.PrivateKV, Lohnkonto.PrivatePV, Lohnkonto.AGZusch" & _ 
                "uss, Lohnkonto.PVZuschlag, Lohnkonto.PVSachsen, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.BBGOst, Lohnkonto.GleitzoneRV, Lohnkonto.SVTage, Lohnkonto.KVBrutto, L" & _ 
                "ohnkonto.RVBrutto, Lohnkonto.AVBrutto, Lohnkonto.PVBrutto, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.KVBruttolfd, Lohnkonto.KVBruttoein, Lohnkonto.RVBruttolfd, Lohnkonto.R" & _ 
                "VBruttoein, Lohnkonto.AVBruttolfd, Lohnkonto.AVBruttoein, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.PVBruttolfd, Lohnkonto.PVBruttoein, Lohnkonto.KVGleitbrutto, Lohnkonto" & _ 
                ".RVGleitbrutto, Lohnkonto.AVGleitbrutto, Lohnkonto.PVGleitbrutto, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.KVANant, Lohnkonto.KVANantlfd, Lohnkonto.KVANantein, Lohnkonto.RVANant" & _ 
                ", Lohnkonto.RVANantlfd, Lohnkonto.RVANantein, Lohnkonto.AVANant, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.AVANantlfd, Lohnkonto.AVANantein, Lohnkonto.PVANant, Lohnkonto.PVANant" & _ 
                "lfd, Lohnkonto.PVANantein, Lohnkonto.KVAGant, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.KVAGantlfd, Lohnkonto.KVAGantein, Lohnkonto.RVAGant, Lohnkonto.RVAGant" & _ 
                "lfd, Lohnkonto.RVAGantein, Lohnkonto.AVAGant, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.AVAGantlfd, Lohnkonto.AVAGantein, Lohnkonto.PVAGant, Lohnkonto.PVAGant" & _ 
                "lfd, Lohnkonto.PVAGantein, Lohnkonto.KVANProzent, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.KVAGProzent, Lohnkonto.RVANProzent, Lohnkonto.RVAGProzent, Lohnkonto.A" & _ 
                "VANProzent, Lohnkonto.AVAGProzent, Lohnkonto.PVANProzent, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.PVAGProzent, Lohnkonto.InsolvProzent, Lohnkonto.U1Prozent, Lohnkonto.U" & _ 
                "1Beitrag, Lohnkonto.U2Prozent, Lohnkonto.U2Beitrag, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.GehaltJahr, Lohnkonto.EinmalbezugJahr, Lohnkonto.NettolfdJahr, Lohnkon" & _ 
                "to.NettoeinmalJahr, Lohnkonto.LohnsteuerJahr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.SolizuschlagJahr, Lohnkonto.KirchensteuerJahr, Lohnkonto.SteuerbruttoJ" & _ 
                "ahr, Lohnkonto.KVBruttoJahr, Lohnkonto.RVBruttoJahr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.AVBruttoJahr, Lohnkonto.PVBruttoJahr, Lohnkonto.KVANantJahr, Lohnkonto." & _ 
                "RVANantJahr, Lohnkonto.AVANantJahr, Lohnkonto.PVANantJahr, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.PausteuerANJahr, Lohnkonto.BasisPrivateKV, Lohnkonto.BasisPrivatePV, L" & _ 
                "ohnkonto.Krankenkasse, Personalstamm.PersNummer, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Personalstamm.Vorname, Personalstamm.Nachname, Personalstamm.Strasse AS PStrasse" & _ 
                ", Personalstamm.PLZ AS PPLZ, Personalstamm.Ort AS POrt, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Personalstamm.Versnr, Personalstamm.SteuerID, Lohnkonto.FrwKV, Lohnkonto.FrwPV, " & _ 
                "Lohnkonto.AGZuschKV, Lohnkonto.AGZuschPV, Lohnkonto.Auszahlung, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _ 
                "Lohnkonto.AuszahlungLfd, Lohnkonto.AuszahlungEin, Lohnkonto.SVBruttoVB, Lohnkont" & _ 
                "o.VersbezJahr, Lohnkonto.VersbruttoJahr, Lohnkonto.VWLAN, Lohnkonto.Mehrfach," & _ 
                Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  Lohnkonto.VWLAG, Firmenstamm.Firmennummer, Firmenstamm.Firmenname, Firme" & _ 
                "nstamm.Strasse, Firmenstamm.Ort, Firmenstamm.Plz, Firmenstamm.Telefon, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "              " & _ 
                "    Firmenstamm.Telefax, Firmenstamm.EMail" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM     Lohnkonto INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  Personalstamm ON Lohnkonto.Persnr" & _ 
                " = Personalstamm.PersNummer INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  Firmenstamm ON Lohnkonto.Fir" & _ 
                "mennummer = Firmenstamm.Firmennummer"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Test1DataSet.ReportDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Test1DataSet.ReportDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Test1DataSet.ReportDataTable = New Test1DataSet.ReportDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
