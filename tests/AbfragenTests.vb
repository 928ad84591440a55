' Form1, tabs "Abfragen" (query over the ledger) and "Drucken" (report data and ReportViewer1), on a ledger the tests write.
Imports Test1

''' <summary>
''' Every test runs against the five ledger rows below. In 2014 employee 1 has Januar 2500 and
''' Februar 1500, and employee 2 has Januar 3000. In Dezember 2013 employee 1 has 1000 and employee
''' 2 has 2200. The expected row lists in each test follow from these figures.
''' </summary>
Public Class AbfragenTests

    ' Persnr, Jahr, Monat, Gehalt
    Private Shared ReadOnly Ledger(,) As Object = {{1, 2013, "Dezember", 1000.0}, {1, 2014, "Januar", 2500.0}, {1, 2014, "Februar", 1500.0},
                                                  {2, 2014, "Januar", 3000.0}, {2, 2013, "Dezember", 2200.0}}

    ''' <summary>Writes staff 1 and 2 and the ledger above into a copy of Test1.sdf, then shows Form1 on it at the given tab.</summary>
    Private Shared Function ShowForm1(ByVal tab As String) As Form1
        ' The copy is made before any adapter is created or the form is shown, since both of these
        ' reach the database.
        CopyOfTest1()
        Dim ds As New Test1DataSet()
        ' Both employees are saved alongside the ledger, so every ledger row's Persnr refers to a
        ' Personalstamm row that exists.
        For Each persnr As Integer In {1, 2}
            Dim staff As DataRow = ds.Personalstamm.NewRow()
            ' FillDefaults goes first, here and in the ledger loop, so the fields set after it
            ' keep the values given.
            FillDefaults(staff)
            staff("PersNummer") = persnr
            staff("Firmennummer") = 1
            ds.Personalstamm.Rows.Add(staff)
        Next
        ' GetUpperBound(0) is 4 for the five ledger rows, so i runs from 0 to 4 and each row of
        ' the array is copied once.
        For i As Integer = 0 To Ledger.GetUpperBound(0)
            Dim row As DataRow = ds.Lohnkonto.NewRow()
            FillDefaults(row)
            row("Persnr") = Ledger(i, 0)
            row("Jahr") = Ledger(i, 1)
            row("Monat") = Ledger(i, 2)
            row("Gehalt") = Ledger(i, 3)
            row("Firmennummer") = 1
            ds.Lohnkonto.Rows.Add(row)
        Next
        ' The manager gets adapters for both tables, so UpdateAll writes employees and ledger rows
        ' in one call, inserting parent rows before child rows.
        Dim manager As New Test1DataSetTableAdapters.TableAdapterManager With {
            .PersonalstammTableAdapter = New Test1DataSetTableAdapters.PersonalstammTableAdapter(),
            .LohnkontoTableAdapter = New Test1DataSetTableAdapters.LohnkontoTableAdapter()}
        manager.UpdateAll(ds)
        ' Reading the My.Forms default instance creates a new Form1 when none exists. Each test
        ' sets it back to Nothing in Finally, so the next test gets a form that loads the rows
        ' just written.
        Dim form As Form1 = Test1.My.MyProject.Forms.Form1
        form.Show()
        ' Single fails the test unless exactly one tab page carries that caption. DoEvents then
        ' lets the messages queued by showing the form and switching tabs be handled before the
        ' form is returned.
        form.TabControl1.SelectedTab = form.TabControl1.TabPages.Cast(Of TabPage)().Single(Function(p) p.Text = tab)
        Application.DoEvents()
        Return form
    End Function

    Private Shared Function Shown(ByVal grid As DataGridView) As String()
        ' Each grid row is turned back into the DataRowView it is bound to, so the overload below
        ' can read the columns by name.
        Return Shown(grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, DataRowView)))
    End Function

    Private Shared Function Shown(ByVal rows As IEnumerable(Of DataRowView)) As String()
        ' Each row becomes "Persnr/Jahr/Monat"; for example, Persnr 1, Jahr 2014 and Monat
        ' "Januar" give "1/2014/Januar". Sorting makes the result independent of the grid's order,
        ' so expected lists are written sorted, with "Februar" before "Januar".
        Return rows.Select(Function(v) CStr(v("Persnr") & "/" & v("Jahr") & "/" & v("Monat"))).OrderBy(Function(s) s).ToArray()
    End Function

    ''' <summary>Clicks Suchen, which must show no message, and returns the rows shown.</summary>
    Private Shared Function Suchen(ByVal form As Form1) As String()
        Assert.Empty(Answered(AddressOf form.Button5.PerformClick))
        Return Shown(form.DataGridView1)
    End Function

    <Fact>
    Public Sub SuchenJoinsConditionsWithUndOderAndGesamtShowsAll()
        Try
            Dim form As Form1 = ShowForm1("Abfragen")
            form.Spalte1ComboBox.SelectedItem = "Jahr"
            form.Operator1ComboBox.SelectedItem = "="
            form.Wert1TextBox.Text = "2014"
            form.Logisch1ComboBox.SelectedItem = "UND"
            form.Spalte2ComboBox.SelectedItem = "Gehalt"
            form.Operator2ComboBox.SelectedItem = ">"
            form.Wert2TextBox.Text = "2000,5"
            ' Jahr = 2014 UND Gehalt > 2000,5 (written with a decimal comma) keeps the 2500 and
            ' 3000 rows. It drops Februar's 1500 and every 2013 row.
            Assert.Equal({"1/2014/Januar", "2/2014/Januar"}, Suchen(form))

            form.Logisch1ComboBox.SelectedItem = "ODER"
            ' With ODER every 2014 row qualifies, plus employee 2's Dezember 2013 at 2200. Only
            ' employee 1's Dezember row at 1000 fails both conditions.
            Assert.Equal({"1/2014/Februar", "1/2014/Januar", "2/2013/Dezember", "2/2014/Januar"}, Suchen(form))

            ' "---" ends the list; a text value is quoted
            form.Logisch1ComboBox.SelectedItem = "---"
            form.Spalte1ComboBox.SelectedItem = "Monat"
            form.Wert1TextBox.Text = "Dezember"
            ' Only the first condition applies now, so Monat = Dezember yields the two 2013 rows.
            Assert.Equal({"1/2013/Dezember", "2/2013/Dezember"}, Suchen(form))

            form.Button6.PerformClick()
            ' After the searches narrowed the grid, Button6 brings back all five ledger rows.
            Assert.Equal(5, form.DataGridView1.Rows.Count)
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub SuchenWithEmptyOrWrongValueShowsMessageAndKeepsGrid()
        Try
            Dim form As Form1 = ShowForm1("Abfragen")
            ' Button6 first binds the full list, so the DataSource captured next is a known one
            ' that both failed searches must leave in place.
            form.Button6.PerformClick()
            Dim before As Object = form.DataGridView1.DataSource
            form.Spalte1ComboBox.SelectedItem = "Gehalt"
            form.Operator1ComboBox.SelectedItem = ">"
            form.Wert1TextBox.Text = "viel"
            ' "viel" is not a number to compare with Gehalt, so exactly one message is expected.
            Assert.Single(Answered(AddressOf form.Button5.PerformClick))
            form.Wert1TextBox.Text = "2000"
            form.Logisch1ComboBox.SelectedItem = "UND"
            form.Spalte2ComboBox.SelectedItem = "Jahr"
            form.Operator2ComboBox.SelectedItem = "="
            ' Wert1 is valid now, but with UND the second condition is used and its value box was
            ' never filled, so again exactly one message is expected.
            Assert.Single(Answered(AddressOf form.Button5.PerformClick))
            Assert.Same(before, form.DataGridView1.DataSource)
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub PrintsGiveTheViewerTheChosenRowsKeepTheListAndNeedASelection()
        Try
            Dim form As Form1 = ShowForm1("Drucken")
            Dim grid As DataGridView = form.ReportDataGridView
            ' pick makes the first cell of the single row with that Persnr and Monat the current
            ' cell, which is how the print buttons learn the chosen row. Each pair used below
            ' matches exactly one ledger row.
            Dim pick = Sub(persnr As Integer, monat As String) grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.DataBoundItem("Persnr") = persnr AndAlso r.DataBoundItem("Monat") = monat).Cells(0)
            ' report reads the first data source handed to the ReportViewer, which the test
            ' expects to be a DataView, and formats its rows the same way as the grid's.
            Dim report = Function() Shown(CType(form.ReportViewer1.LocalReport.DataSources(0).Value, DataView).Cast(Of DataRowView)())
            pick(1, "Februar")
            Assert.Empty(Answered(AddressOf form.Button11.PerformClick))
            Assert.Equal({"1/2014/Februar"}, report())
            ' The grid keeps all five rows after printing; only the viewer receives the filtered
            ' rows.
            Assert.Equal(5, Shown(grid).Length)
            Assert.Equal("Test1.Report3.rdlc", form.ReportViewer1.LocalReport.ReportEmbeddedResource)
            ' The labels show the printed row's Persnr, Jahr and Monat.
            Assert.Equal({"1", "2014", "Februar"}, {form.LabelPersnr1.Text, form.LabelJahr1.Text, form.LabelMonat1.Text})

            grid.ClearSelection()
            ' With no row selected, Button8 answers with one message and the viewer keeps its
            ' previous report.
            Assert.Single(Answered(AddressOf form.Button8.PerformClick))
            Assert.Equal("Test1.Report3.rdlc", form.ReportViewer1.LocalReport.ReportEmbeddedResource)

            ' A second print from the same list: the journal of another row's month.
            pick(2, "Dezember")
            Assert.Empty(Answered(AddressOf form.Button8.PerformClick))
            ' The journal holds the rows of the picked row's month, Dezember 2013. That includes
            ' employee 1's row, not only the picked one.
            Assert.Equal({"1/2013/Dezember", "2/2013/Dezember"}, report())
            Assert.Equal("Test1.Lohnjournal.rdlc", form.ReportViewer1.LocalReport.ReportEmbeddedResource)
        Finally
            Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub
End Class
