Public Class Firmenstamm

    Private Sub updateFirmenstamm()

        ' Validate pushes the focused box into its field, and EndEdit commits the current row so
        ' HasChanges can see it.
        Me.Validate()
        ' Mono: Validate übernimmt die Eingabe im aktiven Feld nicht
        If Me.ActiveControl IsNot Nothing Then
            For Each b As Binding In Me.ActiveControl.DataBindings
                b.WriteValue()
            Next
        End If
        Me.FirmenstammBindingSource.EndEdit()

        Try

            If Me.Test1DataSet.HasChanges = True Then ' Änderung vorhanden ?

                ' HasChanges covers the whole data set, but only the Firmenstamm table is written
                ' here.
                Me.FirmenstammTableAdapter.Update(Me.Test1DataSet.Firmenstamm)

                ' Änderungen werden auch in  der Firmenliste in Form1 aktualisiert
                Form1.dic.Clear()
                Form1.FirmennummerComboBox.DropDownStyle = ComboBoxStyle.DropDown
                Form1.FirmennummerComboBox.Items.Clear()
                ' This runs after Update has succeeded, so rows deleted before saving are already
                ' gone from Rows.
                For Each FirmenstammRow As Test1DataSet.FirmenstammRow In Me.Test1DataSet.Firmenstamm.Rows
                    Form1.FirmennummerComboBox.Items.Add(FirmenstammRow.Firmennummer)
                    Form1.dic.Add(FirmenstammRow.Firmennummer, FirmenstammRow.Firmenname)
                Next
                Form1.FirmennummerComboBox.DropDownStyle = ComboBoxStyle.DropDownList

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ' Mono: AddNew bleibt auf dem alten Datensatz stehen
    Private Sub FirmenstammBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles FirmenstammBindingSource.ListChanged
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(FirmenstammBindingSource(e.NewIndex), DataRowView).IsNew Then
            FirmenstammBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub FirmenstammBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmenstammBindingNavigatorSaveItem.Click

        updateFirmenstamm()
    End Sub
    'Hier wird ab- und gespeichert
    Private Sub Firmenstamm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Me.Validate()
        FirmenstammBindingSource.EndEdit()

        Try
            If Me.Test1DataSet.HasChanges = True Then

                Dim result As DialogResult = MessageBox.Show("Daten wurden geändert " & vbCrLf & _
                                "Möchten Sie die Änderungen speichern ?", "Hinweis", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                If result = DialogResult.Yes Then

                    ' A failed save shows its message, and closing is cancelled while Firmenstamm
                    ' still holds unsaved changes.
                    updateFirmenstamm()
                    If Me.Test1DataSet.Firmenstamm.GetChanges() IsNot Nothing Then
                        e.Cancel = True
                    End If

                Else
                    ' This discards every pending change in the data set, including new rows,
                    ' before the form closes.
                    Me.Test1DataSet.RejectChanges()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    Private Sub Firmenstamm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Firmenstamm- und Personalstamm-Tabelle füllen
        Try

            Me.FirmenstammTableAdapter.Fill(Me.Test1DataSet.Firmenstamm)
            ' If the first Fill throws InvalidConstraintException, this line is skipped and the
            ' handler below fills the employees instead.
            Me.PersonalstammTableAdapter.Fill(Me.Test1DataSet.Personalstamm)

        Catch ex As InvalidConstraintException
            'diese Exception ist beabsichtigt, muss also nicht weiter behandelt werden
            Try
                Me.PersonalstammTableAdapter.Fill(Me.Test1DataSet.Personalstamm)
            Catch ex2 As Exception
                MessageBox.Show(ex2.Message)
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Löschbuton ist deaktiviert da nur Anfügen vorgesehen ist
        BindingNavigatorDeleteItem.Enabled = False

    End Sub

    Private Sub FirmennameTextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirmennameTextBox.Enter, TelefonTextBox.Enter, StrasseTextBox.Enter, PlzTextBox.Enter, OrtTextBox.Enter, EMailTextBox.Enter, TelefaxTextBox.Enter

        Dim ctrl As Control = CType(sender, Control)
        ' The colour only returns to white after Validated, so a box that fails validation stays
        ' yellow.
        ctrl.BackColor = Color.Yellow

    End Sub

    Private Sub FirmennameTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirmennameTextBox.Validated, TelefonTextBox.Validated, StrasseTextBox.Validated, PlzTextBox.Validated, OrtTextBox.Validated, EMailTextBox.Validated, TelefaxTextBox.Validated

        Dim ctrl As Control = CType(sender, Control)
        ctrl.BackColor = Color.White

    End Sub

    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        ' Default-Werte laden, sonst falls Feld leer bleibt  wird Datensatz nicht gespeichert
        Try
            ' This handler is wired when the field is assigned, before the navigator takes the
            ' button as its AddNewItem. So these defaults are set before the new row is created.
            ' They stay set for every later new row.
            Test1DataSet.Firmenstamm.FirmennameColumn.DefaultValue = String.Empty
            Test1DataSet.Firmenstamm.StrasseColumn.DefaultValue = String.Empty
            Test1DataSet.Firmenstamm.OrtColumn.DefaultValue = String.Empty
            Test1DataSet.Firmenstamm.PlzColumn.DefaultValue = String.Empty
            Test1DataSet.Firmenstamm.TelefonColumn.DefaultValue = String.Empty
            Test1DataSet.Firmenstamm.TelefaxColumn.DefaultValue = String.Empty
            Test1DataSet.Firmenstamm.EMailColumn.DefaultValue = String.Empty
        Catch ex As Exception

            MessageBox.Show(ex.Message)
        End Try
        ' Cursor auf erstes Textfeld setzen
        Me.FirmennameTextBox.Select()
    End Sub

    Private Sub FirmenstammBindingNavigator_RefreshItems(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirmenstammBindingNavigator.RefreshItems

        ' Sperre Löschen, wenn nur ein Datensatz vorhanden  oder wenn Datensatz 1 angezeigt wird
        ' This runs after every position change, so company 1 can never be deleted from the
        ' navigator.
        Dim iRowCount As Integer = FirmenstammBindingSource.Count
        If iRowCount = 1 Then
            BindingNavigatorDeleteItem.Enabled = False
        ElseIf FirmennummerTextBox.Text = "1" Then
            BindingNavigatorDeleteItem.Enabled = False
        Else
            BindingNavigatorDeleteItem.Enabled = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim rows As Integer

        ' Prüfen ob Personal dieser Firma in Tabelle Personalstamm vorkommt
        Dim _dv As New DataView(Me.Test1DataSet.Personalstamm)
        ' Only employee rows loaded into this data set at form load are counted.
        Dim nr As Integer
        If Integer.TryParse(FirmennummerTextBox.Text, nr) Then
            _dv.RowFilter = "Firmennummer = " + FirmennummerTextBox.Text
            rows = _dv.Count
        End If
        If rows = 0 Then ' es ist kein Personal zugewiesen - dann kann Firma gelöscht werden
            Try
                Me.FirmenstammBindingSource.RemoveCurrent()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        Else
            MessageBox.Show("Firmenstamm kann nicht gelöscht werden !" & vbCrLf & _
                            "Mind. eine Persnr ist noch mit diesem Firmenstamm geschlüsselt.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub FirmenstammBindingNavigatorCancelItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirmenstammBindingNavigatorCancelItem.Click
        Try
            ' An empty required field makes EndEdit throw NoNullAllowedException. The current
            ' edit is cancelled in that case.
            Me.Validate()
            FirmenstammBindingSource.EndEdit()
            If Me.Test1DataSet.HasChanges = True Then
                Dim result As DialogResult = MessageBox.Show("Daten wurden geändert " & vbCrLf & _
                                "Möchten Sie die Änderungen wirklich verwerfen ?", "Hinweis", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then
                    Me.Test1DataSet.RejectChanges()
                End If
            End If

        Catch ex As System.Data.NoNullAllowedException
            'diese Exception ist erlaubt, die aktuelle Bearbeitung wird verworfen
            FirmenstammBindingSource.CancelEdit()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

End Class
