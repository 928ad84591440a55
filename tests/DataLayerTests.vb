' Runs a save, reload, join and delete cycle through the program's typed adapters on a copy of
' Test1.sdf. Manager gives a TableAdapterManager a fresh adapter for each of the three tables.
' Reload fills a new dataset from the file, so every assertion after a reload sees what was stored
' rather than what is still in memory. The test adds one employee with two ledger rows, checks
' them through the Personalstamm–Lohnkonto relation and the report join, then deletes them and
' expects both tables to be empty.
Imports Test1
Imports Test1.Test1DataSetTableAdapters

' The data layer through the program's own adapters on a copy of Test1.sdf.
Public Class DataLayerTests
    Private Shared Function Manager() As TableAdapterManager
        Return New TableAdapterManager() With {.FirmenstammTableAdapter = New FirmenstammTableAdapter(), .PersonalstammTableAdapter = New PersonalstammTableAdapter(), .LohnkontoTableAdapter = New LohnkontoTableAdapter()}
    End Function

    Private Shared Function Reload() As Test1DataSet
        Dim ds As New Test1DataSet()
        Call New FirmenstammTableAdapter().Fill(ds.Firmenstamm)
        Call New PersonalstammTableAdapter().Fill(ds.Personalstamm)
        Call New LohnkontoTableAdapter().Fill(ds.Lohnkonto)
        Return ds
    End Function

    <Fact>
    Public Sub EmployeeWithLedgerRowsSavesReloadsJoinsAndDeletes()
        CopyOfTest1()
        Dim ds As Test1DataSet = Reload()
        Dim employee As Test1DataSet.PersonalstammRow = ds.Personalstamm.NewPersonalstammRow()
        ' FillDefaults runs before the fields are set, so they keep the values given.
        FillDefaults(employee)
        employee.PersNummer = 7
        employee.Nachname = "Muster"
        employee.Firmennummer = 1
        ds.Personalstamm.AddPersonalstammRow(employee)
        For Each monat As String In {"Januar", "Februar"}
            Dim ledger As Test1DataSet.LohnkontoRow = ds.Lohnkonto.NewLohnkontoRow()
            FillDefaults(ledger)
            ledger.Persnr = 7
            ledger.Jahr = 2014
            ledger.Monat = monat
            ledger.Firmennummer = 1
            ds.Lohnkonto.AddLohnkontoRow(ledger)
        Next
        Manager().UpdateAll(ds)

        ds = Reload()
        ' The ledger rows are reached through the relation from the reloaded employee, in the
        ' order the ledger table was filled.
        Dim saved As Test1DataSet.LohnkontoRow() = ds.Personalstamm.FindByPersNummer(7).GetChildRows("FK_Personalstamm_Lohnkonto").Cast(Of Test1DataSet.LohnkontoRow)().ToArray()
        Assert.Equal({"Januar", "Februar"}, saved.Select(Function(r) r.Monat).ToArray())
        ' The test never sets LktoID. Positive, distinct values after the reload show that each
        ' stored row got its own key.
        Assert.All(saved, Sub(r) Assert.True(r.LktoID > 0))
        Assert.NotEqual(saved(0).LktoID, saved(1).LktoID)

        Call New ReportTableAdapter().Fill(ds.Report)
        Assert.Equal(2, ds.Report.Rows.Count)
        ' Each report row carries Firmenname from company 1, so the report joins the ledger with
        ' Firmenstamm.
        Assert.All(ds.Report.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal("Mustermann GmbH", r("Firmenname")))

        ' The ledger rows are deleted before their employee, and then one UpdateAll removes both.
        For Each row As DataRow In saved
            row.Delete()
        Next
        ds.Personalstamm.FindByPersNummer(7).Delete()
        Manager().UpdateAll(ds)
        ds = Reload()
        ' Zero rows in both tables also means the copy held no employees or ledger rows to begin
        ' with.
        Assert.Equal(0, ds.Personalstamm.Rows.Count)
        Assert.Equal(0, ds.Lohnkonto.Rows.Count)
    End Sub
End Class
