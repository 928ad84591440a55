Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Geburtsdatum() As Date
            Get
                Return CType(Me(Me.tablePersonalstamm.GeburtsdatumColumn),Date)
            End Get
            Set
                Me(Me.tablePersonalstamm.GeburtsdatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eintritt() As Date
            Get
                Return CType(Me(Me.tablePersonalstamm.EintrittColumn),Date)
            End Get
            Set
                Me(Me.tablePersonalstamm.EintrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kinderfreibetrag() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.KinderfreibetragColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kinderfreibetrag in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.KinderfreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Faktor() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.FaktorColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Faktor in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.FaktorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Minijob() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.MinijobColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Minijob in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.MinijobColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kirchensteuer() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.KirchensteuerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kirchensteuer in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.KirchensteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MFreibetrag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.MFreibetragColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MFreibetrag in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.MFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JFreibetrag() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.JFreibetragColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JFreibetrag in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.JFreibetragColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pausteuer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.PausteuerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Pausteuer in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.PausteuerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gleitzone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.GleitzoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gleitzone in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.GleitzoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Steuertage() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.SteuertageColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Steuertage in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.SteuertageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gehalt() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.GehaltColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Gehalt in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.GehaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einmalbezug() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.EinmalbezugColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Einmalbezug in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.EinmalbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Abfindung() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.AbfindungColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Abfindung in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.AbfindungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Jubiläum() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.JubiläumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Jubiläum in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.JubiläumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettolfd() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.NettolfdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettolfd in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.NettolfdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nettoeinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.NettoeinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nettoeinmal in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.NettoeinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Versorgungsbezug() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.VersorgungsbezugColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Versorgungsbezug in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.VersorgungsbezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Erstbezugsjahr() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.ErstbezugsjahrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Erstbezugsjahr in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.ErstbezugsjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Vbezerstjahr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.VbezerstjahrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vbezerstjahr in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.VbezerstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sonsterstjahr() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.SonsterstjahrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sonsterstjahr in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.SonsterstjahrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungEinmal() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.AbfindungEinmalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungEinmal in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.AbfindungEinmalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sterbegeld() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.SterbegeldColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Sterbegeld in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.SterbegeldColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SonstVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.SonstVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SonstVB in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.SonstVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AbfindungVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.AbfindungVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AbfindungVB in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.AbfindungVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JubiläumVB() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.JubiläumVBColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte JubiläumVB in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.JubiläumVBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Austritt() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.AustrittColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Austritt in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.AustrittColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bemerkung() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.BemerkungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Bemerkung in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.BemerkungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UmlageU1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.UmlageU1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UmlageU1 in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.UmlageU1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UmlageU2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.UmlageU2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte UmlageU2 in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.UmlageU2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeKV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.BgruppeKVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeKV in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.BgruppeKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeRV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.BgruppeRVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeRV in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.BgruppeRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppeAV() As String
            Get
                Try 
                    Return CType(Me(Me.tablePersonalstamm.BgruppeAVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BgruppeAV in Tabelle Personalstamm ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersonalstamm.BgruppeAVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BgruppePV() As String
            Get
                Return CType(Me(Me.tablePersonalstamm.BgruppePVColumn),String)
            End Get
            Set
                Me(Me.tablePersonalstamm.BgruppePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivateKV() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.PrivateKVColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.PrivateKVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PrivatePV() As Double
            Get
                Return CType(Me(Me.tablePersonalstamm.PrivatePVColumn),Double)
            End Get
            Set
                Me(Me.tablePersonalstamm.PrivatePVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AGZuschuss() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.AGZuschussColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.AGZuschussColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVZuschlag() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.PVZuschlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.PVZuschlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PVSachsen() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.PVSachsenColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.PVSachsenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BBGOst() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.BBGOstColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.BBGOstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GleitzoneRV() As Boolean
            Get
                Return CType(Me(Me.tablePersonalstamm.GleitzoneRVColumn),Boolean)
            End Get
            Set
                Me(Me.tablePersonalstamm.GleitzoneRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SVTage() As Integer
            Get
                Return CType(Me(Me.tablePersonalstamm.SVTageColumn),Integer)
            End Get
            Set
                Me(Me.tablePersonalstamm.SVTageColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
