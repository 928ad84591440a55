' Staff master data on Form1 (navigator add/delete/save, dependent fields, status labels).
Imports Test1
Imports Test1.Test1DataSetTableAdapters

Public Class StammdatenTests

    ''' <summary>Writes the employees (PersNummer, Geburtsdatum, Steuerklasse, ledger rows) into a copy of Test1.sdf and shows Form1 on it.</summary>
    Private Shared Function ShowForm1(ByVal ParamArray staff As Object()()) As Form1
        ' CopyOfTest1 puts a fresh copy of the database in a new temp folder and makes it the
        ' DataDirectory, so rows written here never reach another test's data.
        CopyOfTest1()
        Dim ds As New Test1DataSet()
        For Each person As Object() In staff
            Dim row As DataRow = ds.Personalstamm.NewRow()
            ' FillDefaults runs first so every required column already has a value; the
            ' assignments below then overwrite only the columns the tests care about.
            FillDefaults(row)
            row("PersNummer") = person(0)
            row("Geburtsdatum") = person(1)
            row("Steuerklasse") = person(2)
            row("Kinderfreibetrag") = 0
            row("BgruppeKV") = "1 Allg. Beitrag"
            row("Firmennummer") = 1
            ds.Personalstamm.Rows.Add(row)
            ' person(3) is the number of ledger rows to write; with 0 the loop `1 To 0` runs no
            ' times. Each ledger row is tied to its employee through Persnr.
            For i As Integer = 1 To CInt(person(3))
                Dim ledger As DataRow = ds.Lohnkonto.NewRow()
                FillDefaults(ledger)
                ledger("Persnr") = person(0)
                ledger("Jahr") = 2014
                ledger("Monat") = "Januar"
                ds.Lohnkonto.Rows.Add(ledger)
            Next
        Next
        ' UpdateAll writes both tables to the database copy. This must finish before Form1 is
        ' shown so that the form's own load reads these rows.
        Call New TableAdapterManager() With {.PersonalstammTableAdapter = New PersonalstammTableAdapter(), .LohnkontoTableAdapter = New LohnkontoTableAdapter()}.UpdateAll(ds)
        ' Form1 here is the default instance. Each test sets it back to Nothing in Finally, so the
        ' next test gets a new form that loads its own database copy.
        Dim form As Form1 = Test1.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Reads Personalstamm straight from the database rather than from the form's dataset, so
    ''' assertions see only what was actually saved.
    ''' </summary>
    Private Shared Function Saved() As Test1DataSet.PersonalstammDataTable
        Dim table As New Test1DataSet.PersonalstammDataTable()
        Call New PersonalstammTableAdapter().Fill(table)
        Return table
    End Function

    <Fact>
    Public Sub NewEmployeeFromTheNavigatorIsSavedWithDefaults()
        Try
            ' Each staff entry is {PersNummer, Geburtsdatum, Steuerklasse, ledger row count}.
            Dim form As Form1 = ShowForm1({1, #1/1/1970#, 1, 0})
            form.BindingNavigatorAddNewItem.PerformClick()
            Assert.Equal("Neu", form.ToolStripStatusLabel3.Text)
            Dim neu As DataRowView = CType(form.PersonalstammBindingSource.Current, DataRowView)
            Assert.True(neu.IsNew)
            ' typed into the first field, where the add button put the cursor
            form.VornameTextBox.Text = "Erika"
            neu("Nachname") = "Muster"
            neu("Geburtsdatum") = #5/3/1980#
            neu("Eintritt") = #1/1/2014#
            ' Answered closes any message box raised during the save and returns their captions;
            ' an empty list means the save showed none.
            Assert.Empty(Answered(AddressOf form.PersonalstammBindingNavigatorSaveItem.PerformClick))
            Assert.Equal("Aktuell", form.ToolStripStatusLabel3.Text)

            Dim row As Test1DataSet.PersonalstammRow = Saved().FindByPersNummer(CInt(neu("PersNummer")))
            Assert.Equal({"Erika", "Muster", "1 Voller Beitrag"}, {row.Vorname, row.Nachname, row.BgruppePV})
            ' None of these values were set by the test, so they must come from the form's
            ' defaults for a new row.
            Assert.Equal({1, 30, 1}, {row.Steuerklasse, row.SVTage, row.Firmennummer})
            Assert.False(row.Mehrfach)
            Assert.Equal("", row.Austritt)
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub EmployeeWithLedgerRowsIsKeptOneWithoutIsDeleted()
        Try
            Dim form As Form1 = ShowForm1({1, #1/1/1970#, 1, 1}, {2, #1/1/1980#, 1, 0})
            ' Employee 1 has one ledger row, so deleting it shows a single box captioned "Fehler",
            ' and both employees remain.
            Assert.Equal({"Fehler"}, Answered(AddressOf form.BindingNavigatorDeleteItem.PerformClick).ToArray())
            Assert.Equal(2, form.PersonalstammBindingSource.Count)

            ' Position 1 is employee 2, which has no ledger rows, so its delete goes through
            ' without a message box.
            form.PersonalstammBindingSource.Position = 1
            Assert.Empty(Answered(AddressOf form.BindingNavigatorDeleteItem.PerformClick))
            Assert.Equal({"1", "Aktuell"}, {form.Label7.Text, form.ToolStripStatusLabel3.Text})
            form.PersonalstammBindingNavigatorSaveItem.PerformClick()
            ' After saving, only PersNummer 1 is left in the database.
            Assert.Equal({1}, Saved().Select(Function(r) r.PersNummer).ToArray())
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub SteuerklasseAndBeitragsgruppenEnableOnlyTheFieldsTheyAllow()
        Try
            ' Steuerklasse 4 starts with Faktor enabled. Switching to 1 disables Faktor and
            ' Pausteuer, and 0 enables Pausteuer but disables Kinderfreibetrag and Kirchensteuer.
            Dim form As Form1 = ShowForm1({1, #1/1/1970#, 4, 0})
            Assert.True(form.FaktorTextBox.Enabled)
            form.SteuerklasseComboBox.SelectedItem = "1"
            Assert.False(form.FaktorTextBox.Enabled)
            Assert.False(form.PausteuerCheckBox.Enabled)
            form.SteuerklasseComboBox.SelectedItem = "0"
            Assert.Equal({True, False, False}, {form.PausteuerCheckBox.Enabled, form.KinderfreibetragComboBox.Enabled, form.KirchensteuerComboBox.Enabled})

            Assert.Equal({False, False, True}, {form.Private_KVTextBox.Enabled, form.AG_ZuschussCheckBox.Enabled, form.PV_ZuschlagCheckBox.Enabled})
            ' "0 Kein Beitrag" enables the private health insurance fields and the employer
            ' subsidy box.
            form.Bgruppe_KVComboBox.SelectedItem = "0 Kein Beitrag"
            Assert.Equal({True, True, True}, {form.Private_KVTextBox.Enabled, form.BasisPrivateKVTextBox.Enabled, form.AG_ZuschussCheckBox.Enabled})
            ' A Kinderfreibetrag of "1,0" disables PV_Zuschlag.
            form.KinderfreibetragComboBox.SelectedItem = "1,0"
            Assert.False(form.PV_ZuschlagCheckBox.Enabled)

            ' only enabling: the bound row keeps its values
            Dim row As Test1DataSet.PersonalstammRow = form.Test1DataSet.Personalstamm.FindByPersNummer(1)
            Assert.Equal({4, 0}, {row.Steuerklasse, CInt(row.Kinderfreibetrag)})
            Assert.Equal("1 Allg. Beitrag", row.BgruppeKV)
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub MovingToAnotherEmployeeUpdatesStatusAgeAndLabels()
        Try
            ' Employee 2's birthday is tomorrow, so the age must read 24, not 25. This checks that
            ' a birthday not yet reached this year is not counted.
            Dim form As Form1 = ShowForm1({1, Today.AddYears(-40), 1, 0}, {2, Today.AddYears(-25).AddDays(1), 1, 0})
            Assert.Equal({"Aktuell", "40", "1"}, {form.ToolStripStatusLabel3.Text, form.AlterLabel.Text, form.Label7.Text})
            ' Changing employee 2 in the dataset marks its row modified, so the status reads
            ' "Geändert" on arrival.
            form.Test1DataSet.Personalstamm.FindByPersNummer(2).Nachname = "Neumann"
            form.BindingNavigatorMoveNextItem.PerformClick()
            Assert.Equal({"Geändert", "24", "2", "2", "Mustermann GmbH"}, {form.ToolStripStatusLabel3.Text, form.AlterLabel.Text, form.Label5.Text, form.Label6.Text, form.FirmennameLabel1.Text})
            ' nyears must hold the same age shown in AlterLabel.
            Assert.Equal(24, form.nyears)
            ' back through the staff grid below the tabs
            form.PersonalstammDataGridView.CurrentCell = form.PersonalstammDataGridView.Rows(0).Cells(1)
            Assert.Equal({"Aktuell", "40", "1"}, {form.ToolStripStatusLabel3.Text, form.AlterLabel.Text, form.Label7.Text})
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub
End Class
