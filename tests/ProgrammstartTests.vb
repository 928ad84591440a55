Imports Test1
Imports Test1.Test1DataSetTableAdapters

' Test1's main window loads its data; Firmenstamm and Dialog1 from the menu.
Public Class ProgrammstartTests
    <Fact>
    Public Sub Form1LoadsTheDatabaseAndTheCompanyList()
        CopyOfTest1()
        Try
            Dim main As Form1 = Test1.My.MyProject.Forms.Form1
            main.Show()
            Assert.Equal(1, main.Test1DataSet.Firmenstamm.Rows.Count)
            ' dic maps Firmennummer to Firmenname, and the copy holds the one company 1.
            Assert.Equal("Mustermann GmbH", main.dic(1))
            ' CObj(1) builds an Object array that Assert.Equal compares item by item, so the
            ' combo's only item must be a boxed Integer 1.
            Assert.Equal({CObj(1)}, main.FirmennummerComboBox.Items.Cast(Of Object)().ToArray())
            ' The column choice offers one entry per Lohnkonto column.
            Assert.Equal(main.Test1DataSet.Lohnkonto.Columns.Count, main.Spalte4ComboBox.Items.Count)
            ' This must be the same table instance, not a copy: the calculation's view works on
            ' the table Form1 shows.
            Assert.Same(main.Test1DataSet.Lohnkonto, main.berechnung.dv1.Table)
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub NewCompanyIsSavedAndReachesForm1sCompanyList()
        CopyOfTest1()
        Try
            Dim main As Form1 = Test1.My.MyProject.Forms.Form1
            main.Show()
            Dim firmen As Firmenstamm = Test1.My.MyProject.Forms.Firmenstamm
            firmen.Show()
            ' AddNew makes a new row current, and it stays IsNew until the edit is ended.
            firmen.BindingNavigatorAddNewItem.PerformClick()
            Dim neu As DataRowView = CType(firmen.FirmenstammBindingSource.Current, DataRowView)
            Assert.True(neu.IsNew)
            ' Typed into the box that "Neu" focuses, then saved without leaving it.
            Assert.Same(firmen.FirmennameTextBox, firmen.ActiveControl)
            firmen.FirmennameTextBox.Text = "Beispiel AG"
            firmen.FirmenstammBindingNavigatorSaveItem.PerformClick()

            ' The number is read after saving, so it is the one the row was stored with.
            Dim nummer As Integer = CInt(neu("Firmennummer"))
            ' The open Form1 learns of the new company without being shown again.
            Assert.Equal("Beispiel AG", main.dic(nummer))
            Assert.Contains(CObj(nummer), main.FirmennummerComboBox.Items.Cast(Of Object)())
            Dim saved As New Test1DataSet.FirmenstammDataTable()
            Call New FirmenstammTableAdapter().Fill(saved)
            Assert.Equal("Beispiel AG", saved.FindByFirmennummer(nummer).Firmenname)
            Assert.Equal("Mustermann GmbH", saved.FindByFirmennummer(1).Firmenname)

            ' With company 1 gone, the one company left cannot be deleted after an edit either.
            saved.FindByFirmennummer(1).Delete()
            Call New FirmenstammTableAdapter().Update(saved)
            ' Clearing the default instance makes the next access build a Firmenstamm form that
            ' loads only the remaining company.
            Test1.My.MyProject.Forms.Firmenstamm = Nothing
            firmen = Test1.My.MyProject.Forms.Firmenstamm
            firmen.Show()
            ' The edit is made with focus in the box, as a user would type it.
            firmen.TelefonTextBox.Select()
            firmen.TelefonTextBox.Text = "0999 77777"
            firmen.FirmenstammBindingNavigatorSaveItem.PerformClick()
            Assert.Equal(1, firmen.FirmenstammBindingSource.Count)
            ' After the save the one row is still there, and its delete button stays off.
            Assert.False(firmen.BindingNavigatorDeleteItem.Enabled)
        Finally
            Test1.My.MyProject.Forms.Firmenstamm = Nothing
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub StatutoryValuesFor2014()
        Using dialog As New Dialog1()
            dialog.Show()
            dialog.ComboBox1.SelectedItem = "2014"
            ' KV ceiling 48600 a year = 4050 a month; RV West 71400 a year; KV 8.2 + 7.3 and RV 9.45 + 9.45 percent.
            Assert.Equal({48600.0, 4050.0}, {CDbl(dialog.DataGridView1.Rows(0).Cells(1).Value), CDbl(dialog.DataGridView1.Rows(0).Cells(2).Value)})
            Assert.Equal(71400.0, CDbl(dialog.DataGridView1.Rows(2).Cells(1).Value))
            ' Rates are compared to six decimal places, which allows for rounding when 8.2 and 7.3
            ' are summed in floating point.
            Assert.Equal(15.5, CDbl(dialog.DataGridView2.Rows(0).Cells(1).Value), 6)
            Assert.Equal(18.9, CDbl(dialog.DataGridView2.Rows(4).Cells(1).Value), 6)
        End Using
    End Sub

    <Fact>
    Public Sub TaxTableForTwoBandsAndClassesOneAndThree()
        Try
            Dim tabelle As FormTabelle = Test1.My.MyProject.Forms.FormTabelle
            tabelle.Show()
            ' With these two boxes ticked, the class column asserted below reads 1 and 3 in each
            ' band.
            tabelle.CheckBox1.Checked = True
            tabelle.CheckBox9.Checked = True
            Dim lohnsteuer = Function(von As String) As Double()
                                 tabelle.TextBox1.Text = von
                                 ' The range runs from von to von + 50, with 100 in TextBox3. The
                                 ' four class values checked below show that this yields two
                                 ' bands.
                                 tabelle.TextBox2.Text = CStr(CInt(von) + 50)
                                 tabelle.TextBox3.Text = "100"
                                 tabelle.Button1.PerformClick()
                                 Dim rows As DataGridViewRow() = tabelle.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToArray()
                                 ' Two bands, each with one row for class I and one for class III.
                                 Assert.Equal({1, 3, 1, 3}, rows.Select(Function(r) CInt(r.Cells(2).Value)).ToArray())
                                 ' Column 3 holds each row's tax, ordered by band and then by
                                 ' class.
                                 Return rows.Select(Function(r) CDbl(r.Cells(3).Value)).ToArray()
                             End Function
            ' 500 a month is below the basic allowance; on 3000 class III pays less than class I.
            Assert.Equal({0.0, 0.0, 0.0, 0.0}, lohnsteuer("500"))
            Dim steuer3000 As Double() = lohnsteuer("3000")
            ' At 3000, class III in the first band must pay at least a cent and must pay at least
            ' a cent less than class I.
            Assert.InRange(steuer3000(1), 0.01, steuer3000(0) - 0.01)
        Finally
            Test1.My.MyProject.Forms.FormTabelle = Nothing
        End Try
    End Sub
End Class
