' Drives Form1's payroll screens end to end on a copy of Test1.sdf. Start writes the given
' employees with every non-date column zeroed or blank plus fixed personal and insurance data,
' then shows the default Form1. ShowMonth sets the billing month and re-enters TabPage6, and Cell
' reads one figure from DataGridView2, whose rows hold gross pay, deductions and net pay. The
' tests cover the calculation, a payroll run that writes ledger rows to the dataset and to the
' file, and the ledger tab's column buttons. Each test clears the default Form1 in Finally so the
' next one starts with a fresh form.
Imports Test1
Imports Test1.Test1DataSetTableAdapters

' Pay calculation (tab Abrechnung), payroll run (Echtabrechnung) and ledger columns (tab Lohnkonto) through Form1.
Public Class AbrechnungTests
    ''' <summary>Saves employees (PersNummer, Steuerklasse, Gehalt, Eintritt) to a copy of Test1.sdf, then shows Form1.</summary>
    Private Shared Function Start(ParamArray employees As Object()()) As Form1
        CopyOfTest1()
        Dim ds As New Test1DataSet()
        For Each e As Object() In employees
            Dim row As Test1DataSet.PersonalstammRow = ds.Personalstamm.NewPersonalstammRow()
            For Each c As DataColumn In ds.Personalstamm.Columns
                ' Every non-Date column gets a value of its own type: "" for strings, and
                ' Convert.ChangeType(0, type) otherwise, giving 0.0 for a Double or False for a
                ' Boolean. Date columns are skipped, and only Eintritt and Geburtsdatum get a date
                ' below.
                If c.DataType IsNot GetType(Date) Then row(c) = If(c.DataType Is GetType(String), "", Convert.ChangeType(0, c.DataType))
            Next
            ' The four array elements are, in order, PersNummer, Steuerklasse, Gehalt and
            ' Eintritt, assigned from Object to the typed properties.
            row.PersNummer = e(0) : row.Steuerklasse = e(1) : row.Gehalt = e(2) : row.Eintritt = e(3)
            row.Nachname = "Muster" : row.Vorname = "Max" : row.Geburtsdatum = #1/1/1970# : row.Firmennummer = 1
            row.Steuertage = 30 : row.SVTage = 30 : row.Kirchensteuer = "9% Hessen" : row.Erstbezugsjahr = "vor 2006"
            row.BgruppeKV = "1 Allg. Beitrag" : row.BgruppeRV = "1 Voller Beitrag" : row.BgruppeAV = "1 Voller Beitrag" : row.BgruppePV = "1 Voller Beitrag"
            ds.Personalstamm.AddPersonalstammRow(row)
        Next
        ' Only Personalstamm is saved; Lohnkonto stays as the copy has it.
        Call New PersonalstammTableAdapter().Update(ds.Personalstamm)
        Dim form As Form1 = Global.Test1.My.MyProject.Forms.Form1
        form.Show()
        Return form
    End Function

    Private Shared Sub ShowMonth(ByVal form As Form1, ByVal month As Date)
        form.AbrechnungDateTimePicker.Value = month
        ' Passing through TabPage1 makes the switch to TabPage6 a real change on every call, even
        ' when TabPage6 was already open, since setting the selected tab to itself changes
        ' nothing.
        form.TabControl1.SelectedTab = form.TabPage1
        form.TabControl1.SelectedTab = form.TabPage6
    End Sub

    ''' <summary>
    ''' Row indexes count down DataGridView2. The tests read column 4 for the one-off payment
    ''' figures.
    ''' </summary>
    Private Shared Function Cell(ByVal form As Form1, ByVal row As Integer, Optional ByVal column As Integer = 2) As Double
        Return CDbl(form.DataGridView2.Rows(row).Cells(column).Value)
    End Function

    <Fact>
    Public Sub CalculationShowsGrossTaxAndNetAndRefusesMonthBeforeEntry()
        Try
            Dim form As Form1 = Start({901, 1, 3000.0, #1/1/2013#}, {902, 3, 4000.0, #6/1/2013#}, {903, 1, 7000.0, #1/1/2013#})
            ShowMonth(form, #1/15/2014#)
            ' Employee 901 is current after Start, so row 0 shows its gross pay of 3000.
            Assert.Equal(3000, Cell(form, 0))
            ' Deductions are shown as negative amounts. For example, RV is 3000 × 9.45 % = 283.5,
            ' shown as -283.5 in row 7.
            Assert.True(Cell(form, 1) < 0, "Lohnsteuer")
            Assert.Equal(-283.5, Cell(form, 7), 2) ' RV 9,45 %
            ' The net pay in row 11 is the gross plus the negative sums in rows 5 and 10.
            Assert.Equal(Cell(form, 0) + Cell(form, 5) + Cell(form, 10), Cell(form, 11), 2)
            Assert.Equal("", form.Label37.Text)

            ' With the tab open, the navigator moves to the next employee and back.
            form.BindingNavigatorMoveNextItem.PerformClick()
            ' The navigator move alone brings up 902's gross of 4000, without ShowMonth.
            Assert.Equal(4000, Cell(form, 0))
            form.AbrechnungDateTimePicker.Value = #5/15/2013#
            ' 15 May 2013 lies before 902's entry on 1 June 2013. Changing the picker alone brings
            ' up the warning.
            Assert.StartsWith("Abrechnung vor Eintritt", form.Label37.Text)
            form.BindingNavigatorMovePreviousItem.PerformClick()
            ' Moving back to 901, who entered on 1 January 2013, clears the warning for the same
            ' month.
            Assert.Equal("", form.Label37.Text)
            Assert.Equal(3000, Cell(form, 0))

            ' December 2012 is before 901's entry, so the warning shows and GroupBox9 is hidden.
            ShowMonth(form, #12/15/2012#)
            Assert.StartsWith("Abrechnung vor Eintritt", form.Label37.Text)
            Assert.False(form.GroupBox9.Visible)

            ' Pension 200 a month since before 2006: 40 % of a death benefit of 1000 is free, so above the
            ' contribution ceilings its one-off tax is that of 600 one-off pay.
            form.PersonalstammBindingSource.Position = 2
            Dim rentner As Test1DataSet.PersonalstammRow = form.Test1DataSet.Personalstamm.FindByPersNummer(903)
            rentner.Versorgungsbezug = 200 : rentner.Vbezerstjahr = 200 : rentner.Sterbegeld = 1000
            ShowMonth(form, #1/15/2014#)
            ' Each ShowMonth recalculates after the row was changed; row 1 in column 4 is the
            ' one-off tax.
            Dim sterbegeldSteuer As Double = Cell(form, 1, 4)
            rentner.Sterbegeld = 0 : rentner.Einmalbezug = 600
            ShowMonth(form, #1/15/2014#)
            Assert.True(sterbegeldSteuer < 0, "Lohnsteuer Einmal")
            ' Equal taxes show that 1000 with 40 % free is taxed as 600.
            Assert.Equal(Cell(form, 1, 4), sterbegeldSteuer, 2)
        Finally
            Global.Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub PayrollRunBillsEachEligibleEmployeeOnceAndFeedsTheNextMonth()
        Try
            ' 903 enters on 1 March 2014, so a January run must skip that employee.
            Dim form As Form1 = Start({901, 1, 3000.0, #1/1/2013#}, {902, 3, 4000.0, #6/1/2013#}, {903, 1, 3000.0, #3/1/2014#})
            ShowMonth(form, #1/15/2014#)
            ' Net pay and tax are taken from 901's screen before the run, to compare with what the
            ' run stores.
            Dim net As Double = Cell(form, 11), tax As Double = Cell(form, 1)
            form.ButtonEchtabrechnung.PerformClick()

            Dim jan = form.Test1DataSet.Lohnkonto.Where(Function(r) r.Jahr = 2014 AndAlso r.Monat = "Januar").ToArray()
            Assert.Equal({901, 902}, jan.Select(Function(r) r.Persnr).OrderBy(Function(p) p).ToArray())
            Assert.Equal(net, jan.First(Function(r) r.Persnr = 901).Nettolohn, 2)
            ' The ledger stores the tax as a positive amount, the negative of the screen figure.
            Assert.Equal(-tax, jan.First(Function(r) r.Persnr = 901).Lohnsteuer, 2)
            Assert.EndsWith("Monat bereits abgerechnet", form.Label37.Text)

            Dim ds As New Test1DataSet()
            ' A fresh adapter reads the file itself, which shows the run saved its rows. The count
            ' of 2 also means the copy held no ledger rows before.
            Call New LohnkontoTableAdapter().Fill(ds.Lohnkonto)
            Assert.Equal(2, ds.Lohnkonto.Count)
            Assert.Equal(net, ds.Lohnkonto.First(Function(r) r.Persnr = 901).Nettolohn, 2)

            ' The button is off for a billed month; a run anyway adds nothing.
            Assert.False(form.ButtonEchtabrechnung.Enabled)
            ' The button is forced on to show that the run itself refuses a month already billed.
            form.ButtonEchtabrechnung.Enabled = True
            form.ButtonEchtabrechnung.PerformClick()
            Assert.Equal(2, form.Test1DataSet.Lohnkonto.Count)

            ' February with a one-off payment: the KV limit counts January's days and KV gross, 2 x 4050 - 3000 - 3000.
            form.Test1DataSet.Personalstamm.FindByPersNummer(901).Einmalbezug = 3000
            ShowMonth(form, #2/15/2014#)
            ' 2 × 4050 = 8100 for January and February, less January's KV gross of 3000 from the
            ' ledger row just written and February's regular 3000, leaves 2100.
            Assert.Equal(2100, Cell(form, 29, 4), 2)
            form.ButtonEchtabrechnung.PerformClick()
            Dim feb = form.Test1DataSet.Lohnkonto.First(Function(r) r.Persnr = 901 AndAlso r.Monat = "Februar")
            ' 3000 for January + 3000 for February + the 3000 one-off = 9000 tax gross for the
            ' year so far.
            Assert.Equal(9000, feb.SteuerbruttoJahr, 2)
            ' The yearly tax is the running sum of January's stored tax and February's.
            Assert.Equal(jan.First(Function(r) r.Persnr = 901).Lohnsteuer + feb.Lohnsteuer, feb.LohnsteuerJahr, 2)
        Finally
            Global.Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub LedgerButtonsSwitchColumns()
        Try
            ' Switching columns needs no employees; the empty ParamArray saves nothing.
            Dim form As Form1 = Start()
            form.TabControl1.SelectedTab = form.TabPage3
            ' Button3's view shows LohnsteuerLfd and Monat and hides LohnsteuerEin and Gehalt;
            ' Button1 brings LohnsteuerEin back.
            form.Button3.PerformClick()
            Dim visible = form.LohnkontoDataGridView.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.DataPropertyName).ToArray()
            Assert.Contains("LohnsteuerLfd", visible)
            Assert.Contains("Monat", visible)
            Assert.DoesNotContain("LohnsteuerEin", visible)
            Assert.DoesNotContain("Gehalt", visible)
            form.Button1.PerformClick()
            Assert.True(form.LohnkontoDataGridView.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "LohnsteuerEin").Visible)
        Finally
            Global.Test1.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub
End Class
