Option Strict Off
Option Explicit On

Partial Public Class Test1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonalstammDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonalstammRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPersNummer = New Global.System.Data.DataColumn("PersNummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersNummer)
            Me.columnVorname = New Global.System.Data.DataColumn("Vorname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVorname)
            Me.columnNachname = New Global.System.Data.DataColumn("Nachname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNachname)
            Me.columnSteuerklasse = New Global.System.Data.DataColumn("Steuerklasse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerklasse)
            Me.columnGeburtsdatum = New Global.System.Data.DataColumn("Geburtsdatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeburtsdatum)
            Me.columnEintritt = New Global.System.Data.DataColumn("Eintritt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEintritt)
            Me.columnKinderfreibetrag = New Global.System.Data.DataColumn("Kinderfreibetrag", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKinderfreibetrag)
            Me.columnFaktor = New Global.System.Data.DataColumn("Faktor", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaktor)
            Me.columnMinijob = New Global.System.Data.DataColumn("Minijob", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinijob)
            Me.columnKirchensteuer = New Global.System.Data.DataColumn("Kirchensteuer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKirchensteuer)
            Me.columnMFreibetrag = New Global.System.Data.DataColumn("MFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMFreibetrag)
            Me.columnJFreibetrag = New Global.System.Data.DataColumn("JFreibetrag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJFreibetrag)
            Me.columnPausteuer = New Global.System.Data.DataColumn("Pausteuer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPausteuer)
            Me.columnGleitzone = New Global.System.Data.DataColumn("Gleitzone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleitzone)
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
            Me.columnAustritt = New Global.System.Data.DataColumn("Austritt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAustritt)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnUmlageU1 = New Global.System.Data.DataColumn("UmlageU1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmlageU1)
            Me.columnUmlageU2 = New Global.System.Data.DataColumn("UmlageU2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUmlageU2)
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
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnVersnr = New Global.System.Data.DataColumn("Versnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersnr)
            Me.columnKrankenkasse = New Global.System.Data.DataColumn("Krankenkasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKrankenkasse)
            Me.columnBasisPrivateKV = New Global.System.Data.DataColumn("BasisPrivateKV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivateKV)
            Me.columnBasisPrivatePV = New Global.System.Data.DataColumn("BasisPrivatePV", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBasisPrivatePV)
            Me.columnSteuerID = New Global.System.Data.DataColumn("SteuerID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSteuerID)
            Me.columnGleit2012 = New Global.System.Data.DataColumn("Gleit2012", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGleit2012)
            Me.columnSVBruttoVB = New Global.System.Data.DataColumn("SVBruttoVB", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSVBruttoVB)
            Me.columnVWLAG = New Global.System.Data.DataColumn("VWLAG", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAG)
            Me.columnVWLAN = New Global.System.Data.DataColumn("VWLAN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVWLAN)
            Me.columnFirmennummer = New Global.System.Data.DataColumn("Firmennummer", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmennummer)
            Me.columnMehrfach = New Global.System.Data.DataColumn("Mehrfach", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMehrfach)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPersNummer}, true))
            Me.columnPersNummer.AutoIncrement = true
            Me.columnPersNummer.AutoIncrementSeed = 5
            Me.columnPersNummer.AllowDBNull = false
            Me.columnPersNummer.Unique = true
            Me.columnVorname.AllowDBNull = false
            Me.columnVorname.MaxLength = 30
            Me.columnNachname.AllowDBNull = false
            Me.columnNachname.MaxLength = 30
            Me.columnGeburtsdatum.AllowDBNull = false
            Me.columnEintritt.AllowDBNull = false
            Me.columnKirchensteuer.MaxLength = 20
            Me.columnMFreibetrag.DefaultValue = CType(0,Object)
            Me.columnJFreibetrag.DefaultValue = CType(0,Object)
            Me.columnGehalt.DefaultValue = CType(0R,Object)
            Me.columnEinmalbezug.DefaultValue = CType(0R,Object)
            Me.columnAbfindung.DefaultValue = CType(0R,Object)
            Me.columnJubiläum.DefaultValue = CType(0R,Object)
            Me.columnNettolfd.DefaultValue = CType(0R,Object)
            Me.columnNettoeinmal.DefaultValue = CType(0R,Object)
            Me.columnVersorgungsbezug.DefaultValue = CType(0R,Object)
            Me.columnErstbezugsjahr.MaxLength = 10
            Me.columnVbezerstjahr.DefaultValue = CType(0R,Object)
            Me.columnSonsterstjahr.DefaultValue = CType(0R,Object)
            Me.columnAbfindungEinmal.DefaultValue = CType(0R,Object)
            Me.columnSterbegeld.DefaultValue = CType(0R,Object)
            Me.columnSonstVB.DefaultValue = CType(0R,Object)
            Me.columnAbfindungVB.DefaultValue = CType(0R,Object)
            Me.columnJubiläumVB.DefaultValue = CType(0R,Object)
            Me.columnAustritt.MaxLength = 10
            Me.columnBemerkung.MaxLength = 500
            Me.columnUmlageU1.DefaultValue = CType(0R,Object)
            Me.columnUmlageU2.DefaultValue = CType(0R,Object)
            Me.columnBgruppeKV.MaxLength = 20
            Me.columnBgruppeRV.MaxLength = 20
            Me.columnBgruppeAV.MaxLength = 20
            Me.columnBgruppePV.AllowDBNull = false
            Me.columnBgruppePV.MaxLength = 20
            Me.columnPrivateKV.AllowDBNull = false
            Me.columnPrivateKV.DefaultValue = CType(0R,Object)
            Me.columnPrivatePV.AllowDBNull = false
            Me.columnPrivatePV.DefaultValue = CType(0R,Object)
            Me.columnAGZuschuss.AllowDBNull = false
            Me.columnPVZuschlag.AllowDBNull = false
            Me.columnPVSachsen.AllowDBNull = false
            Me.columnBBGOst.AllowDBNull = false
            Me.columnGleitzoneRV.AllowDBNull = false
            Me.columnSVTage.AllowDBNull = false
            Me.columnStrasse.MaxLength = 35
            Me.columnPLZ.MaxLength = 5
            Me.columnOrt.MaxLength = 35
            Me.columnVersnr.MaxLength = 12
            Me.columnKrankenkasse.MaxLength = 30
            Me.columnBasisPrivateKV.AllowDBNull = false
            Me.columnBasisPrivateKV.DefaultValue = CType(0R,Object)
            Me.columnBasisPrivatePV.AllowDBNull = false
            Me.columnBasisPrivatePV.DefaultValue = CType(0R,Object)
            Me.columnSteuerID.DefaultValue = CType(0L,Object)
            Me.columnGleit2012.AllowDBNull = false
            Me.columnSVBruttoVB.AllowDBNull = false
            Me.columnSVBruttoVB.DefaultValue = CType(0R,Object)
            Me.columnVWLAG.AllowDBNull = false
            Me.columnVWLAG.DefaultValue = CType(0R,Object)
            Me.columnVWLAN.AllowDBNull = false
            Me.columnVWLAN.DefaultValue = CType(0R,Object)
            Me.columnFirmennummer.AllowDBNull = false
            Me.columnFirmennummer.DefaultValue = CType(1,Object)
            Me.columnMehrfach.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPersonalstammRow() As PersonalstammRow
            Return CType(Me.NewRow,PersonalstammRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonalstammRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonalstammRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PersonalstammRowChangedEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowChanged(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PersonalstammRowChangingEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowChanging(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PersonalstammRowDeletedEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowDeleted(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PersonalstammRowDeletingEvent) Is Nothing) Then
                RaiseEvent PersonalstammRowDeleting(Me, New PersonalstammRowChangeEvent(CType(e.Row,PersonalstammRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePersonalstammRow(ByVal row As PersonalstammRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Test1DataSet = New Test1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PersonalstammDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
