' Filters the Lohnkonto table with up to four column, operator and value conditions chained by
' UND/ODER selectors and shows the result in DataGridView1, or shows the whole table again. The
' report buttons all go through drucken. It takes the row selected in ReportDataGridView and
' copies its Persnr, Jahr and Monat to the labels beside the button. It then gives the report
' viewer its own DataView of the Report table, narrowed by a format string whose placeholders {0},
' {1} and {2} receive those three values.
Partial Public Class Form1

    ' Abfrage über das Lohnkonto: Bedingung 1 und jede weitere, solange der Logisch-Schalter davor UND oder ODER sagt
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The four arrays line up by index: condition i uses spalten(i), operatoren(i) and
        ' werte(i), and logisch(i - 1) joins it to the condition before, so logisch has one
        ' element fewer.
        Dim spalten() As ComboBox = {Spalte1ComboBox, Spalte2ComboBox, Spalte3ComboBox, Spalte4ComboBox}
        Dim operatoren() As ComboBox = {Operator1ComboBox, Operator2ComboBox, Operator3ComboBox, Operator4ComboBox}
        Dim werte() As TextBox = {Wert1TextBox, Wert2TextBox, Wert3TextBox, Wert4TextBox}
        Dim logisch() As ComboBox = {Logisch1ComboBox, Logisch2ComboBox, Logisch3ComboBox}
        Dim filter As String = ""
        Try
            For i As Integer = 0 To 3
                If i > 0 Then
                    Select Case logisch(i - 1).Text
                        Case "UND" : filter &= " AND "
                        Case "ODER" : filter &= " OR "
                        ' Any other connector text, such as an empty selector, ends the chain
                        ' before anything is appended, so later conditions are ignored even if
                        ' filled in; condition 1 is always used.
                        Case Else : Exit For
                    End Select
                End If
                Dim wert As String = werte(i).Text.Trim
                ' An empty value in a used condition stops before the grid is touched, e.g.
                ' connector 1 is UND and Wert2 is empty gives the message for Bedingung 2.
                If wert = "" Then
                    MessageBox.Show("Bitte für Bedingung " & i + 1 & " einen Wert eingeben !", "Hinweis", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return
                End If
                ' Wert so schreiben, wie der Typ der Spalte es im Filter verlangt
                Select Case Test1DataSet.Lohnkonto.Columns(spalten(i).Text).DataType
                    ' A column name that is not in the table makes Columns() return Nothing, so
                    ' DataType throws and the Catch shows the error; quotes inside text are
                    ' doubled, so O'Neil becomes 'O''Neil'.
                    Case GetType(String) : wert = "'" & wert.Replace("'", "''") & "'"
                    ' CDate reads the input with the current culture, and the invariant culture
                    ' writes it in the month/day/year form that RowFilter expects between # signs.
                    Case GetType(Date) : wert = "#" & CDate(wert).ToString(Globalization.CultureInfo.InvariantCulture) & "#"
                    Case GetType(Boolean) : wert = CBool(wert).ToString
                    ' CDbl reads with the current culture and the invariant culture writes a
                    ' decimal point, so "1234,5" under a German culture becomes 1234.5.
                    Case Else : wert = CDbl(wert).ToString(Globalization.CultureInfo.InvariantCulture)
                End Select
                ' The operator text goes in verbatim, e.g. "[Persnr] = 5"; the brackets allow
                ' column names with spaces.
                filter &= "[" & spalten(i).Text & "] " & operatoren(i).Text & " " & wert
            Next
            ' A new DataView keeps the table and its other bindings unfiltered; bad conversions
            ' and filter syntax errors both end in the Catch.
            Dim dv As New DataView(Test1DataSet.Lohnkonto)
            dv.RowFilter = filter
            DataGridView1.DataSource = dv
        Catch ex As Exception
            MessageBox.Show("Die Abfrage ist nicht möglich !" & vbCrLf & ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        DataGridView1.DataSource = New DataView(Test1DataSet.Lohnkonto)
    End Sub

    ' Drucken: filter ist ein Format mit {0} = Persnr, {1} = Jahr, {2} = Monat der gewählten Report-Zeile,
    ' die Labels der Zeile des Buttons zeigen diese Werte (Nothing = keins)
    Private Sub drucken(ByVal filter As String, ByVal bericht As String, ByVal persnr As Label, ByVal jahr As Label, ByVal monat As Label)
        If ReportDataGridView.SelectedRows.Count = 0 Then
            MessageBox.Show("Bitte zuerst eine Zeile auswählen !", "Hinweis", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' The grid must be bound to the Report table, since the selected item is cast through
        ' DataRowView to a typed ReportRow.
        Dim zeile As Test1DataSet.ReportRow = CType(ReportDataGridView.SelectedRows(0).DataBoundItem, DataRowView).Row
        If persnr IsNot Nothing Then persnr.Text = zeile.Persnr
        ' Every caller passes a jahr label, while persnr and monat may be Nothing.
        jahr.Text = zeile.Jahr
        If monat IsNot Nothing Then monat.Text = zeile.Monat
        ' Der Bericht bekommt eine eigene gefilterte Sicht, die Auswahlliste behält alle Zeilen
        ReportViewer1.LocalReport.DataSources(0).Value = New DataView(Test1DataSet.Report, String.Format(filter, zeile.Persnr, zeile.Jahr, zeile.Monat), "", DataViewRowState.CurrentRows)
        ReportViewer1.LocalReport.ReportEmbeddedResource = bericht
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Button11 selects one employee and month, Button10 and Button7 one employee and year,
        ' Button12 and Button8 all employees of one month.
        drucken("Persnr = {0} AND Jahr = {1} AND Monat = '{2}'", "Test1.Report3.rdlc", LabelPersnr1, LabelJahr1, LabelMonat1)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        drucken("Persnr = {0} AND Jahr = {1}", "Test1.Report3.rdlc", LabelPersnr2, LabelJahr2, Nothing)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        drucken("Jahr = {1} AND Monat = '{2}'", "Test1.Report3.rdlc", Nothing, LabelJahr3, LabelMonat3)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        drucken("Persnr = {0} AND Jahr = {1}", "Test1.Lohnjournal.rdlc", LabelPersnr2, LabelJahr2, Nothing)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        drucken("Jahr = {1} AND Monat = '{2}'", "Test1.Lohnjournal.rdlc", Nothing, LabelJahr3, LabelMonat3)
    End Sub
End Class
