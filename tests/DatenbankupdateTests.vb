Imports Mono.Data.Sqlite

' The update of a release-2013a Test1.sdf through Datenbankupdate's own Form1.
Public Class DatenbankupdateTests
    <Fact>
    Public Sub Update2013aTo2014FillsTheThreeGrids()
        Dim folder As String = NewFolder()
        Using conn As New SqliteConnection("Data Source=" & Path.Combine(folder, "Test1.sdf"))
            conn.Open()
            ' The old tables lack Firmennummer, VWLAG, VWLAN and Mehrfach, and there is no
            ' Firmenstamm, so everything checked below must come from the update. Mono.Data.Sqlite
            ' runs all four statements of this one text in a single ExecuteNonQuery.
            Using cmd As New SqliteCommand("CREATE TABLE Personalstamm (PersNummer INT PRIMARY KEY, Vorname NVARCHAR(30) NOT NULL, Nachname NVARCHAR(30) NOT NULL);" &
                                           "CREATE TABLE Lohnkonto (LktoID INTEGER PRIMARY KEY AUTOINCREMENT, Persnr INT NOT NULL, Jahr INT NOT NULL, Monat NVARCHAR(10) NOT NULL);" &
                                           "INSERT INTO Personalstamm VALUES (1, 'Max', 'Muster');" &
                                           "INSERT INTO Lohnkonto (Persnr, Jahr, Monat) VALUES (1, 2013, 'Dezember');", conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        ' The connection is disposed before the form starts, so the form copies and opens a file
        ' on which no handle is held here.
        Using form As New Datenbankupdate.Form1()
            form.Show()
            form.Button1.PerformClick()

            Assert.True(File.Exists(Path.Combine(folder, "Sicherung_Test1.sdf")))
            Dim stamm As DataTable = CType(form.DataGridView1.DataSource, DataSet).Tables(form.DataGridView1.DataMember)
            Assert.Equal("Stamm", stamm.TableName)
            Assert.Equal(1, stamm.Rows.Count)
            ' The columns added to the old row come out as 0 and False, and Firmennummer is 1 on
            ' both tables.
            Assert.Equal(0.0, CDbl(stamm.Rows(0)("VWLAG")))
            Assert.Equal(0.0, CDbl(stamm.Rows(0)("VWLAN")))
            Assert.Equal(1, CInt(stamm.Rows(0)("Firmennummer")))
            Assert.False(CBool(stamm.Rows(0)("Mehrfach")))
            Dim lkto As DataTable = CType(form.DataGridView2.DataSource, DataSet).Tables(form.DataGridView2.DataMember)
            Assert.Equal(1, lkto.Rows.Count)
            Assert.Equal(1, CInt(lkto.Rows(0)("Firmennummer")))
            Dim firmen As DataTable = CType(form.DataGridView3.DataSource, DataSet).Tables(form.DataGridView3.DataMember)
            ' The company row exists although the old database had no Firmenstamm table.
            Assert.Equal("Mustermann GmbH", firmen.Rows(0)("Firmenname"))
            ' Counting skips each grid's new-row placeholder, leaving the one employee and the one
            ' company.
            Assert.Equal(1, form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
            Assert.Equal(1, form.DataGridView3.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        End Using
    End Sub
End Class

' The error paths, each answered by its message.
Public Class DatenbankupdateFehlerTests
    <Fact>
    Public Sub WithoutTest1sdfNothingIsDone()
        Dim folder As String = NewFolder()
        Using form As New Datenbankupdate.Form1()
            form.Show()
            Dim captions As List(Of String) = Answered(Sub() form.Button1.PerformClick())
            Assert.Equal({"Datenbankupdate abgebrochen"}, captions)
            ' Nothing is written to the folder, not even a backup, and no grid gets bound.
            Assert.Empty(Directory.GetFiles(folder))
            Assert.Null(form.DataGridView1.DataSource)
        End Using
    End Sub

    <Fact>
    Public Sub SecondRunKeepsTheBackupAndReportsEachStatement()
        ' The shipped release-2014 database is updated already.
        Dim folder As String = CopyOfTest1()
        ' The backup name is already taken by a file with known text, so the test can see whether
        ' the copy overwrites it.
        File.WriteAllText(Path.Combine(folder, "Sicherung_Test1.sdf"), "alt")
        Using form As New Datenbankupdate.Form1()
            form.Show()
            Dim captions As List(Of String) = Answered(Sub() form.Button1.PerformClick())
            ' The backup message, then one for each of the eight ALTER TABLE, the CREATE TABLE and the INSERT.
            Assert.Equal({"Kopieren abgebrochen"}.Concat(Enumerable.Repeat("Abbruch", 10)), captions)
            ' The old backup text survives: the copy gave up instead of replacing it.
            Assert.Equal("alt", File.ReadAllText(Path.Combine(folder, "Sicherung_Test1.sdf")))
            ' There is still one company, so the failing INSERT added no second row.
            Assert.Equal(1, CType(form.DataGridView3.DataSource, DataSet).Tables("Firmenstamm").Rows.Count)
        End Using
    End Sub
End Class
