' Calculates and stores monthly payroll. Entering the Abrechnung tab or changing its date runs a
' trial calculation for the current employee through the shared berechnung object: abrechnung,
' then ausgabe. ButtonEchtabrechnung moves the binding position over every employee row and runs
' the same calculation for each one that is due. For each such employee it builds a Lohnkonto row
' from master data, berechnung's fields and cells of DataGridView2, and adds year-to-date totals.
' It then saves everything at once and reloads the Report table. LohnkontoSpalten_Click switches
' which Lohnkonto grid columns are shown.
Partial Public Class Form1

    'Abrechnung des aktuellen Mitarbeiters für den gewählten Monat anzeigen
    Private Sub TabPage6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Enter, AbrechnungDateTimePicker.ValueChanged
        ' With no employees there is nothing to calculate and the tab stays as it is.
        If PersonalstammBindingSource.Count = 0 Then Exit Sub
        ' Berechnung liest die Werte aus der Datenzeile, daher laufende Eingaben übernehmen
        PersonalstammBindingSource.EndEdit()
        ' Called with False here and with True in the Echtabrechnung loop.
        berechnung.abrechnung(False)
        berechnung.ausgabe()
    End Sub

    'Echtabrechnung für alle Mitarbeiter, die im Monat beschäftigt und noch nicht abgerechnet sind
    Private Sub ButtonEchtabrechnung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEchtabrechnung.Click
        Dim datum As Date = AbrechnungDateTimePicker.Value
        ' MonthName uses the current culture; the name is stored in Lohnkonto.Monat and used to
        ' find rows already settled, so a different culture would not recognise earlier months.
        Dim monat As String = MonthName(datum.Month, False)
        ' The fixed-width "yyyyMM" text compares like the dates, e.g. March 2014 gives "201403".
        Dim schluessel As String = Format(datum, "yyyyMM")
        Dim position As Integer = PersonalstammBindingSource.Position

        PersonalstammBindingSource.EndEdit()
        ' Each row becomes the current one in turn while alterBerechnen and berechnung run; the
        ' saved position is restored after the loop.
        For p As Integer = 0 To PersonalstammBindingSource.Count - 1
            PersonalstammBindingSource.Position = p
            Dim ps As Test1DataSet.PersonalstammRow = CType(CType(PersonalstammBindingSource.Current, DataRowView).Row, Test1DataSet.PersonalstammRow)
            Dim austritt As String = ps("Austritt").ToString
            ' The employee is skipped for entry after the month (201405 > 201403), exit before it
            ' (201402 < 201403), or an existing row for Persnr, year and month name, so a second
            ' run adds no duplicates; an empty Austritt means no exit, and an exit within the
            ' month still counts.
            If Format(ps.Eintritt, "yyyyMM") > schluessel OrElse (austritt <> "" AndAlso Format(CDate(austritt), "yyyyMM") < schluessel) _
                OrElse Test1DataSet.Lohnkonto.Any(Function(l) l.Persnr = ps.PersNummer AndAlso l.Jahr = datum.Year AndAlso l.Monat = monat) Then Continue For

            alterBerechnen()
            ' The index is taken from the table, not from the binding position, since the two can
            ' differ when the binding source is sorted or filtered.
            berechnung.index = Test1DataSet.Personalstamm.Rows.IndexOf(ps)
            berechnung.abrechnung(True)
            berechnung.ausgabe()

            ' The new row stays outside the table until AddLohnkontoRow, so the year sums below
            ' see only earlier months.
            Dim lk As Test1DataSet.LohnkontoRow = Test1DataSet.Lohnkonto.NewLohnkontoRow()
            'Stammdaten in die gleichnamigen Spalten
            For Each c As DataColumn In Test1DataSet.Lohnkonto.Columns
                ' Every column name found in both tables is copied; the assignments that follow
                ' overwrite any of these copies.
                If Test1DataSet.Personalstamm.Columns.Contains(c.ColumnName) Then lk(c) = ps(c.ColumnName)
            Next
            lk.Persnr = ps.PersNummer : lk.Jahr = datum.Year : lk.Monat = monat

            With berechnung
                lk.SteuerbruttoLfd = ps.Gehalt + ps.VWLAG + .nettolfd
                lk.SteuerbruttoEin = ps.Einmalbezug + ps.AbfindungEinmal + .nettoeinmal
                lk.SteuerbruttoMehr = ps.Abfindung + ps.Jubiläum
                ' Each total is the sum of its Lfd, Ein and Mehr parts, e.g. 3000 + 500 + 0 =
                ' 3500.
                lk.Steuerbrutto = lk.SteuerbruttoLfd + lk.SteuerbruttoEin + lk.SteuerbruttoMehr
                lk.VersorgungsbruttoLfd = ps.Versorgungsbezug
                lk.VersorgungsbruttoEin = ps.Sterbegeld + ps.SonstVB
                lk.VersorgungsbruttoMehr = ps.AbfindungVB + ps.JubiläumVB
                lk.Versorgungsbrutto = lk.VersorgungsbruttoLfd + lk.VersorgungsbruttoEin + lk.VersorgungsbruttoMehr
                lk.NettobruttoLfd = .nettolfd : lk.NettobruttoEin = .nettoeinmal

                ' The lzz, s and v results fill the Lfd, Ein and Mehr parts, and their sum is the
                ' total.
                lk.LohnsteuerLfd = .lstlzz : lk.LohnsteuerEin = .sts : lk.LohnsteuerMehr = .stv : lk.Lohnsteuer = .lstlzz + .sts + .stv
                lk.SolizuschlagLfd = .solzlzz : lk.SolizuschlagEin = .solzs : lk.SolizuschlagMehr = .solzv : lk.Solizuschlag = .solzlzz + .solzs + .solzv
                lk.KirchensteuerLfd = .kistlzz : lk.KirchensteuerEin = .kists : lk.KirchensteuerMehr = .kistv : lk.KirchensteuerGes = .kistlzz + .kists + .kistv
                lk.PausteuerAN = .pauSteuerAN : lk.PausteuerANLfd = .pauSteuerANLfd : lk.PausteuerANEin = .pauSteuerANEin
                lk.PausteuerAG = .pauSteuerAG : lk.PausteuerAGLfd = .pauSteuerAGLfd : lk.PausteuerAGEin = .pauSteuerAGEin

                lk.KVBrutto = .KVBruttoGes : lk.KVBruttolfd = .KVBruttoLfd : lk.KVBruttoein = .KVBruttoEin : lk.KVGleitbrutto = .KVGleitbrutto
                lk.RVBrutto = .RVBruttoGes : lk.RVBruttolfd = .RVBruttoLfd : lk.RVBruttoein = .RVBruttoEin : lk.RVGleitbrutto = .RVGleitbrutto
                lk.AVBrutto = .AVBruttoGes : lk.AVBruttolfd = .AVBruttoLfd : lk.AVBruttoein = .AVBruttoEin : lk.AVGleitbrutto = .AVGleitbrutto
                lk.PVBrutto = .PVBruttoGes : lk.PVBruttolfd = .PVBruttoLfd : lk.PVBruttoein = .PVBruttoEin : lk.PVGleitbrutto = .PVGleitbrutto
                lk.KVANant = .KVANAnteil : lk.KVANantlfd = .KVANAnteilLfd : lk.KVANantein = .KVANAnteilEin
                lk.RVANant = .RVANAnteil : lk.RVANantlfd = .RVANAnteilLfd : lk.RVANantein = .RVANAnteilEin
                lk.AVANant = .AVANAnteil : lk.AVANantlfd = .AVANAnteilLfd : lk.AVANantein = .AVANAnteilEin
                lk.PVANant = .PVANAnteil : lk.PVANantlfd = .PVANAnteilLfd : lk.PVANantein = .PVANAnteilEin
                lk.KVAGant = .KVAGAnteil : lk.KVAGantlfd = .KVAGAnteilLfd : lk.KVAGantein = .KVAGAnteilEin
                lk.RVAGant = .RVAGAnteil : lk.RVAGantlfd = .RVAGAnteilLfd : lk.RVAGantein = .RVAGAnteilEin
                lk.AVAGant = .AVAGAnteil : lk.AVAGantlfd = .AVAGAnteilLfd : lk.AVAGantein = .AVAGAnteilEin
                lk.PVAGant = .PVAGAnteil : lk.PVAGantlfd = .PVAGAnteilLfd : lk.PVAGantein = .PVAGAnteilEin
                lk.KVANProzent = .KVANproz : lk.RVANProzent = .RVANproz : lk.AVANProzent = .AVANproz : lk.PVANProzent = .PVANproz
                lk.KVAGProzent = .KVAGproz : lk.RVAGProzent = .RVAGproz : lk.AVAGProzent = .AVAGproz : lk.PVAGProzent = .PVAGproz
                lk.InsolvProzent = .Insolproz : lk.InsolvenzGes = .InsolGesamt : lk.InsolvenzLfd = .InsolLfd : lk.InsolvenzEin = .InsolEinmal
                lk.U1Prozent = .Uml1proz : lk.U1Beitrag = .Uml1Gesamt : lk.U2Prozent = .Uml2proz : lk.U2Beitrag = .Uml2Gesamt
                lk.FrwKV = .KVFreiwillig : lk.FrwPV = .PVFreiwillig : lk.AGZuschKV = .KVAGZuschuss : lk.AGZuschPV = .PVAGZuschuss
            End With
            'Nettolohn (Zeile 11) und Auszahlung (Zeile 17) wie von ausgabe berechnet
            With DataGridView2
                ' Rows 11 and 17, cells 2, 3 and 4, hold total, current and one-off amounts; these
                ' indices must follow any change to that grid's layout.
                lk.Nettolohn = .Rows(11).Cells(2).Value : lk.NettolohnLfd = .Rows(11).Cells(3).Value : lk.NettolohnEin = .Rows(11).Cells(4).Value
                lk.Auszahlung = .Rows(17).Cells(2).Value : lk.AuszahlungLfd = .Rows(17).Cells(3).Value : lk.AuszahlungEin = .Rows(17).Cells(4).Value
            End With

            'Jahreswerte: bisherige Monate des Jahres plus dieser Monat
            For Each c As DataColumn In Test1DataSet.Lohnkonto.Columns
                ' Columns ending in "Jahr", other than Jahr itself, are yearly totals; cutting 4
                ' letters gives the base column, e.g. "LohnsteuerJahr" gives "Lohnsteuer".
                If c.ColumnName = "Jahr" OrElse Not c.ColumnName.EndsWith("Jahr") Then Continue For
                Dim basis As String = c.ColumnName.Substring(0, c.ColumnName.Length - 4)
                Select Case basis
                    Case "Kirchensteuer" : basis = "KirchensteuerGes"
                    Case "Versbez" : basis = "Versorgungsbezug"
                    Case "Versbrutto" : basis = "Versorgungsbrutto"
                End Select
                ' Sums the base column over this employee's rows of the year already in the table;
                ' with none, as in January, Compute gives DBNull and the yearly value equals this
                ' month's.
                Dim summe As Object = Test1DataSet.Lohnkonto.Compute("SUM(" & basis & ")", "Persnr = " & ps.PersNummer & " and Jahr = " & datum.Year)
                lk(c) = lk(basis) + If(IsDBNull(summe), 0, summe)
            Next
            Test1DataSet.Lohnkonto.AddLohnkontoRow(lk)
        Next

        Try
            ' A single UpdateAll writes all new rows; if it fails, only the message is shown and
            ' the added rows stay in the DataSet.
            TableAdapterManager.UpdateAll(Test1DataSet)
            ReportTableAdapter.Fill(Test1DataSet.Report)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' Returns to the employee shown before the run and refreshes the tab for that employee.
        PersonalstammBindingSource.Position = position
        alterBerechnen()
        TabPage6_Enter(sender, e)
    End Sub

    'Spaltenauswahl im Lohnkonto: Gesamt, Abrechnung Gesamt, Lfd, Einmal (jeweils mit Persnr, Jahr, Monat)
    Private Sub LohnkontoSpalten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        ' Button3 matches columns ending in lfd, Button4 those ending in ein or mehr, and Buttons
        ' 1 and 2 those ending in none of lfd, ein, mehr or jahr; case is ignored.
        Dim muster As String = If(sender Is Button3, "lfd$", If(sender Is Button4, "(ein|mehr)$", "^(?!.*(lfd|ein|mehr|jahr)$)"))
        For Each c As DataGridViewColumn In LohnkontoDataGridView.Columns
            ' Button1 shows every column except LktoID; for the other buttons Persnr, Jahr and
            ' Monat always show, and a matching column only from the Steuerbrutto column onward,
            ' because AndAlso binds tighter than OrElse.
            c.Visible = c.DataPropertyName <> "LktoID" AndAlso (sender Is Button1 OrElse {"Persnr", "Jahr", "Monat"}.Contains(c.DataPropertyName) _
                OrElse c.Index >= SteuerbruttoDataGridViewTextBoxColumn.Index AndAlso System.Text.RegularExpressions.Regex.IsMatch(c.DataPropertyName, muster, System.Text.RegularExpressions.RegexOptions.IgnoreCase))
        Next
    End Sub

End Class
