Partial Public Class Form1

    ' Mono: Binding übernimmt formattingEnabled aus dem Konstruktor nicht (Formate N1/N2/d bleiben aus);
    ' vor Form1_Load, damit schon Fill richtig anzeigt
    Private Sub Form1_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        For Each b As Binding In BindingContext(PersonalstammBindingSource).Bindings
            b.FormattingEnabled = True
            AddHandler b.Parse, AddressOf Stammdaten_Parse
        Next
    End Sub

    ' Zahlen mit Tausenderpunkt wie "1.000,00" zurücklesen (wie .NET mit NumberStyles.Any)
    Private Sub Stammdaten_Parse(ByVal sender As Object, ByVal e As ConvertEventArgs)
        Dim zahl As Double
        If (e.DesiredType Is GetType(Double) OrElse e.DesiredType Is GetType(Integer)) AndAlso Double.TryParse(CStr(e.Value), Globalization.NumberStyles.Any, Nothing, zahl) Then e.Value = Convert.ChangeType(zahl, e.DesiredType)
    End Sub

    ' Mono: AddNew bleibt auf dem alten Datensatz stehen
    Private Sub PersonalstammBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PersonalstammBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(PersonalstammBindingSource(e.NewIndex), DataRowView).IsNew Then
            PersonalstammBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub NachnameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles AustrittDateTimePicker.Enter, AustrittTextBox.Enter, BasisPrivateKVTextBox.Enter, BasisPrivatePVTextBox.Enter, BemerkungTextBox.Enter, FaktorTextBox.Enter, JFreibetragTextBox.Enter, KrankenkasseTextBox.Enter, MFreibetragTextBox.Enter, NachnameTextBox.Enter, OrtTextBox.Enter, PLZTextBox.Enter, Private_KVTextBox.Enter, Private_PVTextBox.Enter, SVBruttoVBTextBox.Enter, SteuerIDTextBox.Enter, StrasseTextBox.Enter, UmlageU1TextBox.Enter, UmlageU2TextBox.Enter, VWLAGTextBox.Enter, VWLANTextBox.Enter, VersnrTextBox.Enter, VornameTextBox.Enter, Wert1TextBox.Enter, Wert2TextBox.Enter, Wert3TextBox.Enter, Wert4TextBox.Enter

        Dim ctrl As Control = CType(sender, Control)
        ctrl.BackColor = Color.Yellow

    End Sub

    Private Sub NachnameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles AustrittTextBox.Validated, BasisPrivateKVTextBox.Validated, BasisPrivatePVTextBox.Validated, BemerkungTextBox.Validated, FaktorTextBox.Validated, JFreibetragTextBox.Validated, KrankenkasseTextBox.Validated, MFreibetragTextBox.Validated, NachnameTextBox.Validated, OrtTextBox.Validated, PLZTextBox.Validated, Private_KVTextBox.Validated, Private_PVTextBox.Validated, SVBruttoVBTextBox.Validated, SteuerIDTextBox.Validated, StrasseTextBox.Validated, UmlageU1TextBox.Validated, UmlageU2TextBox.Validated, VWLAGTextBox.Validated, VWLANTextBox.Validated, VersnrTextBox.Validated, VornameTextBox.Validated, Wert1TextBox.Validated, Wert2TextBox.Validated, Wert3TextBox.Validated, Wert4TextBox.Validated

        Dim ctrl As Control = CType(sender, Control)
        ctrl.BackColor = Color.White

    End Sub

    ' Felder freigeben oder sperren, die durch Steuerklasse, Kinderfreibetrag und Beitragsgruppen ausgeschlossen sind;
    ' gebundene Werte bleiben unverändert
    Private Sub SteuerklasseComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SteuerklasseComboBox.SelectedIndexChanged, KinderfreibetragComboBox.SelectedIndexChanged, Bgruppe_KVComboBox.SelectedIndexChanged, Bgruppe_RVComboBox.SelectedIndexChanged, Bgruppe_AVComboBox.SelectedIndexChanged, Bgruppe_PVComboBox.SelectedIndexChanged

        Dim stkl As String = SteuerklasseComboBox.Text
        Dim privatKV As Boolean = Bgruppe_KVComboBox.Text = "0 Kein Beitrag"
        Dim privatPV As Boolean = Bgruppe_PVComboBox.Text = "0 Kein Beitrag"
        Dim gleitRV As Boolean = Bgruppe_RVComboBox.Text = "1 Voller Beitrag" Or Bgruppe_RVComboBox.Text = "3 Halber Beitrag"

        ' Faktor nur bei Stkl 4, Stkl 0 ohne Lohnsteuer, Stkl 5 und 6 ohne Kinderfreibetrag
        FaktorTextBox.Enabled = stkl = "4"
        KinderfreibetragComboBox.Enabled = stkl <> "0" And stkl <> "5" And stkl <> "6"
        KirchensteuerComboBox.Enabled = stkl <> "0"
        MFreibetragTextBox.Enabled = stkl <> "0"
        JFreibetragTextBox.Enabled = stkl <> "0"
        ' Pauschsteuer nur beim Minijob ohne Lohnsteuer mit RV-Beitrag
        PausteuerCheckBox.Enabled = stkl = "0" And Bgruppe_RVComboBox.Text <> "0 Kein Beitrag"

        ' private KV/PV und AG-Zuschuss nur ohne gesetzlichen Beitrag
        Private_KVTextBox.Enabled = privatKV
        BasisPrivateKVTextBox.Enabled = privatKV
        Private_PVTextBox.Enabled = privatPV
        BasisPrivatePVTextBox.Enabled = privatPV
        AG_ZuschussCheckBox.Enabled = privatKV Or privatPV
        ' Kinderlosenzuschlag nur gesetzlich versichert und ohne Kinderfreibetrag
        PV_ZuschlagCheckBox.Enabled = Not privatPV And KinderfreibetragComboBox.SelectedIndex <= 0

        ' Gleitzone ohne RV nur mit RV-Beitrag, Gleitzone 2012 nur mit RV- oder AV-Beitrag
        Gleitzone_RVCheckBox.Enabled = gleitRV
        Gleit2012CheckBox.Enabled = gleitRV Or Bgruppe_AVComboBox.SelectedIndex > 0

    End Sub

    Private Sub FirmennummerComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirmennummerComboBox.SelectedIndexChanged

        ' Firmenliste wird in Firmenstamm geleert und neu gefüllt
        Dim firmenname As String = ""
        dic.TryGetValue(CInt(Val(FirmennummerComboBox.Text)), firmenname)
        FirmennameLabel1.Text = firmenname

    End Sub

    Private Sub PersonalstammBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles PersonalstammBindingNavigator.RefreshItems

        'Anzeige ob Datensatz geändert wurde (wie in Berechnung.abrechnung)
        Dim persnr As String = ""
        ToolStripStatusLabel3.Text = ""
        ' Mono meldet sich auch mitten im Positionswechsel, dann ohne gültigen Datensatz
        If PersonalstammBindingSource.Position >= 0 AndAlso PersonalstammBindingSource.Position < PersonalstammBindingSource.Count Then
            Dim zeile As DataRowView = CType(PersonalstammBindingSource.Current, DataRowView)
            persnr = zeile("PersNummer").ToString
            Select Case zeile.Row.RowState
                Case DataRowState.Unchanged
                    ToolStripStatusLabel3.Text = "Aktuell"
                Case DataRowState.Modified
                    ToolStripStatusLabel3.Text = "Geändert"
                Case DataRowState.Added, DataRowState.Detached
                    ToolStripStatusLabel3.Text = "Neu"
            End Select
            ' Geburtsdatum zuerst holen: der Navigator meldet sich vor den gebundenen Feldern
            GeburtsdatumDateTimePicker.DataBindings("Value").ReadValue()
        End If

        alterBerechnen()
        ' Persnr auf den Registern Entgelt, Abrechnung und Lohnkonto
        Label5.Text = persnr
        Label6.Text = persnr
        Label7.Text = persnr
        ' Register Abrechnung zeigt immer den angezeigten Mitarbeiter
        If persnr <> "" AndAlso TabControl1.SelectedTab Is TabPage6 Then TabPage6_Enter(sender, e)

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Default-Werte laden, sonst falls Feld leer bleibt wird Datensatz nicht gespeichert
        ' (läuft vor AddNew des Navigators, PersNummer kommt aus AutoIncrement)
        Try
            With Test1DataSet.Personalstamm
                .SteuerklasseColumn.DefaultValue = 1
                .KinderfreibetragColumn.DefaultValue = 0.0
                .FaktorColumn.DefaultValue = 0.0
                .KirchensteuerColumn.DefaultValue = "0% kein Abzug"
                .SteuertageColumn.DefaultValue = 30
                .SVTageColumn.DefaultValue = 30
                .AustrittColumn.DefaultValue = String.Empty
                .BgruppeKVColumn.DefaultValue = "1 Allg. Beitrag"
                .BgruppeRVColumn.DefaultValue = "1 Voller Beitrag"
                .BgruppeAVColumn.DefaultValue = "1 Voller Beitrag"
                .BgruppePVColumn.DefaultValue = "1 Voller Beitrag"
                For Each column As DataColumn In New DataColumn() {.MinijobColumn, .PausteuerColumn, .GleitzoneColumn, .AGZuschussColumn, .PVZuschlagColumn, .PVSachsenColumn, .BBGOstColumn, .GleitzoneRVColumn, .Gleit2012Column, .MehrfachColumn}
                    column.DefaultValue = False
                Next
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Cursor auf erstes Textfeld setzen
        Me.VornameTextBox.Select()
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click

        ' Prüfen ob der Mitarbeiter Zeilen im Lohnkonto hat
        Dim zeile As DataRowView = CType(Me.PersonalstammBindingSource.Current, DataRowView)
        If zeile Is Nothing OrElse zeile.Row.GetChildRows("FK_Personalstamm_Lohnkonto").Length = 0 Then
            Try
                Me.PersonalstammBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            MessageBox.Show("Personalstamm kann nicht gelöscht werden !" & vbCrLf & _
                            "Für diese Persnr sind Lohnkontodaten vorhanden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub PersonalstammBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonalstammBindingNavigatorSaveItem.Click

        Try
            Me.Validate()
            ' Mono: Validate übernimmt die Eingabe im aktiven Feld nicht
            If Me.ActiveControl IsNot Nothing Then
                For Each b As Binding In Me.ActiveControl.DataBindings
                    b.WriteValue()
                Next
            End If
            Me.PersonalstammBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.Test1DataSet)
            ' Datensatzstatus neu anzeigen
            Me.PersonalstammBindingSource.ResetCurrentItem()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

End Class
