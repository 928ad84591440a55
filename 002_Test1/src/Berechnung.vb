''' <summary>
''' Calculates a German monthly payroll for the employee row selected on Form1. It works out wage
''' tax, solidarity surcharge and church tax separately for current, one-off and multi-year pay,
''' then the employee and employer social insurance shares, and lists the results in DataGridView2.
''' abrechnung drives the run: an optional month check, the tax chain for current pay with an
''' optional gross-up loop for a net amount, the one-off chain with its own gross-up, and the
''' multi-year chain, with Sozialversicherung recalculating KV, RV, AV and PV after each step;
''' ausgabe then only reads the resulting public fields. The tax routines pass their data through
''' shared class fields (zre4j, fvb, zre4, ztabfb, vsp, st, lzz, kennvmt), so each must run after
''' the routine that fills its inputs, and later chains overwrite what earlier ones left. Inputs are
''' the Personalstamm row at index, the year-to-date sums from Lohnkonto and the billing date; rates
''' and limits are hard-coded per year for 2010 to 2014.
''' </summary>
Public Class Berechnung

    'Deklaration Berechnungsvariablen für alle Unterprogramme
    Dim stkl As Integer
    ''' <summary>
    ''' jw carries an annual amount in cents into upanteil, which turns it into the period amount in
    ''' anteil1. jbmg is the annual tax that msolz uses as the base for solidarity surcharge and
    ''' church tax; when zkf &gt; 0 it is the tax computed with the child allowance.
    ''' </summary>
    Dim jw, jbmg As Double
    ''' <summary>
    ''' zre4j and zvbezj hold the annual wage and pension totals; mre4jl, mosonst, msonst and mvmt
    ''' each rebuild or extend them before mre4 runs. jlfreib and jlhinzu are the annual allowance
    ''' and add-back taken from a signed freibetrag, and each assignment block leaves at most one of
    ''' them nonzero.
    ''' </summary>
    Dim vbezbso, zre4j, zvbezj, jlfreib, jlhinzu As Double
    ''' <summary>
    ''' lzz selects how upanteil scales annual figures: 1 for a monthly period (steuertage = 30), 2
    ''' for a day-based period, 3 for the annual view set in msonst. Sozialversicherung also sets it
    ''' to 1, so whichever routine ran last decides its value.
    ''' </summary>
    Dim lzz, steuertage As Integer
    ''' <summary>
    ''' faktor scales annual tax and is read as 1 when stored as 0. fvb and fvbz are pension
    ''' allowances from mre4; fvbso and fvbzso are their variants including other pension payments,
    ''' swapped in by mre4sonst. zre4 is the annual taxable wage, and zre4vp is the provision base
    ''' that upevp and mvsp cap in place.
    ''' </summary>
    Dim faktor, alte, fvb, fvbz, fvbzso, fvbso, zre4, zre4vp, zvbez As Double
    ''' <summary>
    ''' kennvmt steers mre4abz and mlstjahr: 0 is normal, 2 removes severance from zre4vp, and 1
    ''' applies the one-fifth spread of vmt and vkapa. mvmt leaves it at 1, so lst2010 and
    ''' lst2010nettolfd reset it to 0 before each run.
    ''' </summary>
    Dim kennvmt As Integer
    Dim zkf As Double
    ''' <summary>
    ''' kztab is 2 only for tax class 3: upmlst halves zve into x, the tariff routines double st
    ''' back, and msolz doubles the surcharge exemption.
    ''' </summary>
    Dim kztab As Integer
    ''' <summary>
    ''' ztabfb is the sum of table allowances from mztabfb and is raised by kfb only for the
    ''' surcharge base. vsp is the provision allowance that mlstjahr subtracts from zre4; it is
    ''' built from vsp1 (pension part), vsp2/vspn (minimum) and vsp3 (health and care part).
    ''' </summary>
    Dim kfb, ztabfb, zve, vsp1, vsp2, vspn, vsp, vsp3 As Double
    ''' <summary>
    ''' pkv is set in mvsp: 0 when a statutory KV group is set, 2 for no KV contribution with
    ''' employer subsidy, 1 for no KV contribution without subsidy. upvkv uses it to choose vkv.
    ''' </summary>
    Dim pkv As Integer
    ''' <summary>
    ''' x is the tariff input and st the annual tax in euros written by uptab10/13/14, mst5_6 and
    ''' up5_6. up5_6 overwrites x, so callers read st, not x, afterwards; anteil1 is the period
    ''' amount from upanteil.
    ''' </summary>
    Dim x, st, zx, anteil1 As Double
    ''' <summary>
    ''' kistproz is set only in msolz, so msonst, mvmt and ausgabe use the rate left by the last
    ''' lst2010 run.
    ''' </summary>
    Dim kistproz As Double
    ''' <summary>
    ''' lstso and lstoso hold annual tax in cents with and without the one-off pay. mvmt reuses
    ''' lstso, so it depends on msonst having run earlier in the same calculation; vmt and vkapa are
    ''' the multi-year wage and pension amounts.
    ''' </summary>
    Dim sonstb, sonstent, sterbe, vbs, lstso, lstoso, jre4ent, vmt, vkapa, vkv, vkvlzz As Double

    ''' <summary>
    ''' nettolfd is the net current amount being grossed up. abrechnung raises it on every loop
    ''' pass, and mre4jl, mosonst, mvmt and Sozialversicherung add it to the gross they work on.
    ''' </summary>
    Public nettolfd As Double
    ''' <summary>
    ''' nettoeinmal is the one-off counterpart: msonst and mvmt add it into zre4j, and
    ''' Sozialversicherung adds it into einmalbrutto.
    ''' </summary>
    Public nettoeinmal As Double

    'Deklaration Variablen für Ausgabe
    'Steuern AN
    Public lstlzz, solzlzz, kistlzz, sts, solzs, kists, stv, solzv, kistv As Double

    'Sozialversicherung
    Public KVANAnteil, KVANAnteilLfd, KVANAnteilEin, KVAGAnteil, KVAGAnteilLfd, KVAGAnteilEin As Double
    ''' <summary>
    ''' The Gleit fields hold the reduced transition-zone gross. The Lfd part comes from
    ''' gleitumlage, which uses current pay only, and the Ein part is the remainder.
    ''' </summary>
    Public KVBruttoGes, KVBruttoLfd, KVBruttoEin, KVGleitbrutto, KVGleitLfd, KVGleitEin As Double
    'KV Hilfsberechnungen
    Public KVANproz, KVAGproz, KVAGZuschuss, KVFreiwillig As Double

    'RV
    Public RVANAnteil, RVANAnteilLfd, RVANAnteilEin, RVAGAnteil, RVAGAnteilLfd, RVAGAnteilEin As Double
    Public RVBruttoGes, RVBruttoLfd, RVBruttoEin, RVGleitbrutto, RVGleitLfd, RVGleitEin As Double
    'RV Hilfsberechnungen
    Public RVANproz, RVAGproz, Insolproz, InsolGesamt, InsolLfd, InsolEinmal, Uml1proz, Uml2proz, Uml1Gesamt, Uml2Gesamt As Double

    'AV
    Public AVANAnteil, AVANAnteilLfd, AVANAnteilEin, AVAGAnteil, AVAGAnteilLfd, AVAGAnteilEin As Double
    Public AVBruttoGes, AVBruttoLfd, AVBruttoEin, AVGleitbrutto, AVGleitLfd, AVGleitEin As Double
    'AV Hilfsberechnungen
    Public AVANproz, AVAGproz As Double

    'PV
    Public PVANAnteil, PVANAnteilLfd, PVANAnteilEin, PVAGAnteil, PVAGAnteilLfd, PVAGAnteilEin As Double
    Public PVBruttoGes, PVBruttoLfd, PVBruttoEin, PVGleitbrutto, PVGleitLfd, PVGleitEin As Double
    'PV Hilfsberechnungen
    Public PVANproz, PVAGproz, PVAGZuschuss, PVFreiwillig As Double

    ''' <summary>
    ''' The flat-rate tax is split by who bears it and is set by Rv only for tax class 0; each Lfd
    ''' value is the total minus the one-off part.
    ''' </summary>
    Public pauSteuerAN, pauSteuerANLfd, pauSteuerANEin, pauSteuerAG, pauSteuerAGLfd, pauSteuerAGEin As Double

    ''' <summary>
    ''' index is the row of the current employee in Personalstamm. abrechnung sets it only when
    ''' echtabrechnung is False, so a run with True works on the index left by an earlier call.
    ''' </summary>
    Public index As Integer

    ''' <summary>
    ''' dv1 must be assigned before abrechnung runs with echtabrechnung False; its RowFilter is
    ''' overwritten on each check.
    ''' </summary>
    Public dv1 As DataView = Nothing

    ''' <summary>
    ''' Rounds half away from zero, unlike the banker's rounding that Math.Round uses by default:
    ''' 0.125 to two places gives 12.5 + 0.5 = 13, so 0.13 where Math.Round gives 0.12. The sign is
    ''' stripped and restored, so -3.4567 becomes 345.67 + 0.5, floored to 346, giving -3.46; zero
    ''' returns 0.
    ''' </summary>
    Public Function myRound(ByVal d As Double, ByVal decimals As Integer) As Double

        Dim tempSign As Integer = Math.Sign(d)
        d = Math.Abs(d)
        d *= (Math.Pow(10, decimals))
        d += 0.5
        d = Math.Floor(d) / (Math.Pow(10, decimals))
        Return (tempSign * d)

    End Function

    ''' <summary>
    ''' Runs one complete calculation. With echtabrechnung False it first locates the selected
    ''' employee row, shows its edit state and checks the billing month against entry, exit and
    ''' existing postings; with True it skips all of that and reuses index. Each later tax step is
    ''' followed by Sozialversicherung, so the SV fields always match the gross of the latest step.
    ''' </summary>
    Public Sub abrechnung(ByVal echtabrechnung As Boolean)

        Dim monat As Integer 'Monat in numerisch 1 bis 12
        Dim jahr, abrechnungjahr, abrechnungjahrmonat, austrittjahr, austrittmonat, austrittjahrmonat, eintrittjahr, eintrittmonat, eintrittjahrmonat, Persnr As Integer
        Dim monName As String  'Monatsname für Filter
        Dim filter As String 'Filterstring für Abrechnungsdatumüberprüfung
        Dim foundRow As DataRow

        'Berechnung für Anzeige aller einmal Beträge
        Dim autobeginn As Boolean
        ' autobeginn is passed as Sozialversicherung's schalter. True makes it skip the Lohnkonto
        ' year-to-date sums, so the first run and the current-pay gross-up see no prior SV days or
        ' gross; it is False for the one-off and multi-year steps.
        autobeginn = True

        Dim vornettoEinmal As Double
        Dim vornettoLfd As Double
        Dim nachnettoEinmal As Double
        Dim nachnettoLfd As Double

        'Abrechnung unzulässig vor Eintritt bzw. nach Austritt
        Dim vordatum, nachdatum As Boolean

        ' Label38 collects notices from Sozialversicherung and Rv (transition zone exceeded,
        ' minijob limit), so it is cleared before each run.
        Form1.Label38.Text = ""
        Form1.ButtonEchtabrechnung.Enabled = True

        'Feststellen ob es sich um echte Neuanlage handelt
        If echtabrechnung = False Then

            ' Column 0 of the current bound row is the personnel number. FindByPersNummer and
            ' IndexOf turn it into the row index that every later step reads through index.
            Persnr = CType(Form1.PersonalstammBindingSource.Current, DataRowView)(0)
            foundRow = Form1.Test1DataSet.Personalstamm.FindByPersNummer(Persnr)

            index = Form1.Test1DataSet.Personalstamm.Rows.IndexOf(foundRow)

            ' The name of the RowState value drives the status label; states other than the three
            ' listed leave the label empty.
            Dim status = Form1.Test1DataSet.Personalstamm(index).RowState.ToString

            'Anzeige ob Datensatz geändert wurde (Status der DataBindingRow)
            Select Case status
                Case "Unchanged"
                    Form1.ToolStripStatusLabel3.Text = "Aktuell"
                Case "Modified"
                    Form1.ToolStripStatusLabel3.Text = "Geändert"
                Case "Added"
                    Form1.ToolStripStatusLabel3.Text = "Neu"
                Case Else
                    Form1.ToolStripStatusLabel3.Text = ""
            End Select

            vordatum = False 'wird auf true gesetzt falls Monat und Jahr der Abrechnung vor Monat und Jahr des Eintritts liegt
            nachdatum = False 'wird auf true gesetzt falls Monat und Jahr der Abrechnung nach Monat und Jahr des Austritts liegt

            'Prüfen ob Monat zulässig
            'eintrittjahrmonat ist eindeutiger monatsschlüssel bestehend aus Jahr*100+Monat, z.B. 201304 für April 2013
            eintrittmonat = DatePart(DateInterval.Month, Form1.EintrittDateTimePicker.Value)
            ' Multiplying the year by 100 and adding the month gives a sortable key. March 2013 is
            ' 201300 + 3 = 201303, so comparing months becomes comparing integers.
            eintrittjahr = DatePart(DateInterval.Year, Form1.EintrittDateTimePicker.Value) * 100
            eintrittjahrmonat = eintrittjahr + eintrittmonat

            'Datumsüberprüfung nur möglich, wenn austrittdatum vorhanden
            If Form1.Test1DataSet.Personalstamm(index).Austritt <> "" Then
                'austrittjahrmonat ist eindeutiger monatsschlüssel bestehend aus Jahr*100+Monat, z.B. 201304 für April 2013
                austrittmonat = DatePart(DateInterval.Month, CDate(Form1.AustrittTextBox.Text))
                ' The exit key is built only when the record has an exit date; otherwise
                ' austrittjahrmonat stays 0, which the check below reads as no exit.
                austrittjahr = DatePart(DateInterval.Year, CDate(Form1.AustrittTextBox.Text)) * 100
                austrittjahrmonat = austrittjahr + austrittmonat
            End If

            'abrechnungjahrmonat ist eindeutiger monatsschlüssel bestehend aus Jahr*100+Monat, z.B. 201304 für April 2013
            monat = DatePart(DateInterval.Month, Form1.AbrechnungDateTimePicker.Value)
            abrechnungjahr = DatePart(DateInterval.Year, Form1.AbrechnungDateTimePicker.Value) * 100
            abrechnungjahrmonat = abrechnungjahr + monat

            'Hinweis, falls Abrechnung mit Datum vor Eintritt oder nach Austritt Durchgeführt wird und Buttons zur Echtabrechnung sperren
            If eintrittjahrmonat > abrechnungjahrmonat Then
                ' An entry after the billing month, for example 201305 against 201304, hides
                ' GroupBox9 and sets vordatum. The exit test is reached only when the entry test
                ' fails.
                Form1.Label37.Text = "Abrechnung vor Eintritt" & vbCrLf
                Form1.GroupBox9.Visible = False
                vordatum = True

            ElseIf austrittjahrmonat > 0 Then
                ' Exit in the billing month itself still allows the calculation: 201304 against
                ' 201304 is not less, so only a later billing month sets nachdatum.
                If austrittjahrmonat < abrechnungjahrmonat Then
                    Form1.Label37.Text = "Abrechnung nach Austritt" & vbCrLf
                    Form1.GroupBox9.Visible = False
                    nachdatum = True
                Else
                    Form1.Label37.Text = ""
                    Form1.GroupBox9.Visible = True
                    nachdatum = False
                End If

            Else
                Form1.Label37.Text = ""
                Form1.GroupBox9.Visible = True
                vordatum = False
            End If

            'Monatsnamen ermitteln
            monName = MonthName(Form1.AbrechnungDateTimePicker.Value.Month, False)
            jahr = DatePart(DateInterval.Year, Form1.AbrechnungDateTimePicker.Value)

            'Dataview filtern um zu prüfen ob Monat schon abgerechnet wurde
            'Hinweis Dataview  ist im Suchbereich anders sortiert als die ursprüngliche Datenquelle der Abrechnung
            filter = "Jahr = " + jahr.ToString + " and Monat = '" + monName + "'"
            ' Monat is matched against the localized name from MonthName, so the stored Monat
            ' values must use the same names. Any matching row means this month is already posted.
            dv1.RowFilter = filter

            ' A posted month adds its notice to any date notice, hides GroupBox9 and disables
            ' ButtonEchtabrechnung. A date problem alone only hides the group, and a clean month
            ' clears the notice and re-enables both.
            If dv1.Count > 0 Then
                'hinweis, falls monat schon abgerechnet wurde !!!!
                Form1.Label37.Text = Form1.Label37.Text & "Monat bereits abgerechnet"
                Form1.GroupBox9.Visible = False
                Form1.ButtonEchtabrechnung.Enabled = False
            ElseIf nachdatum = True Or vordatum = True Then
                Form1.GroupBox9.Visible = False
            Else
                Form1.Label37.Text = ""
                Form1.GroupBox9.Visible = True
                Form1.ButtonEchtabrechnung.Enabled = True
            End If

        End If

        'Initialisieren Berechnung
        nettolfd = 0
        ' Both net amounts are zeroed so that lst2010 and the first Sozialversicherung compute the
        ' plain gross without any grossed-up net.
        nettoeinmal = 0

        ' lst2010 must run before Sozialversicherung and the gross-up loop, because it sets stkl,
        ' kistproz and the tax fields that vornettoLfd sums.
        lst2010()
        Sozialversicherung(autobeginn)
        autobeginn = False

        ' nettolfd now takes the record's net amount as the starting value, which the loop then
        ' changes in place.
        nettolfd = Form1.Test1DataSet.Personalstamm(index).Nettolfd

        If nettolfd > 0.0 Then
            'Beginn Berechnung nettolfd, alle SV-Werte rechnen mit nettolfd
            autobeginn = True
            ' Fixed-point gross-up: each pass compares the deductions before and after recomputing
            ' with the current nettolfd and adds the increase to nettolfd. Example: net 100 with
            ' deductions rising by 40 gives 140; the next pass recomputes with 140, the deductions
            ' rise 16 more, giving 156. Passes repeat until a recomputation no longer raises the
            ' deductions.
            Do
                vornettoLfd = lstlzz + solzlzz + kistlzz + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil
                lst2010nettolfd()
                Sozialversicherung(autobeginn)
                nachnettoLfd = lstlzz + solzlzz + kistlzz + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil 'nach nettolfd
                'Anzeige von nettolfd
                nettolfd = nettolfd + nachnettoLfd - vornettoLfd
            Loop While nachnettoLfd > vornettoLfd
        End If

        ' From here on, Sozialversicherung reads the year-to-date Lohnkonto sums, so one-off pay
        ' is limited by the annual proportional ceilings.
        autobeginn = False
        ' One-off tax is computed on top of the current-pay fields just set and needs kistproz
        ' from lst2010's msolz call.
        lst2010einmal()
        Sozialversicherung(autobeginn)

        nettoeinmal = Form1.Test1DataSet.Personalstamm(index).Nettoeinmal
        If nettoeinmal > 0.0 Then

            ' This loop uses the same gross-up scheme as for current pay, but measures sts, solzs
            ' and kists; msonst adds nettoeinmal to the annual wage on every pass.
            Do
                vornettoEinmal = sts + solzs + kists + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil
                lst2010nettoeinmal()
                Sozialversicherung(autobeginn)
                nachnettoEinmal = sts + solzs + kists + KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil 'nach nettoeinmal
                'Anzeige von nettoeinmal
                nettoeinmal = nettoeinmal + nachnettoEinmal - vornettoEinmal
            Loop While nachnettoEinmal > vornettoEinmal

        End If

        'Mehrjahresstufenrechnung
        lst2010mehrjahr()
        ' Multi-year pay runs last because mvmt reuses lstso from the one-off step as its
        ' comparison tax.
        Sozialversicherung(autobeginn)

    End Sub

    ''' <summary>
    ''' Fills DataGridView2 from the fields left by abrechnung, so it must be called after it.
    ''' Columns are label, rate, total, current, one-off and multi-year, and deductions are negated
    ''' so they show as negative. The 41 rows are added in a fixed order and later styled and hidden
    ''' by hard-coded index, so inserting or removing a Rows.Add shifts every later index reference.
    ''' </summary>
    Public Sub ausgabe()
        Dim insgesamtbrutto As Double
        Dim steuerbrutto As Double
        Dim steuersummebetragEinmal As Double
        Dim steuerbetragLfd As Double
        Dim steuersummebetragLfd As Double

        Dim svbruttoLfd As Double
        Dim svbruttoEinmal As Double

        ' Total gross is every pay component of the record plus both grossed-up net amounts.
        insgesamtbrutto = Form1.Test1DataSet.Personalstamm(index).Gehalt + Form1.Test1DataSet.Personalstamm(index).VWLAG + Form1.Test1DataSet.Personalstamm(index).Einmalbezug + Form1.Test1DataSet.Personalstamm(index).AbfindungEinmal + Form1.Test1DataSet.Personalstamm(index).Abfindung + Form1.Test1DataSet.Personalstamm(index).Jubiläum + nettolfd + nettoeinmal + Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug + Form1.Test1DataSet.Personalstamm(index).Sterbegeld + Form1.Test1DataSet.Personalstamm(index).SonstVB + Form1.Test1DataSet.Personalstamm(index).AbfindungVB + Form1.Test1DataSet.Personalstamm(index).JubiläumVB
        ' steuerbrutto repeats the current-pay gross that mre4jl annualises: salary, employer
        ' savings share, nettolfd and the pension.
        steuerbrutto = Form1.Test1DataSet.Personalstamm(index).Gehalt + nettolfd + Form1.Test1DataSet.Personalstamm(index).VWLAG + Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug
        ' svbruttoEinmal and svbruttoLfd fill the one-off and multi-year columns. svbruttoLfd sums
        ' the severance and anniversary components that mvmt treats as multi-year pay.
        svbruttoEinmal = Form1.Test1DataSet.Personalstamm(index).Einmalbezug + Form1.Test1DataSet.Personalstamm(index).AbfindungEinmal + nettoeinmal + Form1.Test1DataSet.Personalstamm(index).Sterbegeld + Form1.Test1DataSet.Personalstamm(index).SonstVB
        svbruttoLfd = Form1.Test1DataSet.Personalstamm(index).Abfindung + Form1.Test1DataSet.Personalstamm(index).Jubiläum + Form1.Test1DataSet.Personalstamm(index).AbfindungVB + Form1.Test1DataSet.Personalstamm(index).JubiläumVB

        ' steuerbetragLfd is the wage tax over all three parts; steuersummebetragLfd holds the
        ' three surcharge amounts and steuersummebetragEinmal the three church tax amounts,
        ' matching the rows they fill.
        steuerbetragLfd = lstlzz + sts + stv
        steuersummebetragLfd = solzlzz + solzs + solzv
        steuersummebetragEinmal = kistlzz + kists + kistv

        Dim vwl As Double
        vwl = Form1.Test1DataSet.Personalstamm(index).VWLAN

        With Form1.DataGridView2
            .Rows.Clear()

            'Für alle Zahlen in der Spalte Brutto steht Double mit :# für Formatierung mit Tausendertrennzeichen
            'Für alle Zahlen in der Spalte pauaus steht Double mit :C2 für Formatierung mit zwei Dezimalstellen und Währungszeichen
            'variable Zeilenanzahl, da sich Zeilen durch Komponenten unterscheiden können

            'Leere Zellen bedeuten, dass die Spalte nicht gezeigt werden soll -> diese Regelung gilt nur beim Export nach Excel
            .Rows.Add("Bruttolohn", "", insgesamtbrutto, steuerbrutto, svbruttoEinmal, svbruttoLfd)
            .Rows.Add("Lohnsteuer", "", steuerbetragLfd * -1, lstlzz * -1, sts * -1, stv * -1)
            .Rows.Add("Solizuschlag", 5.5, steuersummebetragLfd * -1, solzlzz * -1, solzs * -1, solzv * -1)
            .Rows.Add("Kirchensteuer", kistproz, steuersummebetragEinmal * -1, kistlzz * -1, kists * -1, kistv * -1)
            ' Row 4 holds the employee's flat-rate tax; it starts hidden and is shown only for a
            ' minijob with tax class 0 and Pausteuer set.
            .Rows.Add("Pauschsteuer", 2.0, pauSteuerAN * -1, pauSteuerANLfd * -1, pauSteuerANEin * -1)
            .Rows.Add("Summe Steuer", "", (steuerbetragLfd + steuersummebetragLfd + steuersummebetragEinmal + pauSteuerAN) * -1, (lstlzz + solzlzz + kistlzz + pauSteuerANLfd) * -1, (sts + solzs + kists + pauSteuerANEin) * -1, (stv + solzv + kistv) * -1)
            .Rows.Add("KV-AN-Anteil", KVANproz, KVANAnteil * -1, KVANAnteilLfd * -1, KVANAnteilEin * -1)
            .Rows.Add("RV-AN-Anteil", RVANproz, RVANAnteil * -1, RVANAnteilLfd * -1, RVANAnteilEin * -1)
            .Rows.Add("AV-AN-Anteil", AVANproz, AVANAnteil * -1, AVANAnteilLfd * -1, AVANAnteilEin * -1)
            .Rows.Add("PV-AN-Anteil", PVANproz, PVANAnteil * -1, PVANAnteilLfd * -1, PVANAnteilEin * -1)
            .Rows.Add("Summe SV-AN", "", (KVANAnteil + RVANAnteil + AVANAnteil + PVANAnteil) * -1, (KVANAnteilLfd + RVANAnteilLfd + AVANAnteilLfd + PVANAnteilLfd) * -1, (KVANAnteilEin + RVANAnteilEin + AVANAnteilEin + PVANAnteilEin) * -1)
            ' Net pay per column is that column's gross minus taxes, flat-rate tax and employee SV
            ' shares. The net of the multi-year part is added into the one-off column, and the
            ' multi-year cell stays empty.
            .Rows.Add("Nettolohn", "", insgesamtbrutto - steuerbetragLfd - steuersummebetragLfd - steuersummebetragEinmal - pauSteuerAN - KVANAnteil - RVANAnteil - AVANAnteil - PVANAnteil, (steuerbrutto - lstlzz - solzlzz - kistlzz - pauSteuerANLfd - KVANAnteilLfd - RVANAnteilLfd - AVANAnteilLfd - PVANAnteilLfd), (svbruttoEinmal - sts - solzs - kists - pauSteuerANEin - KVANAnteilEin - RVANAnteilEin - AVANAnteilEin - PVANAnteilEin) + (svbruttoLfd - stv - solzv - kistv))
            .Rows.Add("VWL", "", vwl * -1, vwl * -1)
            .Rows.Add("Freiw. KV", "", KVFreiwillig * -1, KVFreiwillig * -1)
            .Rows.Add("Freiw. PV", "", PVFreiwillig * -1, PVFreiwillig * -1)
            .Rows.Add("AG-Zuschuss KV", "", KVAGZuschuss, KVAGZuschuss)
            .Rows.Add("AG-Zuschuss PV", "", PVAGZuschuss, PVAGZuschuss)
            ' Payout also deducts the voluntary KV/PV premiums and the employee savings amount and
            ' adds the employer subsidies, in the total and current columns only.
            .Rows.Add("Auszahlung", "", insgesamtbrutto - steuerbetragLfd - steuersummebetragLfd - steuersummebetragEinmal - pauSteuerAN - KVANAnteil - RVANAnteil - AVANAnteil - PVANAnteil - KVFreiwillig - PVFreiwillig + KVAGZuschuss + PVAGZuschuss - vwl, steuerbrutto - lstlzz - solzlzz - kistlzz - pauSteuerANLfd - KVANAnteilLfd - RVANAnteilLfd - AVANAnteilLfd - PVANAnteilLfd - KVFreiwillig - PVFreiwillig + KVAGZuschuss + PVAGZuschuss - vwl, svbruttoEinmal - sts - solzs - kists - pauSteuerANEin - KVANAnteilEin - RVANAnteilEin - AVANAnteilEin - PVANAnteilEin + (svbruttoLfd - stv - solzv - kistv))
            .Rows.Add("")
            .Rows.Add("KV-AG-Anteil", KVAGproz, KVAGAnteil, KVAGAnteilLfd, KVAGAnteilEin)
            .Rows.Add("RV-AG-Anteil", RVAGproz, RVAGAnteil, RVAGAnteilLfd, RVAGAnteilEin)
            .Rows.Add("AV-AG-Anteil", AVAGproz, AVAGAnteil, AVAGAnteilLfd, AVAGAnteilEin)
            .Rows.Add("PV-AG-Anteil", PVAGproz, PVAGAnteil, PVAGAnteilLfd, PVAGAnteilEin)
            .Rows.Add("Pauschsteuer", 2.0, pauSteuerAG, pauSteuerAGLfd, pauSteuerAGEin)
            .Rows.Add("Insolvenzgeld", Insolproz, InsolGesamt, InsolLfd, InsolEinmal)
            ' U1 and U2 repeat the total in the current column because Rv computes them on current
            ' pay only.
            .Rows.Add("Umlage U1", Uml1proz, Uml1Gesamt, Uml1Gesamt)
            .Rows.Add("Umlage U2", Uml2proz, Uml2Gesamt, Uml2Gesamt)
            ' The current column includes U1 and U2 and the one-off column omits them, matching
            ' where Rv computed them.
            .Rows.Add("Summe SV-AG", "", KVAGAnteil + RVAGAnteil + AVAGAnteil + PVAGAnteil + pauSteuerAG + InsolGesamt + Uml1Gesamt + Uml2Gesamt, KVAGAnteilLfd + RVAGAnteilLfd + AVAGAnteilLfd + PVAGAnteilLfd + pauSteuerAGLfd + InsolLfd + Uml1Gesamt + Uml2Gesamt, KVAGAnteilEin + RVAGAnteilEin + AVAGAnteilEin + PVAGAnteilEin + pauSteuerAGEin + InsolEinmal)
            .Rows.Add("")
            .Rows.Add("KV-Brutto", "", KVBruttoGes, KVBruttoLfd, KVBruttoEin)
            .Rows.Add("RV-Brutto", "", RVBruttoGes, RVBruttoLfd, RVBruttoEin)
            .Rows.Add("AV-Brutto", "", AVBruttoGes, AVBruttoLfd, AVBruttoEin)
            .Rows.Add("PV-Brutto", "", PVBruttoGes, PVBruttoLfd, PVBruttoEin)
            .Rows.Add("")
            .Rows.Add("Zusatzinfo")
            .Rows.Add("Hochr. Netto auf Brutto lfd", "", nettolfd)
            .Rows.Add("Hochr. Netto auf Brutto einmal", "", nettoeinmal)
            .Rows.Add("KV-Gleitzonenbrutto", "", KVGleitbrutto, KVGleitLfd, KVGleitEin)
            .Rows.Add("RV-Gleitzonenbrutto", "", RVGleitbrutto, RVGleitLfd, RVGleitEin)
            .Rows.Add("AV-Gleitzonenbrutto", "", AVGleitbrutto, AVGleitLfd, AVGleitEin)
            .Rows.Add("PV-Gleitzonenbrutto", "", PVGleitbrutto, PVGleitLfd, PVGleitEin)

            'Anpassung Farben innerhalb des Datagridviews
            .Rows(0).DefaultCellStyle.ForeColor = Color.DarkGreen
            ' Colours mark row 0 (gross), rows 5 and 10 (tax and SV sums), row 11 (net), row 17
            ' (payout), row 27 (employer sum) and row 34 (extra-info header).
            .Rows(0).DefaultCellStyle.BackColor = Color.Beige

            .Rows(5).DefaultCellStyle.BackColor = Color.Beige
            .Rows(5).DefaultCellStyle.ForeColor = Color.DarkBlue

            .Rows(10).DefaultCellStyle.BackColor = Color.Beige
            .Rows(10).DefaultCellStyle.ForeColor = Color.DarkBlue

            .Rows(11).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(11).DefaultCellStyle.BackColor = Color.Beige

            .Rows(17).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(17).DefaultCellStyle.BackColor = Color.Beige

            .Rows(27).DefaultCellStyle.ForeColor = Color.DarkBlue
            .Rows(27).DefaultCellStyle.BackColor = Color.Beige

            .Rows(34).DefaultCellStyle.ForeColor = Color.DarkGreen
            .Rows(34).DefaultCellStyle.BackColor = Color.Beige

            'Ausblenden von Zeilen, die nicht in die Berechnung eingehen
            'unnötige Steuerzeilen ausblenden
            .Rows(4).Visible = False
            ' Both flat-rate tax rows start hidden; the minijob block below shows one of them when
            ' the tax class is 0.
            .Rows(23).Visible = False

            ' minijob
            With Form1.Test1DataSet.Personalstamm(index)
                ' For minijobs the KV, AV and PV employee rows and the AV and PV employer rows are
                ' hidden; the RV employee row stays when there is an employee RV share. With tax
                ' class 0 the regular tax rows are hidden too, and the flat-rate row is shown on
                ' the employee side when Pausteuer is set, otherwise on the employer side.
                If .Minijob Then
                    Form1.DataGridView2.Rows(6).Visible = False
                    If RVANAnteil = 0 Then Form1.DataGridView2.Rows(7).Visible = False

                    Form1.DataGridView2.Rows(8).Visible = False
                    Form1.DataGridView2.Rows(9).Visible = False
                    Form1.DataGridView2.Rows(21).Visible = False
                    Form1.DataGridView2.Rows(22).Visible = False
                    If .Steuerklasse = 0 Then

                        Form1.DataGridView2.Rows(1).Visible = False
                        Form1.DataGridView2.Rows(2).Visible = False
                        Form1.DataGridView2.Rows(3).Visible = False
                        If .Pausteuer Then
                            Form1.DataGridView2.Rows(4).Visible = True
                        Else
                            Form1.DataGridView2.Rows(23).Visible = True
                        End If

                    End If

                End If
            End With

            'Ausblenden nullwerte
            If InsolGesamt = 0 Then .Rows(24).Visible = False
            If Uml1Gesamt = 0 Then .Rows(25).Visible = False
            If Uml2Gesamt = 0 Then .Rows(26).Visible = False

            If vwl = 0 Then .Rows(12).Visible = False
            If KVFreiwillig = 0 Then .Rows(13).Visible = False
            If PVFreiwillig = 0 Then .Rows(14).Visible = False
            If KVAGZuschuss = 0 Then .Rows(15).Visible = False
            If PVAGZuschuss = 0 Then .Rows(16).Visible = False

            ' When no gross-up and no transition zone apply, the whole extra-info block from
            ' header row 34 to row 40 is hidden; otherwise the checks below hide only its empty
            ' rows.
            If nettolfd + nettoeinmal + KVGleitbrutto + RVGleitbrutto + AVGleitbrutto + PVGleitbrutto = 0 Then
                Dim g As Integer
                For g = 34 To 40
                    .Rows(g).Visible = False
                Next g
            End If

            If nettolfd = 0 Then .Rows(35).Visible = False
            If nettoeinmal = 0 Then .Rows(36).Visible = False
            If KVGleitbrutto + RVGleitbrutto + AVGleitbrutto + PVGleitbrutto = 0 Then
                Dim h As Integer
                For h = 37 To 40
                    .Rows(h).Visible = False
                Next h
            End If

        End With

    End Sub

    ''' <summary>
    ''' Computes the monthly wage tax, surcharge and church tax on current pay. In the chain, mre4jl
    ''' annualises pay, mre4 sets the age and pension allowances, mre4abz derives zre4, mztabfb the
    ''' table allowances, and mlstjahr the annual tax in st. Tax class 0 zeroes all nine tax outputs
    ''' and leaves every other field untouched.
    ''' </summary>
    Private Sub lst2010()
        Dim jahr As Integer

        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        ' stkl is read from the record only here; lst2010nettolfd relies on the value set now.
        stkl = Form1.Test1DataSet.Personalstamm(index).Steuerklasse

        'Falls Minijob ohne Steuern
        If stkl = 0 Then
            lstlzz = 0
            sts = 0
            stv = 0
            solzlzz = 0
            solzs = 0
            solzv = 0
            kistlzz = 0
            kists = 0
            kistv = 0

            Exit Sub
        End If

        Call mre4jl() 'nach Allgemeine Bemerkungen
        ' msonst and mvmt change vbezbso, and mvmt leaves kennvmt at 1; both are reset before mre4
        ' and mre4abz read them.
        vbezbso = 0 'VBEZB
        kennvmt = 0 'kein Versorgungsbezug für mehrere Jahre

        Call mre4()
        Call mre4abz() 'nach lohsteuer MRE4ABZ
        Call mztabfb() 'nach lohnsteuer
        Call mlstjahr()

        Dim sl1 As Double
        ' Example: st 5601 with faktor 1 gives sl1 5601, and faktor 0.95 gives floor(5320.95) =
        ' 5320; a stored faktor of 0 was already turned into 1 by mre4jl.
        sl1 = Math.Floor(st * faktor) 'nach Aufzeichnung 2 Hinweise Lohnsteuer
        ' The wage tax is fixed here, before kfb is added to ztabfb below, so the child allowance
        ' lowers only surcharge and church tax.
        Call uplstlzz(sl1)

        'Für Jahr ab 2012 Berechnung Vorsorgepauschale ohne Einbeziehung des Zuschusses
        If jahr >= 2012 Then
            ' upvkvlzz reads pkv, vsp2 and vsp3 as the mlstjahr call above left them; for earlier
            ' years vkvlzz keeps its previous value.
            Call upvkvlzz() 'hole vkv ohne Einbeziehung des Zuschusses
        End If

        ' With children, zre4 and the annual tax are recomputed with kfb added to ztabfb, and that
        ' tax scaled by faktor becomes jbmg. Example: tax class 1 with zkf 1 adds 7008 before the
        ' second mlstjahr.
        If zkf > 0 Then
            ztabfb = ztabfb + kfb
            Call mre4abz()
            Call mlstjahr()

            jbmg = Math.Floor(st * faktor)
        Else

            jbmg = sl1
        End If

        ' msolz derives solzlzz and kistlzz from jbmg and also sets kistproz for the later one-off
        ' and multi-year steps.
        Call msolz()

    End Sub

    ''' <summary>
    ''' Repeats lst2010's chain for a gross-up pass, with mre4jl now adding nettolfd to zre4j. It
    ''' does not reread stkl, so it depends on a preceding lst2010; for class 0 it returns at once
    ''' and keeps the zero taxes from lst2010.
    ''' </summary>
    Private Sub lst2010nettolfd()
        Dim jbmj1 As Double = 0
        Dim jahr As Integer

        jahr = Form1.AbrechnungDateTimePicker.Value.Year

        'Falls Minijob ohne Steuern
        If stkl = 0 Then Exit Sub

        Call mre4jl() 'nach Allgemeine Bemerkungen
        vbezbso = 0 'VBEZB
        kennvmt = 0 'kein Versorgungsbezug für mehrere Jahre

        Call mre4()
        Call mre4abz() 'nach lohsteuer MRE4ABZ
        Call mztabfb() 'nach lohnsteuer
        Call mlstjahr()

        Dim sl1 As Double
        sl1 = Math.Floor(st * faktor) 'nach Aufzeichnung 2 Hinweise Lohnsteuer
        Call uplstlzz(sl1)

        'In einem Jahr ab 2012 ist die Berechnung der Vorsorgepauschale ohne Einbeziehung des Zuschusses zulässig
        If jahr >= 2012 Then
            Call upvkvlzz() 'hole vkv
        End If

        If zkf > 0 Then
            ztabfb = ztabfb + kfb
            Call mre4abz()
            Call mlstjahr()

            jbmg = Math.Floor(st * faktor)

        Else

            jbmg = sl1

        End If

        Call msolz()

    End Sub

    ''' <summary>
    ''' Both one-off wrappers delegate to msonst; the gross-up variant differs only in that
    ''' nettoeinmal is already nonzero, and msonst adds it to the annual wage.
    ''' </summary>
    Private Sub lst2010einmal()
        Call msonst()
    End Sub

    Private Sub lst2010nettoeinmal()
        Call msonst()
    End Sub

    Private Sub lst2010mehrjahr()
        Call mvmt()
    End Sub

    ''' <summary>
    ''' Annualises current pay into zre4j and zvbezj and turns the signed monthly allowance into
    ''' jlfreib or jlhinzu. A monthly period multiplies by 12. A day period rounds the per-day
    ''' amount to cents and multiplies by 360, so 1500 over 15 days gives 100 × 360 = 36000.
    ''' </summary>
    Private Sub mre4jl()
        Dim jfreibetrag As Double

        steuertage = Form1.Test1DataSet.Personalstamm(index).Steuertage
        ' Only exactly 30 tax days count as a monthly period; every other value, including 31,
        ' uses the day-based formula.
        If steuertage = 30 Then
            lzz = 1
        Else
            lzz = 2
        End If

        zre4j = Form1.Test1DataSet.Personalstamm(index).Gehalt + Form1.Test1DataSet.Personalstamm(index).VWLAG
        zvbezj = Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug

        Dim mfreibetrag As Double = Form1.Test1DataSet.Personalstamm(index).MFreibetrag
        jfreibetrag = Form1.Test1DataSet.Personalstamm(index).JFreibetrag
        faktor = Form1.Test1DataSet.Personalstamm(index).Faktor
        If faktor = 0 Then
            faktor = 1
        End If

        ' nettolfd is added before scaling, so each gross-up pass raises the annual wage; it joins
        ' zre4j only, not the pension zvbezj.
        zre4j = zre4j + nettolfd

        Select Case lzz
            Case 1
                zre4j = zre4j * 12
                zvbezj = zvbezj * 12
                ' A negative monthly freibetrag is an add-back: -50 gives jlhinzu 600 and jlfreib
                ' 0.
                If mfreibetrag > 0 Then
                    jlfreib = mfreibetrag * 12
                    jlhinzu = 0
                ElseIf mfreibetrag < 0 Then
                    jlhinzu = mfreibetrag * 12 * -1
                    jlfreib = 0
                Else
                    jlfreib = 0
                    jlhinzu = 0
                End If
            Case 2
                zre4j = Math.Round(zre4j / steuertage, 2) * 360
                zvbezj = Math.Round(zvbezj / steuertage, 2) * 360
                If mfreibetrag > 0 Then
                    ' The allowance is divided by 30, not by steuertage, so it is prorated on a
                    ' 30-day month.
                    jlfreib = Math.Round(mfreibetrag / 30, 2) * 360
                    jlhinzu = 0
                ElseIf mfreibetrag < 0 Then
                    jlhinzu = Math.Round(mfreibetrag / 30 * -1, 2) * 360
                    jlfreib = 0
                Else
                    jlfreib = 0
                    jlhinzu = 0
                End If
            Case Else
                If jfreibetrag > 0 Then
                    jlfreib = jfreibetrag
                    jlhinzu = 0
                ElseIf jfreibetrag < 0 Then
                    jlhinzu = jfreibetrag * -1
                    jlfreib = 0
                Else
                    jlfreib = 0
                    jlhinzu = 0
                End If
        End Select

    End Sub

    ''' <summary>
    ''' Computes the age relief alte from zre4j and the pension allowances fvb and fvbz, with their
    ''' variants fvbso and fvbzso, from the first-year pension figures on the record. Both are
    ''' looked up in tables indexed by a year-derived position, where index 36 holds zero. It reads
    ''' lzz, zre4j, zvbezj and vbezbso, so callers must set those first.
    ''' </summary>
    Private Sub mre4()
        Dim ajahr, alter As Integer
        Dim bmg, hbalte, hfvb, hfvbz, hfvbzso As Double
        Dim jVers, kAlter As Integer
        Dim vbezb, vbezbsonst, vbezm, vbezs As Double
        Dim vjahr As Integer
        Dim zmvb As Integer = 12

        'Tabellen Versorgungsfreibetrag und Altersentlastungsbetrag
        Dim tab1() As Double = {0, 0.4, 0.384, 0.368, 0.352, 0.336, 0.32, 0.304, 0.288, 0.272, 0.256, 0.24, 0.224, 0.208, 0.192, 0.176, 0.16, 0.152, 0.144, 0.136, 0.128, 0.12, 0.112, 0.104, 0.096, 0.088, 0.08, 0.072, 0.064, 0.056, 0.048, 0.04, 0.032, 0.024, 0.016, 0.008, 0}
        Dim tab2() As Integer = {0, 3000, 2880, 2760, 2640, 2520, 2400, 2280, 2160, 2040, 1920, 1800, 1680, 1560, 1440, 1320, 1200, 1140, 1080, 1020, 960, 900, 840, 780, 720, 660, 600, 540, 480, 420, 360, 300, 240, 180, 120, 60, 0}
        Dim tab3() As Integer = {0, 900, 864, 828, 792, 756, 720, 684, 648, 612, 576, 540, 504, 468, 432, 396, 360, 342, 324, 306, 288, 270, 252, 234, 216, 198, 180, 162, 144, 126, 108, 90, 72, 54, 36, 18, 0}
        Dim tab4() As Double = tab1
        Dim tab5() As Integer = {0, 1900, 1824, 1748, 1672, 1596, 1520, 1444, 1368, 1292, 1216, 1140, 1064, 988, 912, 836, 760, 722, 684, 646, 608, 570, 532, 494, 456, 418, 380, 342, 304, 266, 228, 190, 152, 114, 76, 38, 0}

        vbezm = Form1.Test1DataSet.Personalstamm(index).Vbezerstjahr
        vbezs = Form1.Test1DataSet.Personalstamm(index).Sonsterstjahr
        vbezbsonst = vbezbso

        'Alter zu Beginn des Kalenderjahres
        alter = Form1.AbrechnungDateTimePicker.Value.Year - Form1.GeburtsdatumDateTimePicker.Value.Year - 1
        ' alter counts the years completed before the billing year, so billing 2013 with birth
        ' 1948 gives 64. Someone born on 1 January who would show 63 is counted as 64.
        If alter = 63 And Form1.GeburtsdatumDateTimePicker.Value.Month = 1 And Form1.GeburtsdatumDateTimePicker.Value.Day = 1 Then
            alter = alter + 1
        End If

        ' From 64 on, ajahr is the birth year plus 65. Younger employees get 9999, which maps to
        ' index 36 where the tables hold 0, so alte becomes 0.
        If alter >= 64 Then
            ajahr = Year(Form1.Test1DataSet.Personalstamm(index).Geburtsdatum) + 64 + 1
        Else
            ajahr = 9999
        End If

        ' Example: birth 1948 gives ajahr 2013 and kAlter 9, so tab4 gives 0.272 and tab5 caps at
        ' 1292. With zre4j 30000, the product 8160 is capped to 1292.
        Select Case ajahr
            Case Is < 2006
                kAlter = 1
            Case Is < 2040
                kAlter = ajahr - 2004
            Case Else
                kAlter = 36
        End Select

        'Altersentlastungsbetrag
        bmg = zre4j
        alte = Math.Ceiling(bmg * tab4(kAlter))
        hbalte = tab5(kAlter)
        If alte > hbalte Then
            alte = hbalte
        End If

        'Versorgungsfreibetrag
        If zvbezj = 0 Then
            fvb = 0
            fvbz = 0
            fvbzso = 0
            fvbso = 0
        Else
            ' jVers comes from the first-pension year: the text "vor 2006" maps to 1, a parsed
            ' year maps to year minus 2004 (2013 gives 9), and 2040 and later map to 36.
            If Form1.Test1DataSet.Personalstamm(index).Erstbezugsjahr = "vor 2006" Then
                jVers = 1
            Else
                vjahr = Integer.Parse(Form1.Test1DataSet.Personalstamm(index).Erstbezugsjahr)
                If vjahr < 2040 Then
                    jVers = vjahr - 2004
                Else
                    jVers = 36
                End If
            End If

            ' vbezb annualises the first-year pension as the monthly amount times 12 plus the
            ' stored special payments; in the lzz 3 branch zmvb supplies that 12.
            If lzz = 3 Then
                vbezb = vbezm * zmvb + vbezs
                hfvb = tab2(jVers) / 12 * zmvb
                fvbz = Math.Ceiling(tab3(jVers) / 12 * zmvb)
            Else
                vbezb = vbezm * 12 + vbezs
                hfvb = tab2(jVers)
                fvbz = tab3(jVers)
            End If

            ' Example: vbezb 12000 with jVers 9 gives 12000 × 0.272 = 3264, capped by tab2 to
            ' 2040. hfvbz is then 9960, so fvbz keeps its table value of 612.
            fvb = Math.Round(vbezb * tab1(jVers) + 0.005, 2)
            If fvb > hfvb Then
                fvb = hfvb
            End If

            ' fvbso extends fvb by the rate share of vbezbsonst under the same tab2 cap; mre4sonst
            ' uses it for one-off pension payments.
            fvbso = fvb + Math.Round(vbezbsonst * tab1(jVers) + 0.005, 2)
            If fvbso > tab2(jVers) Then
                fvbso = tab2(jVers)
            End If

            ' fvbzso is capped by what remains of the pensions after fvbso and then by tab3.
            hfvbzso = vbezb + vbezbsonst - fvbso
            fvbzso = Math.Ceiling(fvbz + vbezbsonst)
            If fvbzso > hfvbzso Then
                fvbzso = Math.Ceiling(hfvbzso)
            End If
            If fvbzso > tab3(jVers) Then
                fvbzso = tab3(jVers)
            End If

            ' fvbz may not exceed the pension left after fvb, so a small pension gets a smaller
            ' supplement.
            hfvbz = vbezb - fvb
            If fvbz > hfvbz Then
                fvbz = Math.Ceiling(hfvbz)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Derives the taxable annual wage zre4, the provision base zre4vp and the taxable pension part
    ''' zvbez from the annual totals and the allowances of mre4 and mre4jl. Example: zre4j 30000, no
    ''' pension, age under 64 and jlfreib 1200 give zre4 28800 and zre4vp 30000. Negative results
    ''' are clamped to 0.
    ''' </summary>
    Private Sub mre4abz()
        Dim abfindung As Double = Form1.Test1DataSet.Personalstamm(index).Abfindung + Form1.Test1DataSet.Personalstamm(index).AbfindungVB

        zre4 = zre4j + zvbezj - fvb - alte - jlfreib + jlhinzu
        If zre4 < 0 Then
            zre4 = 0
        End If

        zre4vp = zre4j + zvbezj
        ' With kennvmt 2, set by mvmt, the severance amounts on the record are taken out of the
        ' provision base.
        If kennvmt = 2 Then
            zre4vp = zre4j + zvbezj - abfindung
        End If

        zvbez = zvbezj - fvb
        If zvbez < 0 Then
            zvbez = 0
        End If
    End Sub

    ''' <summary>
    ''' Builds ztabfb, the annual allowances subtracted before the tariff: efa (class 2 only), anp,
    ''' sap and fvbz; it also sets kztab and kfb by tax class. Example: class 1 in 2013 with zre4
    ''' 30000 and no pension gives anp 1000 and sap 36, so ztabfb is 1036; zkf 1 sets kfb to 7008.
    ''' </summary>
    Private Sub mztabfb()
        Dim anp, efa As Double
        Dim jahr, monat As Integer
        Dim sap, werbung As Double

        monat = Form1.AbrechnungDateTimePicker.Value.Month
        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        zkf = Form1.Test1DataSet.Personalstamm(index).Kinderfreibetrag

        'Arbeitnehmer-Pauschbetrag
        Select Case jahr
            Case 2010, 2011
                werbung = 920
            Case Is >= 2012
                werbung = 1000
        End Select

        ' fvbz is capped at the remaining pension zvbez, so the supplement never exceeds the
        ' pension it belongs to.
        If zvbez >= 0 AndAlso zvbez < fvbz Then
            fvbz = zvbez
        End If

        ' Below class 6 a pension adds up to 102 to anp; class 6 gets neither this nor the pension
        ' supplements.
        If stkl < 6 Then
            If zvbez > 0 Then
                If zvbez - fvbz < 102 Then
                    anp = Math.Ceiling(zvbez - fvbz)
                Else
                    anp = 102
                End If
            End If
        Else
            fvbz = 0
            fvbzso = 0
        End If

        ' The lump sum applies only to wage above the pension part: in 2013, zre4 - zvbez = 700
        ' adds 700 and 5000 adds the full 1000. December 2011 uses upanp12 instead.
        If stkl < 6 AndAlso zre4 > zvbez Then
            If monat = 12 And jahr = 2011 Then
                upanp12(anp)
            ElseIf zre4 - zvbez < werbung Then
                anp = Math.Ceiling(anp + zre4 - zvbez)
            Else
                anp = anp + werbung
            End If
        End If

        ' Class 3 sets kztab 2 for the splitting in upmlst. kfb is zkf times the per-child amount,
        ' halved for class 4 and 0 for classes 5 and 6.
        kztab = 1
        Select Case stkl
            Case 1
                sap = 36
                kfb = zkf * 7008
            Case 2
                efa = 1308
                sap = 36
                kfb = zkf * 7008
            Case 3
                kztab = 2
                sap = 36
                kfb = zkf * 7008
            Case 4
                sap = 36
                kfb = zkf * 3504
            Case 5
                sap = 36
                kfb = 0
            Case Else
                sap = 0
                kfb = 0
        End Select

        ztabfb = efa + anp + sap + fvbz
    End Sub

    ''' <summary>
    ''' Computes the annual tax st from zre4 minus ztabfb and vsp, calling upevp first to get vsp.
    ''' With kennvmt 1, the multi-year amounts vmt and vkapa are taxed by the one-fifth method.
    ''' Example: zve 30000 without them and 10000 of multi-year pay give st = tax(30000) + 5 ×
    ''' (tax(32000) - tax(30000)).
    ''' </summary>
    Private Sub mlstjahr()
        Call upevp()
        If kennvmt <> 1 Then
            zve = zre4 - ztabfb - vsp
            Call upmlst()
        Else
            zve = zre4 - ztabfb - vsp - vmt - vkapa
            ' If the income without the multi-year pay is negative, the combined amount is divided
            ' by 5 and the tax on that fifth is multiplied by 5.
            If zve < 0 Then
                zve = (zve + vmt + vkapa) / 5
                Call upmlst()
                st = st * 5
            Else
                Call upmlst()
                Dim stovmt As Double = st
                zve = zve + (vmt + vkapa) / 5
                Call upmlst()
                st = (st - stovmt) * 5 + stovmt
            End If
        End If
    End Sub

    ''' <summary>
    ''' December 2011 variant of the lump sum, capped at 1000 for lzz 3 and 1880 otherwise; for
    ''' example lzz 1 with zre4 - zvbez = 2500 adds 1880. anp is passed ByRef, so mztabfb's local
    ''' value is updated.
    ''' </summary>
    Private Sub upanp12(ByRef anp As Double)
        If lzz = 3 Then
            If zre4 - zvbez < 1000 Then
                anp = Math.Ceiling(anp + zre4 - zvbez)
            Else
                anp = anp + 1000
            End If
        ElseIf zre4 - zvbez < 1880 Then
            anp = Math.Ceiling(anp + zre4 - zvbez)
        Else
            anp = anp + 1880
        End If
    End Sub

    ''' <summary>
    ''' Computes the pension part vsp1 and the minimum vspn, calls mvsp for the full allowance and
    ''' keeps the larger value as vsp. Example, 2013 West, class 1, zre4vp 30000: vsp1 = 0.52 ×
    ''' 30000 × 0.0945 = 1474.2, vsp2 = 3600 capped to 1900, vspn = 3375; mvsp returns 4152, which
    ''' wins.
    ''' </summary>
    Private Sub upevp()
        Dim bbgrvost, bbgrvwest As Double
        Dim jahr As Integer = Form1.AbrechnungDateTimePicker.Value.Year
        Dim krv As Integer
        Dim rvsatz, hoechst, anteil As Double

        Select Case jahr
            Case 2010
                bbgrvost = 55800
                bbgrvwest = 66000
                anteil = 0.4
                rvsatz = 0.0995
            Case 2011
                bbgrvost = 57600
                bbgrvwest = 66000
                anteil = 0.44
                rvsatz = 0.0995
            Case 2012
                bbgrvost = 57600
                bbgrvwest = 67200
                anteil = 0.48
                rvsatz = 0.098
            Case 2013
                bbgrvost = 58800
                bbgrvwest = 69600
                anteil = 0.52
                rvsatz = 0.0945
            Case 2014
                bbgrvost = 60000
                bbgrvwest = 71400
                anteil = 0.56
                rvsatz = 0.0945
        End Select

        ' krv is 0 for the full RV contribution in the West, 1 in the East and 2 for any other RV
        ' group, which gets no pension part.
        If Form1.Test1DataSet.Personalstamm(index).BgruppeRV = "1 Voller Beitrag" And Form1.Test1DataSet.Personalstamm(index).BBGOst Then
            krv = 1
        ElseIf Form1.Test1DataSet.Personalstamm(index).BgruppeRV = "1 Voller Beitrag" And Not Form1.Test1DataSet.Personalstamm(index).BBGOst Then
            krv = 0
        Else
            krv = 2
        End If

        If krv = 0 Then
            ' zre4vp is capped in the shared field, so mvsp afterwards works on the capped value
            ' and caps it again at the KV/PV limit.
            If zre4vp > bbgrvwest Then
                zre4vp = bbgrvwest
            End If
            vsp1 = anteil * zre4vp * rvsatz
        ElseIf krv = 1 Then
            If zre4vp > bbgrvost Then
                zre4vp = bbgrvost
            End If
            vsp1 = anteil * zre4vp * rvsatz
        Else
            vsp1 = 0
        End If

        vsp2 = 0.12 * zre4vp
        If stkl = 3 Then
            hoechst = 3000
        Else
            hoechst = 1900
        End If
        If vsp2 > hoechst Then
            vsp2 = hoechst
        End If

        vspn = Math.Ceiling(vsp1 + vsp2)
        Call mvsp()
        If vspn > vsp Then
            vsp = vspn
        End If
    End Sub

    ''' <summary>
    ''' Computes vsp from the health and care part plus vsp1. For pkv 0 the part is the capped
    ''' zre4vp times the employee KV and PV rates (higher PV in Sachsen, plus 0.0025 with the
    ''' surcharge flag). Otherwise it is the private basic premiums times 12, minus the employer
    ''' share when pkv is 2, and 0 for class 6; from 2012 the part is kept in vsp3 for upvkv.
    ''' </summary>
    Private Sub mvsp()
        Dim bbgkvpv As Double
        Dim jahr As Integer
        Dim kvsatzag, kvsatzan, kvag, kvan, pkpv As Double
        Dim basisprivatkv As Double = Form1.Test1DataSet.Personalstamm(index).BasisPrivateKV
        Dim basisprivatpv As Double = Form1.Test1DataSet.Personalstamm(index).BasisPrivatePV

        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        pkpv = basisprivatkv + basisprivatpv

        Dim pvsatzag, pvsatzagsachsen, pvsatzan, pvsatzansachsen As Double

        Select Case jahr
            Case 2010
                kvsatzan = 0.076
                kvsatzag = 0.067
                bbgkvpv = 45000
            Case 2011
                kvsatzan = 0.079
                kvsatzag = 0.07
                bbgkvpv = 44550
            Case 2012
                kvsatzan = 0.079
                kvsatzag = 0.07
                bbgkvpv = 45900
                pvsatzansachsen = 0.01475
                pvsatzan = 0.00975
                pvsatzagsachsen = 0.00475
                pvsatzag = 0.00975
            Case 2013
                kvsatzan = 0.079
                kvsatzag = 0.07
                bbgkvpv = 47250
                pvsatzansachsen = 0.01525
                pvsatzan = 0.01025
                pvsatzagsachsen = 0.00525
                pvsatzag = 0.01025
            Case 2014
                kvsatzan = 0.079
                kvsatzag = 0.07
                bbgkvpv = 48600
                pvsatzansachsen = 0.01525
                pvsatzan = 0.01025
                pvsatzagsachsen = 0.00525
                pvsatzag = 0.01025
        End Select

        'Kennzeichen private Kranken- und Pflegeversicherung
        If Form1.Test1DataSet.Personalstamm(index).BgruppeKV <> "0 Kein Beitrag" Then
            ' Any KV group other than "0 Kein Beitrag" gives pkv 0. No contribution with
            ' AGZuschuss gives 2, and without it gives 1.
            pkv = 0
        ElseIf Form1.Test1DataSet.Personalstamm(index).BgruppeKV = "0 Kein Beitrag" And Form1.Test1DataSet.Personalstamm(index).AGZuschuss Then
            pkv = 2
        Else
            pkv = 1
        End If

        Dim pvs As Integer
        If Form1.Test1DataSet.Personalstamm(index).PVSachsen Then
            pvs = 1
        End If

        Dim pvag, pvan As Double
        Dim pvz As Integer
        If Form1.Test1DataSet.Personalstamm(index).PVZuschlag Then
            pvz = 1
        End If

        ' This cap changes the shared zre4vp after upevp already used it for vsp1.
        If zre4vp > bbgkvpv Then
            zre4vp = bbgkvpv
        End If

        If jahr = 2010 Or jahr = 2011 Then
            Select Case pkv
                Case 0
                    kvan = kvsatzan
                    If pvs = 1 Then
                        pvan = 0.01475
                    Else
                        pvan = 0.00975
                    End If
                    If pvz = 1 Then
                        pvan = pvan + 0.0025
                    End If
                    vsp = zre4vp * (kvan + pvan)
                Case Else
                    If stkl = 6 Then
                        vsp = 0
                    Else
                        vsp = pkpv * 12
                        If pkv = 2 Then
                            kvag = kvsatzag
                            If pvs = 1 Then
                                pvag = 0.00475
                            Else
                                pvag = 0.00975
                            End If
                            vsp = vsp - zre4vp * (kvag + pvag)
                        End If
                    End If
            End Select
            ' For 2010 and 2011, vsp is rounded up after adding vsp1.
            vsp = Math.Ceiling(vsp + vsp1)
        Else
            Select Case pkv
                Case 0
                    kvan = kvsatzan
                    If pvs = 1 Then
                        pvan = pvsatzansachsen
                    Else
                        pvan = pvsatzan
                    End If
                    If pvz = 1 Then
                        pvan = pvan + 0.0025
                    End If
                    vsp3 = zre4vp * (kvan + pvan)
                Case Else
                    If stkl = 6 Then
                        vsp3 = 0
                    Else
                        vsp3 = pkpv * 12
                        If pkv = 2 Then
                            kvag = kvsatzag
                            If pvs = 1 Then
                                pvag = pvsatzagsachsen
                            Else
                                pvag = pvsatzag
                            End If
                            vsp3 = vsp3 - zre4vp * (kvag + pvag)
                            vsp = vsp3 - vsp1
                        End If
                    End If
            End Select
            ' From 2012 the final vsp is vsp3 + vsp1 rounded up. In the 2013 example, 2677.5 +
            ' 1474.2 rounds up to 4152.
            vsp = Math.Ceiling(vsp3 + vsp1)
        End If
    End Sub

    ''' <summary>
    ''' Prepares x and dispatches to the year's tariff for classes 1 to 4, or to mst5_6 for classes
    ''' 5 and 6. A zve below 1 becomes 0. For class 3, zve 60000 gives x 30000, and the tariff
    ''' doubles st back.
    ''' </summary>
    Private Sub upmlst()
        Dim jahr As Integer = Form1.AbrechnungDateTimePicker.Value.Year

        If zve < 1 Then
            zve = 0
            x = 0
        Else
            x = Math.Floor(zve / kztab)
        End If

        If stkl < 5 Then
            Select Case jahr
                Case 2010, 2011, 2012
                    Call uptab10()
                Case 2013
                    Call uptab13()
                Case Is >= 2014
                    Call uptab14()
            End Select
        Else
            Call mst5_6()
        End If
    End Sub

    ''' <summary>
    ''' Piecewise annual tariff on x for 2010 to 2012: zero below the first bound, two zones where
    ''' tax grows quadratically in y, then two linear zones. The intermediate rw is truncated to
    ''' three decimals, and the result is floored to whole euros before multiplying by kztab.
    ''' </summary>
    Private Sub uptab10()
        Dim rw, y As Double

        Select Case x
            Case Is < 8005
                st = 0
            Case Is < 13470
                y = (x - 8004) / 10000
                rw = y * 912.17
                rw = Math.Floor(rw * 1000) / 1000
                rw = rw + 1400
                st = Math.Floor(rw * y)
            Case Is < 52882
                y = (x - 13469) / 10000
                rw = y * 228.74
                rw = Math.Floor(rw * 1000) / 1000
                rw = rw + 2397
                rw = rw * y
                st = Math.Floor(rw + 1038)
            Case Is < 250731
                st = Math.Floor(x * 0.42 - 8172)
            Case Else
                st = Math.Floor(x * 0.45 - 15694)
        End Select

        st = st * kztab
    End Sub

    ''' <summary>
    ''' Same structure as uptab10 with the 2013 bounds and constants. Example x 30000: y = 1.6531,
    ''' rw = 378.130 truncated to 378.13, plus 2397 gives 2775.13, times y gives 4587.57, and adding
    ''' 1014 floors to st 5601.
    ''' </summary>
    Private Sub uptab13()
        Dim rw, y As Double

        Select Case x
            Case Is < 8131
                st = 0
            Case Is < 13470
                y = (x - 8130) / 10000
                rw = y * 933.7
                rw = Math.Floor(rw * 1000) / 1000
                rw = rw + 1400
                st = Math.Floor(rw * y)
            Case Is < 52882
                y = (x - 13469) / 10000
                rw = y * 228.74
                rw = Math.Floor(rw * 1000) / 1000
                rw = rw + 2397
                rw = rw * y
                st = Math.Floor(rw + 1014)
            Case Is < 250731
                st = Math.Floor(x * 0.42 - 8196)
            Case Else
                st = Math.Floor(x * 0.45 - 15718)
        End Select

        st = st * kztab
    End Sub

    ''' <summary>
    ''' 2014 tariff with the same structure; only the first bound and the constants differ from
    ''' uptab13.
    ''' </summary>
    Private Sub uptab14()
        Dim rw, y As Double

        Select Case x
            Case Is < 8355
                st = 0
            Case Is < 13470
                y = (x - 8354) / 10000
                rw = y * 974.58
                rw = Math.Floor(rw * 1000) / 1000
                rw = rw + 1400
                st = Math.Floor(rw * y)
            Case Is < 52882
                y = (x - 13469) / 10000
                rw = y * 228.74
                rw = Math.Floor(rw * 1000) / 1000
                rw = rw + 2397
                rw = rw * y
                st = Math.Floor(rw + 971)
            Case Is < 250731
                st = Math.Floor(x * 0.42 - 8239)
            Case Else
                st = Math.Floor(x * 0.45 - 15761)
        End Select

        st = st * kztab
    End Sub

    ''' <summary>
    ''' Computes tax for classes 5 and 6 through up5_6. Above 26441, the value at 26441 is extended
    ''' at 42%, or above 200584 at 45% on top of the fixed 73140.06. Between grenze and 26441, the
    ''' lower of the direct result and grenze's result plus 42% of the excess is used.
    ''' </summary>
    Private Sub mst5_6()
        Dim hoch As Double
        Dim jahr As Integer
        Dim vergl, zzx As Double
        Dim grenze As Integer

        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        zzx = x

        Select Case jahr
            Case 2010, 2011, 2012
                grenze = 9429
            Case 2013
                grenze = 9550
            Case Is >= 2014
                grenze = 9763
        End Select

        If zzx > 26441 Then
            zx = 26441
            Call up5_6()
            If zzx > 200584 Then
                st = st + 73140.06
                st = Math.Floor(st + (zzx - 200584) * 0.45)
            Else
                st = Math.Floor(st + (zzx - 26441) * 0.42)
            End If
        Else
            zx = zzx
            Call up5_6()
            If zzx > grenze Then
                vergl = st
                zx = grenze
                Call up5_6()
                hoch = Math.Floor(st + (zzx - grenze) * 0.42)
                ' Taking the smaller value keeps the tax just above grenze from exceeding grenze's
                ' tax plus 42% of the excess.
                If hoch < vergl Then
                    st = hoch
                Else
                    st = vergl
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets st = max(2 × (tariff(1.25 zx) - tariff(0.75 zx)), floor(14% of zx)). Example 2013, zx
    ''' 10000: tariff(12500) = 790 and tariff(7500) = 0, so diff 1580 beats 1400. It overwrites the
    ''' shared x, and the tariff multiplies by kztab, which is 1 for these classes.
    ''' </summary>
    Private Sub up5_6()
        Dim diff As Double
        Dim jahr As Integer
        Dim mist, st1, st2 As Double

        jahr = Form1.AbrechnungDateTimePicker.Value.Year

        x = zx * 1.25
        Select Case jahr
            Case 2010, 2011, 2012
                Call uptab10()
            Case 2013
                Call uptab13()
            Case Is >= 2014
                Call uptab14()
        End Select
        st1 = st

        x = zx * 0.75
        Select Case jahr
            Case 2010, 2011, 2012
                Call uptab10()
            Case 2013
                Call uptab13()
            Case Is >= 2014
                Call uptab14()
        End Select
        st2 = st

        diff = (st1 - st2) * 2
        mist = Math.Floor(zx * 0.14)
        If mist > diff Then
            st = mist
        Else
            st = diff
        End If
    End Sub

    ''' <summary>
    ''' Converts the annual amount in jw (cents) into the period amount anteil1 in euros, truncated
    ''' to the cent. Monthly: annual tax 5601 gives jw 560100, floor(560100 / 12) = 46675, so
    ''' 466.75. Day-based periods truncate the per-day cents and multiply by steuertage; lzz 3
    ''' returns the whole year.
    ''' </summary>
    Private Sub upanteil()
        Dim anteil2 As Double

        Select Case lzz
            Case 1
                anteil1 = Math.Floor(jw / 12) / 100
                anteil2 = Math.Ceiling(jw / 12) / 100
            Case 2
                anteil1 = Math.Floor(jw / 360) / 100 * steuertage
                anteil2 = Math.Ceiling(jw / 360) / 100 * steuertage
            Case 3
                anteil1 = jw / 100
                anteil2 = jw / 100
        End Select
    End Sub

    Private Sub uplstlzz(ByVal lstjahr As Double)
        ' upanteil works in cents, so the annual euro tax is multiplied by 100.
        jw = lstjahr * 100
        Call upanteil()
        lstlzz = anteil1
    End Sub

    Private Sub upvkvlzz()
        Call upvkv()
        jw = vkv
        Call upanteil()
        vkvlzz = anteil1
    End Sub

    Private Sub upvkv()
        ' For pkv above 0, vkv is the larger of vsp2 and vsp3 in cents; statutory insured get 0.
        If pkv > 0 Then
            If vsp2 > vsp3 Then
                vkv = vsp2 * 100
            Else
                vkv = vsp3 * 100
            End If
        Else
            vkv = 0
        End If
    End Sub

    ''' <summary>
    ''' The annual surcharge is 5.5% of jbmg truncated to the cent, but not above 20% of the excess
    ''' over 972 (doubled for class 3), and 0 at or below that limit. Example, class 1: jbmg 1000
    ''' gives 55.00 against (1000 - 972) × 0.2 = 5.60, so 5.60 a year and 0.46 a month.
    ''' </summary>
    Private Sub msolz()
        Dim kistbasis As Double
        Dim kirchensteuer As String
        Dim solzfrei As Double = 972 * kztab

        If jbmg > solzfrei Then
            Dim solzj As Double = Math.Floor(jbmg * 5.5) / 100
            Dim solzmin As Double = (jbmg - solzfrei) * 20 / 100
            If solzmin < solzj Then
                solzj = solzmin
            End If
            jw = solzj * 100
            Call upanteil()
            solzlzz = anteil1
        Else
            solzlzz = 0
        End If

        kirchensteuer = Form1.Test1DataSet.Personalstamm(index).Kirchensteuer
        ' The church tax rate comes from the record's text: 8 for the two listed states, 0 for no
        ' deduction and 9 for any other text.
        If kirchensteuer = "8% Bayern" Or kirchensteuer = "8% Baden-Württ." Then
            kistproz = 8
        ElseIf kirchensteuer = "0% kein Abzug" Then
            kistproz = 0
        Else
            kistproz = 9
        End If

        If kistproz > 0 Then
            jw = jbmg * 100
            Call upanteil()
            ' Day periods truncate church tax per day before multiplying back by steuertage.
            ' Monthly: jbmg 5601 gives 466.75, and 466.75 × 9 = 4200.75 floors to 4200, so 42.00.
            Select Case lzz
                Case 2
                    kistbasis = anteil1 / steuertage
                    kistlzz = Math.Floor(kistbasis * kistproz) / 100 * steuertage
                Case Else
                    kistbasis = anteil1
                    kistlzz = Math.Floor(kistbasis * kistproz) / 100
            End Select
        Else
            kistlzz = 0
        End If
    End Sub

    ''' <summary>
    ''' Taxes one-off pay as the difference of annual tax with and without it. mosonst supplies
    ''' lstoso for the expected year without it; then the one-off pay is added to zre4j and zvbezj,
    ''' and the chain reruns through mre4sonst and mlstjahr. lzz is set to 3 first, which mre4 and
    ''' mztabfb read.
    ''' </summary>
    Private Sub msonst()
        Dim jahr As Integer = Form1.AbrechnungDateTimePicker.Value.Year

        sonstb = Form1.Test1DataSet.Personalstamm(index).Einmalbezug
        sonstent = Form1.Test1DataSet.Personalstamm(index).AbfindungEinmal
        sterbe = Form1.Test1DataSet.Personalstamm(index).Sterbegeld
        Dim sonstvb As Double = Form1.Test1DataSet.Personalstamm(index).SonstVB

        lzz = 3
        vbs = sterbe + sonstvb
        sonstb = sonstb + sonstent

        Dim vkvsonst As Double
        ' With no one-off pay, no other pension payments and no net one-off amount, all results
        ' are 0, and solzs and kists below then also come out as 0.
        If sonstb = 0 And vbs = 0 And nettoeinmal = 0 Then
            lstso = 0
            sts = 0
            solzs = 0
            kists = 0
            vkvsonst = 0
        Else
            Call mosonst()
            If jahr = 2012 Then
                Call upvkv()
                vkvsonst = vkv
            End If

            ' zre4j and zvbezj still hold mosonst's expected annual totals here, so the one-off
            ' amounts are added on top of them.
            zre4j = zre4j + sonstb + nettoeinmal
            zvbezj = zvbezj + vbs
            ' Only the death benefit is passed to mre4 as other pension payments for fvbso;
            ' SonstVB enters only through vbs in zvbezj.
            vbezbso = sterbe
            Call mre4sonst()
            Call mlstjahr()

            If jahr = 2012 Then
                Call upvkv()
                vkvsonst = vkv - vkvsonst
            End If

            lstso = st * 100
            ' Example: lstoso 500000 and lstso 560000 cents with faktor 1 give sts 600.00; a lower
            ' result than lstoso becomes 0.
            sts = (lstso - lstoso) * faktor / 100
            If sts < 0 Then
                sts = 0
            End If
        End If

        ' Church tax and surcharge on one-off pay are plain percentages of sts truncated to the
        ' cent, with no exemption limit: sts 600 gives a surcharge of 33.00 and, at 9%, church tax
        ' of 54.00.
        kists = Math.Floor(sts * kistproz) / 100
        solzs = Math.Floor(sts * 5.5) / 100
    End Sub

    ''' <summary>
    ''' Estimates the annual wage without the one-off pay: this employee's year-to-date Lohnkonto
    ''' sums plus current monthly pay times the remaining months including the billing month (April
    ''' gives 9). It then runs the full tax chain and stores the annual tax in cents as lstoso.
    ''' </summary>
    Private Sub mosonst()
        Dim jahreslohn, jahresvb As Double
        Dim jahr As Integer
        Dim jfreibetrag As Double
        Dim monat, persnr, restmonate As Integer
        Dim dbAbfindung, dbSteuerbrutto, dbVersorgung As Object

        Try
            jahr = Form1.AbrechnungDateTimePicker.Value.Year
            monat = Form1.AbrechnungDateTimePicker.Value.Month
            restmonate = 12 - monat + 1

            jahreslohn = (Form1.Test1DataSet.Personalstamm(index).Gehalt + nettolfd + Form1.Test1DataSet.Personalstamm(index).VWLAG) * restmonate
            jahresvb = Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug * restmonate
            jfreibetrag = Form1.Test1DataSet.Personalstamm(index).JFreibetrag
            persnr = Form1.Test1DataSet.Personalstamm(index).PersNummer

            'bisherige Bezüge des Jahres aus dem Lohnkonto
            dbSteuerbrutto = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Steuerbrutto)", "Persnr = " & persnr & " and Jahr = " & jahr)
            dbAbfindung = Form1.Test1DataSet.Lohnkonto.Compute("SUM(AbfindungEinmal)", "Persnr = " & persnr & " and Jahr = " & jahr)
            dbVersorgung = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Versorgungsbrutto)", "Persnr = " & persnr & " and Jahr = " & jahr)

            ' If any of the three sums is DBNull, which Compute returns when no rows match, all
            ' year-to-date values are taken as 0.
            If IsDBNull(dbSteuerbrutto) Or IsDBNull(dbAbfindung) Or IsDBNull(dbVersorgung) Then
                zre4j = 0
                jre4ent = 0
                zvbezj = 0
            Else
                jre4ent = CDbl(dbAbfindung)
                zre4j = CDbl(dbSteuerbrutto)
                zvbezj = CDbl(dbVersorgung)
            End If

            zvbezj = zvbezj + jahresvb
            zre4j = zre4j + jahreslohn

            If jfreibetrag > 0 Then
                jlfreib = jfreibetrag
                jlhinzu = 0
            ElseIf jfreibetrag < 0 Then
                jlhinzu = jfreibetrag * -1
                jlfreib = 0
            Else
                jlfreib = 0
                jlhinzu = 0
            End If

            Call mre4()
            Call mre4abz()
            ' Earlier severance payments leave the provision base here, because mre4abz removes
            ' severance only when kennvmt is 2.
            zre4vp = zre4vp - jre4ent
            Call mztabfb()
            Call mlstjahr()
            lstoso = st * 100

        Catch ex As IndexOutOfRangeException
        Catch ex As DeletedRowInaccessibleException
        Catch ex As InvalidCastException
        Catch ex As Exception
            ' Index, deleted-row and cast errors are ignored without notice; any other exception
            ' is shown, and the routine returns with the fields as set so far.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Variant of mre4 and mre4abz for one-off pay. After mre4 recomputes fvb, it is replaced by
    ''' fvbso before mre4abz uses it, and fvbz is replaced by fvbzso before mztabfb, so the
    ''' allowances include other pension payments. Prior severance jre4ent and current sonstent are
    ''' taken out of the provision base.
    ''' </summary>
    Private Sub mre4sonst()
        Call mre4()
        fvb = fvbso
        Call mre4abz()
        zre4vp -= jre4ent + sonstent
        fvbz = fvbzso
        Call mztabfb()
    End Sub

    ''' <summary>
    ''' Taxes multi-year pay as the smaller of two increases over lst1: lst3 under full taxation
    ''' (kennvmt 2) and lst2 under the one-fifth method (kennvmt 1). lst1 is lstso when one-off pay
    ''' was taxed, otherwise a fresh mosonst result. Example: lst1 500000, lst2 560000 and lst3
    ''' 580000 cents give stv 600.00, surcharge 33.00 and church tax 54.00 at 9%.
    ''' </summary>
    Private Sub mvmt()
        Dim abfindung, abfindungvb, jahreslohn, jahresvb As Double
        Dim jahr As Integer = Form1.AbrechnungDateTimePicker.Value.Year
        Dim jfreibetrag, jubilaeum, jubilaeumvb, lst1, lst2, lst3 As Double
        Dim monat As Integer = Form1.AbrechnungDateTimePicker.Value.Month
        ' restmonate counts the billing month too, so December gives 1.
        Dim restmonate As Integer = 12 - monat + 1

        jahreslohn = (Form1.Test1DataSet.Personalstamm(index).Gehalt + nettolfd + Form1.Test1DataSet.Personalstamm(index).VWLAG) * restmonate
        jahresvb = Form1.Test1DataSet.Personalstamm(index).Versorgungsbezug * restmonate
        abfindungvb = Form1.Test1DataSet.Personalstamm(index).AbfindungVB
        jubilaeumvb = Form1.Test1DataSet.Personalstamm(index).JubiläumVB
        abfindung = Form1.Test1DataSet.Personalstamm(index).Abfindung
        jubilaeum = Form1.Test1DataSet.Personalstamm(index).Jubiläum
        jfreibetrag = Form1.Test1DataSet.Personalstamm(index).JFreibetrag

        If jfreibetrag > 0 Then
            jlfreib = jfreibetrag
            jlhinzu = 0
        ElseIf jfreibetrag < 0 Then
            jlhinzu = jfreibetrag * -1
            jlfreib = 0
        Else
            jlfreib = 0
            jlhinzu = 0
        End If

        vkapa = abfindungvb + jubilaeumvb
        vmt = abfindung + jubilaeum
        If vkapa < 0 Then
            vkapa = 0
        End If

        Dim dbAbfindung, dbSteuerbrutto, dbVersorgung As Object
        Dim persnr As Integer

        If vmt + vkapa > 0 Then
            If lstso = 0 Then
                Call mosonst()
                lst1 = lstoso
            Else
                lst1 = lstso
            End If

            ' vbezbso is set before mre4sonst so that fvbso and fvbzso include the multi-year
            ' pension part.
            vbezbso = sterbe + vkapa

            persnr = Form1.Test1DataSet.Personalstamm(index).PersNummer
            dbSteuerbrutto = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Steuerbrutto)", "Persnr = " & persnr & " and Jahr = " & jahr)
            dbAbfindung = Form1.Test1DataSet.Lohnkonto.Compute("SUM(AbfindungEinmal)", "Persnr = " & persnr & " and Jahr = " & jahr)
            dbVersorgung = Form1.Test1DataSet.Lohnkonto.Compute("SUM(Versorgungsbrutto)", "Persnr = " & persnr & " and Jahr = " & jahr)

            If IsDBNull(dbSteuerbrutto) Or IsDBNull(dbAbfindung) Or IsDBNull(dbVersorgung) Then
                zre4j = 0
                jre4ent = 0
                zvbezj = 0
            Else
                jre4ent = CDbl(dbAbfindung)
                zre4j = CDbl(dbSteuerbrutto)
                zvbezj = CDbl(dbVersorgung)
            End If

            ' The rebuilt annual wage includes one-off pay, multi-year pay, the remaining current
            ' pay and the net one-off amount, so lst2 and lst3 sit on the same base as lst1 plus
            ' the multi-year pay.
            zre4j = zre4j + sonstb + vmt + jahreslohn + nettoeinmal
            zvbezj = zvbezj + vbs + vkapa + jahresvb

            kennvmt = 2
            Call mre4sonst()
            Call mlstjahr()
            lst3 = st * 100

            ' zre4 and zre4vp are rebuilt while kennvmt is still 2 and fvb still equals fvbso,
            ' before switching to the one-fifth path.
            Call mre4abz()
            zre4vp -= jre4ent + sonstent
            kennvmt = 1
            Call mlstjahr()
            lst2 = st * 100

            ' Both results are increases over lst1 in cents. The smaller one is used, a negative
            ' one becomes 0, and faktor is applied with truncation to the cent.
            stv = lst2 - lst1
            lst3 = lst3 - lst1
            If lst3 < stv Then
                stv = lst3
            End If

            If stv < 0 Then
                stv = 0
            Else
                stv = Math.Floor(stv * faktor) / 100
            End If

            solzv = Math.Floor(stv * 5.5) / 100
            kistv = Math.Floor(stv * kistproz) / 100
        Else
            stv = 0
            solzv = 0
            kistv = 0
        End If
    End Sub

    ''' <summary>
    ''' Gathers the SV gross figures, derives the monthly and year-to-date proportional ceilings
    ''' and, for transition-zone employees, the reduced gross, then passes them to Kv, Rv, AV and
    ''' PV. With schalter False it reads this year's SV days and gross from Lohnkonto; current gross
    ''' is salary plus employer savings share plus nettolfd.
    ''' </summary>
    Private Sub Sozialversicherung(ByVal schalter As Boolean)

        'Beitragsbemessungsgrenzen
        Dim BBGAV, BBGAVant, BBGAVantEinmal, BBGAVOst, BBGAVWest As Double
        Dim BBGKV, BBGKVant, BBGKVantEinmal As Double
        Dim BBGPV, BBGPVant, BBGPVantEinmal As Double
        Dim BBGRV, BBGRVant, BBGRVantEinmal, BBGRVOst, BBGRVWest As Double

        'bisherige SV-Bruttos des Jahres
        Dim kvbisher, rvbisher, avbisher, pvbisher As Double

        Dim einmalbrutto, steuerbrutto, vbbrutto, einmalbezug, jubilaeum As Double
        Dim kvspSD, kvspWD, gleitwert, gleitzone, Minijobgrenze As Double
        Dim BBGGZLohn, gleitbruttoKV, gleitbruttoRV, gleitumlage, bruttokorrektKV, bruttokorrektRV As Double
        Dim jahr, svtage, svtagebisher, persnr As Integer
        Dim Sachsen, Zuschlag As Boolean

        Dim dbtage As Object = Nothing
        Dim dbKVBrutto As Object = Nothing
        Dim dbRVBrutto As Object = Nothing
        Dim dbAVBrutto As Object = Nothing
        Dim dbPVBrutto As Object = Nothing

        Try
            steuerbrutto = Form1.Test1DataSet.Personalstamm(index).Gehalt + Form1.Test1DataSet.Personalstamm(index).VWLAG
            vbbrutto = Form1.Test1DataSet.Personalstamm(index).SVBruttoVB
            svtage = Form1.Test1DataSet.Personalstamm(index).SVTage

            'Lohnzahlungszeitraum Monat
            lzz = 1
            jahr = Form1.AbrechnungDateTimePicker.Value.Year

            'Bei Neuanlage keine Summen aus der DB lesen, Initialwerte = 0
            If schalter = False Then
                'Summierung Tage und Bruttos aller vorangegangenen Monate aus dem Lohnkonto
                persnr = Form1.Test1DataSet.Personalstamm(index).PersNummer

                einmalbezug = Form1.Test1DataSet.Personalstamm(index).Einmalbezug
                jubilaeum = Form1.Test1DataSet.Personalstamm(index).Jubiläum

                dbtage = Form1.Test1DataSet.Lohnkonto.Compute("SUM([SVTage])", "Persnr = " & persnr & " and Jahr = " & jahr)
                dbKVBrutto = Form1.Test1DataSet.Lohnkonto.Compute("SUM([KVBrutto])", "Persnr = " & persnr & " and Jahr = " & jahr)
                dbRVBrutto = Form1.Test1DataSet.Lohnkonto.Compute("SUM([RVBrutto])", "Persnr = " & persnr & " and Jahr = " & jahr)
                dbAVBrutto = Form1.Test1DataSet.Lohnkonto.Compute("SUM([AVBrutto])", "Persnr = " & persnr & " and Jahr = " & jahr)
                dbPVBrutto = Form1.Test1DataSet.Lohnkonto.Compute("SUM([PVBrutto])", "Persnr = " & persnr & " and Jahr = " & jahr)
            End If

            'Wenn Abfrage leer -> keine Datensätze, der Rückgabewert ist DBNull
            If IsDBNull(dbtage) Then
                svtagebisher = 0
                kvbisher = 0
                rvbisher = 0
                avbisher = 0
                pvbisher = 0
            Else
                ' When schalter is True the objects stay Nothing. IsDBNull(Nothing) is False, so
                ' this branch runs, and CInt and CDbl turn Nothing into 0, so all prior values are
                ' 0.
                svtagebisher = CInt(dbtage)
                kvbisher = CDbl(dbKVBrutto)
                rvbisher = CDbl(dbRVBrutto)
                avbisher = CDbl(dbAVBrutto)
                pvbisher = CDbl(dbPVBrutto)
            End If

        Catch ex As IndexOutOfRangeException
        Catch ex As DeletedRowInaccessibleException
        Catch ex As InvalidCastException
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' einmalbrutto is a fresh local, so this sets it. einmalbezug and jubilaeum are read only
        ' when schalter is False; otherwise only nettoeinmal counts.
        einmalbrutto = einmalbrutto + einmalbezug + jubilaeum + nettoeinmal

        steuerbrutto = steuerbrutto + nettolfd

        'Jährliche Änderung der Beitragsbemessungsgrenzen
        Select Case jahr

            Case 2010
                BBGKV = 45000
                BBGPV = 45000
                BBGRVWest = 66000
                BBGAVWest = 66000
                BBGRVOst = 55800
                BBGAVOst = 55800

            Case 2011
                BBGKV = 44550
                BBGPV = 44550
                BBGRVWest = 66000
                BBGAVWest = 66000
                BBGRVOst = 57600
                BBGAVOst = 57600

            Case 2012
                BBGKV = 45900
                BBGPV = 45900
                BBGRVWest = 67200
                BBGAVWest = 67200
                BBGRVOst = 57600
                BBGAVOst = 57600

            Case 2013
                BBGKV = 47250
                BBGPV = 47250
                BBGRVWest = 69600
                BBGAVWest = 69600
                BBGRVOst = 58800
                BBGAVOst = 58800

            Case 2014
                BBGKV = 48600
                BBGPV = 48600
                BBGRVWest = 71400
                BBGAVWest = 71400
                BBGRVOst = 60000
                BBGAVOst = 60000

        End Select

        ' RV and AV use the East or West ceiling, while KV and PV share a single ceiling.
        If Form1.Test1DataSet.Personalstamm(index).BBGOst = True Then
            BBGRV = BBGRVOst
            BBGAV = BBGAVOst
        Else
            BBGRV = BBGRVWest
            BBGAV = BBGAVWest
        End If

        'anteilige Beitragsbemessungsgrenzen nach SV-Tagen
        Select Case lzz

            ' With lzz 1 set above, the ceilings are prorated by SV days: 2013 KV gives 47250 /
            ' 360 × 30 = 3937.50.
            Case 1, 2

                BBGKVant = myRound(BBGKV / 360 * svtage, 2)
                BBGRVant = myRound(BBGRV / 360 * svtage, 2)
                BBGAVant = myRound(BBGAV / 360 * svtage, 2)
                BBGPVant = myRound(BBGPV / 360 * svtage, 2)

            Case 3

                BBGKVant = BBGKV
                BBGRVant = BBGRV
                BBGAVant = BBGAV
                BBGPVant = BBGPV

        End Select

        'anteilige Jahresbeitragsbemessungsgrenzen für Einmalbezüge
        BBGKVantEinmal = myRound(BBGKV / 360 * (svtage + svtagebisher), 2)
        ' The one-off ceilings cover this month's days plus all prior days of the year: 30 + 90
        ' days in 2013 give KV 47250 / 360 × 120 = 15750. The branch routines subtract current and
        ' prior gross from this value to find the room left for one-off pay.
        BBGRVantEinmal = myRound(BBGRV / 360 * (svtage + svtagebisher), 2)
        BBGAVantEinmal = myRound(BBGAV / 360 * (svtage + svtagebisher), 2)
        BBGPVantEinmal = myRound(BBGPV / 360 * (svtage + svtagebisher), 2)

        'Boolean aus pv zuschlag und Sachsen feststellen
        If Form1.Test1DataSet.Personalstamm(index).PVSachsen = True Then
            Sachsen = True
        Else
            Sachsen = False
        End If

        ' The childless surcharge requires the record flag and a Form1.nyears value of at least
        ' 23.
        If Form1.Test1DataSet.Personalstamm(index).PVZuschlag And Form1.nyears >= 23 Then
            Zuschlag = True
        Else
            Zuschlag = False
        End If

        'Werte der Gleitzonenformel
        Select Case jahr

            ' kvspSD is the factor up to Minijobgrenze; above it, kvspWD and gleitwert form a
            ' linear formula. For 2013 and 2014, Gleit2012 switches back to the older values.
            ' Example 2013: gross 600 gives 1.2694375 × 600 - 229.021875 = 532.64.
            Case 2010

                kvspSD = 0.7585
                kvspWD = 1.2415
                gleitwert = 193.2
                gleitzone = 800
                Minijobgrenze = 400

            Case 2011

                kvspSD = 0.7435
                kvspWD = 1.2565
                gleitwert = 205.2
                gleitzone = 800
                Minijobgrenze = 400

            Case 2012

                kvspSD = 0.7491
                kvspWD = 1.2509
                gleitwert = 200.72
                gleitzone = 800
                Minijobgrenze = 400

            Case 2013, 2014

                kvspSD = 0.7605
                kvspWD = 1.2694375
                gleitwert = 229.021875
                gleitzone = 850
                Minijobgrenze = 450

                'Gleitzone nach Rechtslage 2012
                If Form1.Test1DataSet.Personalstamm(index).Gleit2012 = True Then
                    kvspWD = 1.2395
                    gleitwert = 191.6
                    gleitzone = 800
                    Minijobgrenze = 400
                End If

        End Select

        'Gleitzonenberechnung
        If Form1.Test1DataSet.Personalstamm(index).Gleitzone = True Then

            ' The gross entering the formula is 0 when nothing is paid. A short month of 29 days
            ' or fewer projects current pay to 30 days before adding one-off pay (400 over 20 days
            ' projects to 600). A full month uses the sum, and anything above gleitzone drops the
            ' transition zone with a notice.
            If steuerbrutto + einmalbrutto = 0 And svtage = 0 Then 'keine SV-Tage und kein Brutto im Monat
                BBGGZLohn = 0
                gleitumlage = 0
            ElseIf steuerbrutto + einmalbrutto <= gleitzone And svtage <= 29 Then 'Kurzmonat
                BBGGZLohn = myRound(steuerbrutto * 30, 2)
                BBGGZLohn = myRound(BBGGZLohn / svtage, 2) + einmalbrutto 'Hochrechnung auf 30 Tage
                If BBGGZLohn > gleitzone Then
                    BBGGZLohn = 0
                    Form1.Label38.Text = "Gleitzone überschritten" & vbCrLf & "Abrechnung ohne Gleitzone"
                End If
            ElseIf steuerbrutto + einmalbrutto <= gleitzone Then 'voller Monat
                BBGGZLohn = steuerbrutto + einmalbrutto
            Else
                BBGGZLohn = 0
                Form1.Label38.Text = "Gleitzone überschritten" & vbCrLf & "Abrechnung ohne Gleitzone"
            End If

            'Gleitzonenbrutto nur aus dem laufenden Bezug
            If steuerbrutto + einmalbrutto <= gleitzone And svtage <= 29 Then 'Kurzmonat
                ' gleitumlage repeats the projection with current pay only; it feeds the
                ' current-pay split in Kv to PV and the U1/U2 levies in Rv.
                gleitumlage = myRound(steuerbrutto * 30, 2)
                gleitumlage = myRound(gleitumlage / svtage, 2) 'Hochrechnung auf 30 Tage
                If gleitumlage > gleitzone Then
                    gleitumlage = 0
                End If
            ElseIf steuerbrutto + einmalbrutto <= gleitzone Then 'kein Kurzmonat
                gleitumlage = steuerbrutto
            Else
                gleitumlage = 0
            End If

            'Korrekturbeträge bei Überschreitung der anteiligen Jahresbeitragsbemessungsgrenze
            bruttokorrektKV = (BBGKVantEinmal - steuerbrutto - einmalbrutto) * (-1)
            ' A positive correction means that current plus one-off pay exceeds the room under the
            ' year-to-date ceiling, and that excess is removed before the formula is applied.
            bruttokorrektRV = (BBGRVantEinmal - steuerbrutto - einmalbrutto) * (-1)

            'Gleitzonenbrutto KV / PV
            If bruttokorrektKV > 0 Then
                gleitbruttoKV = BBGGZLohn - bruttokorrektKV
            Else
                gleitbruttoKV = BBGGZLohn
            End If

            If gleitbruttoKV <= Minijobgrenze Then
                gleitbruttoKV = myRound(gleitbruttoKV * kvspSD, 2)
            Else
                gleitbruttoKV = myRound(kvspWD * gleitbruttoKV - gleitwert, 2)
            End If

            'Beträge bei weniger als 30 Tagen anteilig
            If gleitbruttoKV > 0 And svtage <= 29 Then
                ' Short months scale the reduced gross back to the actual days: 532.64 × 20 / 30 =
                ' 355.09.
                gleitbruttoKV = myRound(gleitbruttoKV * svtage, 2)
                gleitbruttoKV = myRound(gleitbruttoKV / 30, 2)
            End If

            'Gleitzonenbrutto RV / AV
            If bruttokorrektRV > 0 Then
                gleitbruttoRV = BBGGZLohn - bruttokorrektRV
            Else
                gleitbruttoRV = BBGGZLohn
            End If

            If gleitbruttoRV <= Minijobgrenze Then
                gleitbruttoRV = myRound(gleitbruttoRV * kvspSD, 2)
            Else
                gleitbruttoRV = myRound(kvspWD * gleitbruttoRV - gleitwert, 2)
            End If

            If gleitbruttoRV > 0 And svtage <= 29 Then
                gleitbruttoRV = myRound(gleitbruttoRV * svtage, 2)
                gleitbruttoRV = myRound(gleitbruttoRV / 30, 2)
            End If

            'Gleitzonenbrutto laufender Bezug
            If gleitumlage <= Minijobgrenze Then
                gleitumlage = myRound(gleitumlage * kvspSD, 2)
            Else
                gleitumlage = myRound(kvspWD * gleitumlage - gleitwert, 2)
            End If

            If gleitumlage > 0 And svtage <= 29 Then
                gleitumlage = myRound(gleitumlage * svtage, 2)
                gleitumlage = myRound(gleitumlage / 30, 2)
            End If

            ' The linear formula can go negative for small gross, so negative results are clamped
            ' to 0.
            If gleitbruttoKV < 0 Then gleitbruttoKV = 0
            If gleitbruttoRV < 0 Then gleitbruttoRV = 0
            If gleitumlage < 0 Then gleitumlage = 0

            Form1.TextBox1.Text = gleitumlage.ToString

        End If

        ' KV and PV share gleitbruttoKV, and RV and AV share gleitbruttoRV; each routine reads the
        ' record itself and writes its own public fields.
        Kv(BBGKVant, steuerbrutto, vbbrutto, gleitbruttoKV, einmalbrutto, kvbisher, BBGKVantEinmal, gleitumlage)
        Rv(BBGRVant, steuerbrutto, gleitbruttoRV, svtage, einmalbrutto, rvbisher, BBGRVantEinmal, gleitumlage)
        AV(BBGAVant, steuerbrutto, gleitbruttoRV, einmalbrutto, avbisher, BBGAVantEinmal, gleitumlage)
        PV(BBGPVant, steuerbrutto, vbbrutto, gleitbruttoKV, Sachsen, Zuschlag, einmalbrutto, pvbisher, BBGPVantEinmal, gleitumlage)

    End Sub

    ''' <summary>
    ''' Computes the KV shares for current pay, one-off pay and pension. einmalbasis is current
    ''' gross capped at the monthly ceiling, and bemessungkv is the part of one-off pay that fits
    ''' under the year-to-date ceiling. Each amount is gross × percent rounded to three places, then
    ''' divided by 100 and rounded to cents.
    ''' </summary>
    Private Sub Kv(ByVal BBGKVant As Double, ByVal steuerbrutto As Double, ByVal vbbrutto As Double, ByVal gleitbrutto As Double, ByVal einmalbrutto As Double, ByVal bisherbrutto As Double, ByVal BBGKVantEinmal As Double, ByVal gleitumlage As Double)
        Dim agzuschuss, freiwillig As Double
        Dim jahr As Integer
        Dim KVAGprozent, KVANprozent, kvaglfd, zuschusshoechst, kvanlfd, kvanvers, kvagein, kvanein, kvgleitag, kvgleitan As Double
        Dim BGKV As String = Form1.Test1DataSet.Personalstamm(index).BgruppeKV
        Dim einmalbasis, bemessungkv, lfdbasis, KVANVB, bemesnungsgrenze, KVAGprozentErm, KVANprozentErm, KVAGprozentPausch, agsatz, ansatz, zuschussmax As Double
        Dim privkv As Double = Form1.Test1DataSet.Personalstamm(index).PrivateKV

        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        einmalbasis = steuerbrutto
        KVANVB = vbbrutto
        lfdbasis = steuerbrutto

        'Bemessungsgrenze berechnen lfd und einmal
        If einmalbasis > BBGKVant Then einmalbasis = BBGKVant
        If KVANVB > BBGKVant Then KVANVB = BBGKVant
        ' Example: ceiling 15750, current 3000 and prior 9000 leave 3750 of room, so a one-off of
        ' 5000 is assessed at 3750; no room gives 0.
        bemesnungsgrenze = BBGKVantEinmal - einmalbasis - bisherbrutto

        If bemesnungsgrenze <= 0 Then
            bemessungkv = 0 'keine Einmalberechnung, bisheriges Brutto übersteigt die Grenze
        ElseIf bemesnungsgrenze < einmalbrutto Then
            bemessungkv = bemesnungsgrenze
        Else
            bemessungkv = einmalbrutto
        End If

        Select Case jahr

            Case 2010

                KVANprozent = 7.9
                KVAGprozent = 7.0
                KVANprozentErm = 7.6
                KVAGprozentErm = 6.7
                KVAGprozentPausch = 13

            Case 2011, 2012, 2013, 2014

                KVANprozent = 8.2
                KVAGprozent = 7.3
                KVANprozentErm = 7.9
                KVAGprozentErm = 7.0
                KVAGprozentPausch = 13

        End Select

        'Beitragssätze nach Beitragsgruppe
        Select Case BGKV
            ' Only the five listed groups set rates; any other group text leaves both rates at 0.
            Case "0 Kein Beitrag"
                agsatz = KVAGprozent
                ansatz = KVANprozent

            Case "1 Allg. Beitrag"
                agsatz = KVAGprozent
                ansatz = KVANprozent

            Case "3 Erm. Beitrag"
                agsatz = KVAGprozentErm
                ansatz = KVANprozentErm

            Case "6 Pausch.Beitrag"
                agsatz = KVAGprozentPausch
                ansatz = 0

            Case "9 Freiw. Vers."
                agsatz = KVAGprozent
                ansatz = KVANprozent

        End Select

        'Berechnung KV-Anteile
        Select Case BGKV

            Case "0 Kein Beitrag"
                ' Without a KV contribution, minijob and transition-zone employees pay nothing.
                ' Otherwise the employer subsidy is the smallest of the employer rate on current
                ' pay, half the private premium and the employer rate on the monthly ceiling: 7.3%
                ' of 3000 = 219.00 against half of 300 = 150.00 gives 150.00.
                If Form1.Test1DataSet.Personalstamm(index).Minijob Or Form1.Test1DataSet.Personalstamm(index).Gleitzone Then
                    kvanlfd = 0
                    kvaglfd = 0
                    gleitbrutto = 0
                    gleitumlage = 0
                    agsatz = 0
                    ansatz = 0
                ElseIf Form1.Test1DataSet.Personalstamm(index).AGZuschuss Then
                    'höchstens Zuschuss aus der anteiligen Beitragsbemessungsgrenze
                    zuschussmax = myRound(BBGKVant * KVAGprozent, 3)
                    zuschussmax = myRound(zuschussmax / 100, 2)
                    'höchstens die Hälfte des privaten Beitrags
                    zuschusshoechst = myRound(privkv / 2, 2)
                    kvaglfd = myRound(lfdbasis * agsatz, 3)
                    kvaglfd = myRound(kvaglfd / 100, 2)

                    If kvaglfd > zuschusshoechst Then
                        kvaglfd = zuschusshoechst
                    End If
                    If kvaglfd > zuschussmax Then
                        kvaglfd = zuschussmax
                    End If

                    agzuschuss = kvaglfd
                    kvanlfd = 0
                Else
                    kvanlfd = 0
                End If

            Case "1 Allg. Beitrag", "3 Erm. Beitrag"
                ' Example 2013, group 1, current gross 3000: employee 3000 × 8.2 = 24600, so
                ' 246.00; employer 3000 × 7.3, so 219.00.
                If gleitbrutto = 0 Then
                    kvanlfd = myRound(einmalbasis * ansatz, 3)
                    kvanlfd = myRound(kvanlfd / 100, 2)
                    kvanein = myRound(bemessungkv * ansatz, 3)
                    kvanein = myRound(kvanein / 100, 2)
                    kvaglfd = myRound(einmalbasis * agsatz, 3)
                    kvaglfd = myRound(kvaglfd / 100, 2)
                    kvagein = myRound(bemessungkv * agsatz, 3)
                    kvagein = myRound(kvagein / 100, 2)
                Else
                    'Gleitzone: Gesamtbeitrag AG + AN
                    kvanlfd = myRound(gleitbrutto * (ansatz + agsatz), 3)
                    kvanlfd = myRound(kvanlfd / 100, 2)
                    kvaglfd = myRound((einmalbasis + einmalbrutto) * agsatz, 3)
                    kvaglfd = myRound(kvaglfd / 100, 2)
                    ' In the transition zone the total at the combined rate on the reduced gross
                    ' is split: the employer pays its rate on actual gross and the employee pays
                    ' the rest. If the employer share exceeds the total, the employer carries it
                    ' all. Example 2013, full month 600: total 532.64 × 15.5% = 82.56, employer
                    ' 43.80, employee 38.76.
                    If myRound(kvanlfd - kvaglfd, 2) < 0 Then
                        kvaglfd = kvanlfd
                        kvanlfd = 0
                    Else
                        kvanlfd = myRound(kvanlfd - kvaglfd, 2) 'Gesamtbeitrag abzüglich AG-Anteil
                    End If

                    'Gleitzonenanteil laufender Bezug
                    kvgleitan = myRound(gleitumlage * (ansatz + agsatz), 3)
                    kvgleitan = myRound(kvgleitan / 100, 2)
                    kvgleitag = myRound(einmalbasis * agsatz, 3)
                    kvgleitag = myRound(kvgleitag / 100, 2)
                    ' The same split is repeated for gleitumlage alone; below, these values become
                    ' the current-pay shares and the rest of the full split is shown as one-off.
                    If myRound(kvgleitan - kvgleitag, 2) < 0 Then
                        kvgleitag = kvgleitan
                        kvgleitan = 0
                    Else
                        kvgleitan = myRound(kvgleitan - kvgleitag, 2)
                    End If
                End If

            Case "6 Pausch.Beitrag"

                gleitbrutto = 0
                gleitumlage = 0
                kvanlfd = 0
                kvaglfd = myRound(einmalbasis * agsatz, 3)
                kvaglfd = myRound(kvaglfd / 100, 2)
                kvagein = myRound(bemessungkv * agsatz, 3)
                kvagein = myRound(kvagein / 100, 2)

            Case "9 Freiw. Vers."
                ' For the voluntarily insured, the full premium on the monthly ceiling is shown as
                ' freiwillig and the employer half as the subsidy; no KV gross is reported.
                freiwillig = myRound(BBGKVant * (KVANprozent + KVAGprozent), 3)
                freiwillig = myRound(freiwillig / 100, 2)
                kvaglfd = myRound(BBGKVant * KVAGprozent, 3)
                kvaglfd = myRound(kvaglfd / 100, 2)
                agzuschuss = kvaglfd

        End Select

        'Beitrag aus Versorgungsbezug
        If vbbrutto > 0 Then
            ' Only group 1 pays on the pension, at employee plus employer rate and capped like
            ' current pay; other groups zero KVANVB so it also stays out of the KV gross.
            Select Case BGKV
                Case "1 Allg. Beitrag"
                    kvanvers = myRound(KVANVB * (ansatz + agsatz), 3)
                    kvanvers = myRound(kvanvers / 100, 2)
                Case Else
                    KVANVB = 0
            End Select
        End If

        'Ausgabe
        KVANAnteil = kvanlfd + kvanein + kvanvers
        ' Pension contributions are counted as current pay on the employee side; the employer has
        ' no pension share.
        KVANAnteilLfd = kvanlfd + kvanvers
        KVANAnteilEin = kvanein

        KVAGAnteil = kvaglfd + kvagein
        KVAGAnteilLfd = kvaglfd
        KVAGAnteilEin = kvagein

        'Leistenausgabe
        KVGleitbrutto = gleitbrutto
        KVGleitLfd = gleitumlage
        KVGleitEin = gleitbrutto - gleitumlage

        'Informationen für das Ausgabesheet
        If vbbrutto > 0 And BGKV = "1 Allg. Beitrag" And steuerbrutto = 0 Then
            ' A pension-only case, with no current gross, shows the combined rate on the employee
            ' side.
            KVAGproz = 0
            KVANproz = ansatz + agsatz
        Else
            KVAGproz = agsatz
            KVANproz = ansatz
        End If

        KVAGZuschuss = agzuschuss 'für Anzeige
        KVFreiwillig = freiwillig 'für Anzeige

        ' In the transition zone, the current-pay part comes from the gleitumlage split and the
        ' one-off part is the remainder of the full split.
        If gleitbrutto > 0 Then
            KVANAnteilLfd = kvgleitan
            KVAGAnteilLfd = kvgleitag
            KVANAnteilEin = kvanlfd - kvgleitan
            KVAGAnteilEin = kvaglfd - kvgleitag
        End If

        ' The no-contribution and voluntary groups report no KV gross.
        If BGKV <> "0 Kein Beitrag" And BGKV <> "9 Freiw. Vers." Then
            KVBruttoGes = einmalbasis + bemessungkv + KVANVB
            KVBruttoLfd = einmalbasis + KVANVB
            KVBruttoEin = bemessungkv
        Else
            KVBruttoGes = 0
            KVBruttoLfd = 0
            KVBruttoEin = 0
        End If
    End Sub

    ''' <summary>
    ''' Computes the RV shares, the minijob flat-rate tax, the insolvency levy and the U1/U2 levies.
    ''' The structure follows Kv: capped current base, one-off room under the year-to-date ceiling,
    ''' year rates, then a split per group. Rv also handles the minijob cases: the employer's flat
    ''' 15% and, for tax class 0, the 2% flat-rate tax.
    ''' </summary>
    Private Sub Rv(ByVal BBGRVant As Double, ByVal steuerbrutto As Double, ByVal gleitbrutto As Double, ByVal svtage As Integer, ByVal einmalbrutto As Double, ByVal bisherbrutto As Double, ByVal BBGRVantEinmal As Double, ByVal gleitumlage As Double)
        Dim mindestbemessung As Double
        Dim Minijobhinweis As String
        Dim insolfd, insoein, insoproz As Double
        Dim jahr As Integer
        Dim minijobberechnung, pauschsatz, pauAGein, pauAG, pauschsteuer, pauANein, pauAN, RVAGprozent, RVANprozent, rvaglfd, rvanlfd, rvagein, rvanein, rvgleitag, rvgleitan As Double
        Dim BGRV As String
        Dim einmalbasis, bemessungrv, bemesnungsgrenze, RVprozentHalb As Double

        Dim pauschRV As Double = 15.0 'Pauschalbeitrag RV Minijob
        pauschsatz = 2 'Pauschsteuer Minijob
        Minijobhinweis = " "

        BGRV = Form1.Test1DataSet.Personalstamm(index).BgruppeRV

        Dim agsatz, ansatz, umlage1, umlage1proz, umlage2, umlage2proz As Double

        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        umlage1proz = Form1.Test1DataSet.Personalstamm(index).UmlageU1
        umlage2proz = Form1.Test1DataSet.Personalstamm(index).UmlageU2
        einmalbasis = steuerbrutto
        If einmalbasis > BBGRVant Then einmalbasis = BBGRVant

        'Bemessungsgrenze für Einmalbezüge
        bemesnungsgrenze = BBGRVantEinmal - einmalbasis - bisherbrutto
        If bemesnungsgrenze <= 0 Then
            bemessungrv = 0
        ElseIf bemesnungsgrenze < einmalbrutto Then
            bemessungrv = bemesnungsgrenze
        Else
            bemessungrv = einmalbrutto
        End If

        Select Case jahr

            Case 2010

                RVANprozent = 9.95
                RVAGprozent = 9.95
                RVprozentHalb = 9.95
                insoproz = 0.41
                mindestbemessung = 155
                minijobberechnung = 400
                Minijobhinweis = "Minijob 400,00 € Grenze überschritten"

            Case 2011

                RVANprozent = 9.95
                RVAGprozent = 9.95
                RVprozentHalb = 9.95
                insoproz = 0
                mindestbemessung = 155
                minijobberechnung = 400
                Minijobhinweis = "Minijob 400,00 € Grenze überschritten"

            Case 2012

                RVANprozent = 9.8
                RVAGprozent = 9.8
                RVprozentHalb = 9.8
                insoproz = 0.04
                mindestbemessung = 155
                minijobberechnung = 400
                Minijobhinweis = "Minijob 400,00 € Grenze überschritten"

            Case 2013, 2014

                RVANprozent = 9.45
                RVAGprozent = 9.45
                RVprozentHalb = 9.45
                insoproz = 0.15
                mindestbemessung = 175
                minijobberechnung = 450
                Minijobhinweis = "Minijob 450,00 € Grenze überschritten"

        End Select

        'Beitragssätze nach Beitragsgruppe
        Select Case BGRV

            Case "0 Kein Beitrag"
                agsatz = 0
                ansatz = 0

            Case "1 Voller Beitrag"
                agsatz = RVAGprozent
                ansatz = RVANprozent

            Case "3 Halber Beitrag"
                agsatz = RVprozentHalb
                ansatz = 0

            Case "5 Pausch.Beitrag"
                agsatz = pauschRV
                ansatz = 0

        End Select

        Select Case BGRV
            Case "0 Kein Beitrag"
                rvanlfd = 0
                rvaglfd = 0
                gleitbrutto = 0
                gleitumlage = 0

            Case "1 Voller Beitrag", "3 Halber Beitrag"

                ' For a minijob with RV, the minimum base is prorated by SV days (175 × 20 / 30 =
                ' 116.67). Up to that base, and without Mehrfach, the employee pays the full rate
                ' on the minimum minus the employer's 15% on actual pay; above it, the employee
                ' pays the rate difference on actual pay.
                If Form1.Test1DataSet.Personalstamm(index).Minijob = True Then ' falls Minijob

                    'Mindestbemessungsgrundlage anteilig nach SV-Tagen
                    mindestbemessung = myRound(mindestbemessung * svtage, 3)
                    mindestbemessung = myRound(mindestbemessung / 30, 2)

                    If einmalbasis + bemessungrv <= mindestbemessung And Not Form1.Test1DataSet.Personalstamm(index).Mehrfach Then
                        rvanlfd = myRound(mindestbemessung * (ansatz + agsatz), 3)
                        rvanlfd = myRound(rvanlfd / 100, 2)
                        rvaglfd = myRound((einmalbasis + bemessungrv) * pauschRV, 3)
                        rvaglfd = myRound(rvaglfd / 100, 2)
                        rvanlfd = rvanlfd - rvaglfd
                    Else
                        ' Example 2013, 300 a month in group 1: employee 300 × (18.9 - 15) =
                        ' 11.70, employer 300 × 15 = 45.00.
                        rvanlfd = myRound(einmalbasis * (ansatz + agsatz - pauschRV), 3)
                        rvanlfd = myRound(rvanlfd / 100, 2)
                        rvanein = myRound(bemessungrv * (ansatz + agsatz - pauschRV), 3)
                        rvanein = myRound(rvanein / 100, 2)
                        rvaglfd = myRound(einmalbasis * pauschRV, 3)
                        rvaglfd = myRound(rvaglfd / 100, 2)
                        rvagein = myRound(bemessungrv * pauschRV, 3)
                        rvagein = myRound(rvagein / 100, 2)
                    End If

                    'Pauschsteuer Minijob
                    If stkl = 0 Then
                        pauschsteuer = myRound((einmalbasis + bemessungrv) * pauschsatz, 3)
                        pauschsteuer = myRound(pauschsteuer / 100, 2)
                        ' The 2% flat-rate tax is truncated to cents (300 × 2 = 600, so 6.00) and
                        ' booked to the employee when Pausteuer is set, otherwise to the employer;
                        ' the one-off part is kept separately for the column split.
                        If Form1.Test1DataSet.Personalstamm(index).Pausteuer Then
                            pauAN = Math.Floor((einmalbasis + bemessungrv) * pauschsatz)
                            pauAN = myRound(pauAN / 100, 2)
                            pauANein = Math.Floor(bemessungrv * pauschsatz)
                            pauANein = myRound(pauANein / 100, 2)
                        Else
                            pauAG = Math.Floor((einmalbasis + bemessungrv) * pauschsatz)
                            pauAG = myRound(pauAG / 100, 2)
                            pauAGein = Math.Floor(bemessungrv * pauschsatz)
                            pauAGein = myRound(pauAGein / 100, 2)
                        End If
                    End If

                    ' The notice only writes to Label38; the calculation continues unchanged.
                    If einmalbasis + bemessungrv > minijobberechnung Then
                        Form1.Label38.Text = "Hinweis" & vbCrLf & Minijobhinweis
                    End If

                ElseIf gleitbrutto = 0 Then 'normaler Monat

                    rvanlfd = myRound(einmalbasis * ansatz, 3)
                    rvanlfd = myRound(rvanlfd / 100, 2)
                    rvanein = myRound(bemessungrv * ansatz, 3)
                    rvanein = myRound(rvanein / 100, 2)
                    rvaglfd = myRound(einmalbasis * agsatz, 3)
                    rvaglfd = myRound(rvaglfd / 100, 2)
                    rvagein = myRound(bemessungrv * agsatz, 3)
                    rvagein = myRound(rvagein / 100, 2)

                ElseIf gleitbrutto > 0 And Form1.Test1DataSet.Personalstamm(index).GleitzoneRV Then
                    'Verzicht auf Gleitzone in der RV
                    gleitbrutto = 0
                    gleitumlage = 0

                    rvanlfd = myRound(einmalbasis * ansatz, 3)
                    rvanlfd = myRound(rvanlfd / 100, 2)
                    rvanein = myRound(bemessungrv * ansatz, 3)
                    rvanein = myRound(rvanein / 100, 2)
                    rvaglfd = myRound(einmalbasis * agsatz, 3)
                    rvaglfd = myRound(rvaglfd / 100, 2)
                    rvagein = myRound(bemessungrv * agsatz, 3)
                    rvagein = myRound(rvagein / 100, 2)

                Else
                    'Gleitzone: Gesamtbeitrag AG + AN
                    rvanlfd = myRound(gleitbrutto * RVAGprozent, 3)
                    rvanlfd = myRound(rvanlfd / 100, 2) * 2
                    rvaglfd = myRound((einmalbasis + einmalbrutto) * RVAGprozent, 3)
                    rvaglfd = myRound(rvaglfd / 100, 2)
                    If myRound(rvanlfd - rvaglfd, 2) < 0 Then
                        rvaglfd = rvanlfd
                        rvanlfd = 0
                    ElseIf BGRV = "1 Voller Beitrag" Then
                        rvanlfd = myRound(rvanlfd - rvaglfd, 2) 'Gesamtbeitrag abzüglich AG-Anteil
                    Else
                        rvanlfd = 0
                    End If

                    'Gleitzonenanteil laufender Bezug
                    rvgleitan = myRound(gleitumlage * agsatz, 3)
                    rvgleitan = myRound(rvgleitan / 100, 2) * 2
                    rvgleitag = myRound(einmalbasis * agsatz, 3)
                    rvgleitag = myRound(rvgleitag / 100, 2)
                    If myRound(rvgleitan - rvgleitag, 2) < 0 Then
                        rvgleitag = rvgleitan
                        rvgleitan = 0
                    ElseIf BGRV = "1 Voller Beitrag" Then
                        rvgleitan = myRound(rvgleitan - rvgleitag, 2)
                    Else
                        rvgleitan = 0
                    End If

                End If

            Case "5 Pausch.Beitrag"

                rvanlfd = 0
                rvaglfd = myRound(einmalbasis * agsatz, 3)
                rvaglfd = myRound(rvaglfd / 100, 2)
                rvagein = myRound(bemessungrv * agsatz, 3)
                rvagein = myRound(rvagein / 100, 2)

                'Pauschsteuer Minijob
                If stkl = 0 Then
                    pauschsteuer = myRound((einmalbasis + bemessungrv) * pauschsatz, 3)
                    pauschsteuer = myRound(pauschsteuer / 100, 2)
                    If Form1.Test1DataSet.Personalstamm(index).Pausteuer Then
                        pauAN = Math.Floor((einmalbasis + bemessungrv) * pauschsatz)
                        pauAN = myRound(pauAN / 100, 2)
                        pauANein = Math.Floor(bemessungrv * pauschsatz)
                        pauANein = myRound(pauANein / 100, 2)
                    Else
                        pauAG = Math.Floor((einmalbasis + bemessungrv) * pauschsatz)
                        pauAG = myRound(pauAG / 100, 2)
                        pauAGein = Math.Floor(bemessungrv * pauschsatz)
                        pauAGein = myRound(pauAGein / 100, 2)
                    End If
                End If

                If einmalbasis + bemessungrv > minijobberechnung Then
                    Form1.Label38.Text = "Hinweis" & vbCrLf & Minijobhinweis
                End If

        End Select

        'Insolvenzgeldumlage
        If gleitbrutto = 0 Then
            ' The insolvency levy is charged on capped current and one-off gross, or on the
            ' reduced gross in the transition zone, where it has no separate one-off part.
            insolfd = myRound(einmalbasis * insoproz, 3)
            insolfd = myRound(insolfd / 100, 2)
            insoein = myRound(bemessungrv * insoproz, 3)
            insoein = myRound(insoein / 100, 2)
        ElseIf gleitbrutto > 0 And Form1.Test1DataSet.Personalstamm(index).GleitzoneRV Then
            insolfd = myRound(einmalbasis * insoproz, 3)
            insolfd = myRound(insolfd / 100, 2)
            insoein = myRound(bemessungrv * insoproz, 3)
            insoein = myRound(insoein / 100, 2)
        Else
            insolfd = myRound(gleitbrutto * insoproz, 3)
            insolfd = myRound(insolfd / 100, 2)
        End If

        'Umlagen U1 und U2
        If gleitumlage = 0 Then
            ' U1 and U2 apply the record's percentages to current gross, or to gleitumlage in the
            ' transition zone; one-off pay never enters them.
            umlage1 = myRound(einmalbasis * umlage1proz, 3)
            umlage1 = myRound(umlage1 / 100, 2)
            umlage2 = myRound(einmalbasis * umlage2proz, 3)
            umlage2 = myRound(umlage2 / 100, 2)
        ElseIf gleitumlage > 0 And Form1.Test1DataSet.Personalstamm(index).GleitzoneRV Then
            umlage1 = myRound(einmalbasis * umlage1proz, 3)
            umlage1 = myRound(umlage1 / 100, 2)
            umlage2 = myRound(einmalbasis * umlage2proz, 3)
            umlage2 = myRound(umlage2 / 100, 2)
        Else
            umlage1 = myRound(gleitumlage * umlage1proz, 3)
            umlage1 = myRound(umlage1 / 100, 2)
            umlage2 = myRound(gleitumlage * umlage2proz, 3)
            umlage2 = myRound(umlage2 / 100, 2)
        End If

        'Ausgabe rv
        RVANAnteil = rvanlfd + rvanein
        RVANAnteilLfd = rvanlfd
        RVANAnteilEin = rvanein

        RVAGAnteil = rvaglfd + rvagein
        RVAGAnteilLfd = rvaglfd
        RVAGAnteilEin = rvagein

        'Leistenausgabe
        RVGleitbrutto = gleitbrutto
        RVGleitLfd = gleitumlage
        RVGleitEin = gleitbrutto - gleitumlage

        pauSteuerAN = pauAN
        ' The current-pay flat tax is the total minus the one-off part.
        pauSteuerANLfd = pauAN - pauANein
        pauSteuerANEin = pauANein

        pauSteuerAG = pauAG
        pauSteuerAGLfd = pauAG - pauAGein
        pauSteuerAGEin = pauAGein

        'Informationen für das Ausgabesheet
        If Form1.Test1DataSet.Personalstamm(index).Minijob And BGRV = "1 Voller Beitrag" Then
            ' For minijobs with full RV, the rates show 15 on the employer side and the remainder
            ' on the employee side.
            RVAGproz = pauschRV
            RVANproz = ansatz + agsatz - pauschRV
        Else
            RVAGproz = agsatz
            RVANproz = ansatz
        End If

        Insolproz = insoproz
        InsolGesamt = insolfd + insoein
        InsolLfd = insolfd
        InsolEinmal = insoein
        Uml1proz = umlage1proz
        Uml2proz = umlage2proz
        Uml1Gesamt = umlage1
        Uml2Gesamt = umlage2

        If gleitbrutto > 0 Then
            RVANAnteilLfd = rvgleitan
            RVAGAnteilLfd = rvgleitag
            RVANAnteilEin = rvanlfd - rvgleitan
            RVAGAnteilEin = rvaglfd - rvgleitag
        End If

        If BGRV <> "0 Kein Beitrag" Then
            RVBruttoGes = einmalbasis + bemessungrv
            RVBruttoLfd = einmalbasis
            RVBruttoEin = bemessungrv
        Else
            RVBruttoGes = 0
            RVBruttoLfd = 0
            RVBruttoEin = 0
        End If
    End Sub

    ''' <summary>
    ''' Same scheme as Rv without the minijob and levy cases: group 1 splits the rate, group 2
    ''' charges the employer only, and no contribution zeroes everything.
    ''' </summary>
    Private Sub AV(ByVal BBGAVant As Double, ByVal steuerbrutto As Double, ByVal gleitbrutto As Double, ByVal einmalbrutto As Double, ByVal bisherbrutto As Double, ByVal BBGAVantEinmal As Double, ByVal gleitumlage As Double)
        Dim AVAGprozent, AVANprozent, avaglfd, avanlfd, avagein, avanein, avgleitag, avgleitan As Double
        Dim BGAV As String = Form1.Test1DataSet.Personalstamm(index).BgruppeAV
        Dim einmalbasis, bemessungav, bemesnungsgrenze, AVprozentHalb, agsatz, ansatz As Double
        Dim jahr As Integer

        jahr = Form1.AbrechnungDateTimePicker.Value.Year

        einmalbasis = steuerbrutto
        If einmalbasis > BBGAVant Then einmalbasis = BBGAVant

        'Bemessungsgrenze für Einmalbezüge
        bemesnungsgrenze = BBGAVantEinmal - einmalbasis - bisherbrutto
        If bemesnungsgrenze <= 0 Then
            bemessungav = 0
        ElseIf bemesnungsgrenze < einmalbrutto Then
            bemessungav = bemesnungsgrenze
        Else
            bemessungav = einmalbrutto
        End If

        Select Case jahr

            Case 2010

                AVANprozent = 1.4
                AVAGprozent = 1.4
                AVprozentHalb = 1.4

            Case 2011, 2012, 2013, 2014

                AVANprozent = 1.5
                AVAGprozent = 1.5
                AVprozentHalb = 1.5

        End Select

        'Beitragssätze nach Beitragsgruppe
        Select Case BGAV

            Case "0 Kein Beitrag"
                agsatz = 0
                ansatz = 0

            Case "1 Voller Beitrag"
                agsatz = AVAGprozent
                ansatz = AVANprozent

            Case "2 Halber Beitrag"
                agsatz = AVprozentHalb
                ansatz = 0

        End Select

        Select Case BGAV
            Case "0 Kein Beitrag"
                avanlfd = 0
                avaglfd = 0
                gleitbrutto = 0
                gleitumlage = 0

            Case "1 Voller Beitrag", "2 Halber Beitrag"
                If gleitbrutto = 0 Then

                    avanlfd = myRound(einmalbasis * ansatz, 3)
                    avanlfd = myRound(avanlfd / 100, 2)
                    avanein = myRound(bemessungav * ansatz, 3)
                    avanein = myRound(avanein / 100, 2)
                    avaglfd = myRound(einmalbasis * agsatz, 3)
                    avaglfd = myRound(avaglfd / 100, 2)
                    avagein = myRound(bemessungav * agsatz, 3)
                    avagein = myRound(avagein / 100, 2)

                Else
                    'Gleitzone: Gesamtbeitrag AG + AN
                    avanlfd = myRound(gleitbrutto * agsatz, 3)
                    avanlfd = myRound(avanlfd / 100, 2) * 2
                    avaglfd = myRound((einmalbasis + einmalbrutto) * agsatz, 3)
                    avaglfd = myRound(avaglfd / 100, 2)
                    If myRound(avanlfd - avaglfd, 2) < 0 Then
                        avaglfd = avanlfd
                        avanlfd = 0
                    ElseIf BGAV = "1 Voller Beitrag" Then
                        avanlfd = myRound(avanlfd - avaglfd, 2) 'Gesamtbeitrag abzüglich AG-Anteil
                    Else
                        avanlfd = 0
                    End If

                    'Gleitzonenanteil laufender Bezug
                    avgleitan = myRound(gleitumlage * agsatz, 3)
                    avgleitan = myRound(avgleitan / 100, 2) * 2
                    avgleitag = myRound(einmalbasis * agsatz, 3)
                    avgleitag = myRound(avgleitag / 100, 2)
                    If myRound(avgleitan - avgleitag, 2) < 0 Then
                        avgleitag = avgleitan
                        avgleitan = 0
                    ElseIf BGAV = "1 Voller Beitrag" Then
                        avgleitan = myRound(avgleitan - avgleitag, 2)
                    Else
                        avgleitan = 0
                    End If

                End If
        End Select

        'Ausgabe av
        AVANAnteil = avanlfd + avanein
        AVANAnteilLfd = avanlfd
        AVANAnteilEin = avanein

        AVAGAnteil = avaglfd + avagein
        AVAGAnteilLfd = avaglfd
        AVAGAnteilEin = avagein

        'Leistenausgabe
        AVGleitbrutto = gleitbrutto
        AVGleitLfd = gleitumlage
        AVGleitEin = gleitbrutto - gleitumlage

        'Informationen für das Ausgabesheet
        AVAGproz = agsatz
        AVANproz = ansatz

        If gleitbrutto > 0 Then
            AVANAnteilLfd = avgleitan
            AVAGAnteilLfd = avgleitag
            AVANAnteilEin = avanlfd - avgleitan
            AVAGAnteilEin = avaglfd - avgleitag
        End If

        If BGAV <> "0 Kein Beitrag" Then
            AVBruttoGes = einmalbasis + bemessungav
            AVBruttoLfd = einmalbasis
            AVBruttoEin = bemessungav
        Else
            AVBruttoGes = 0
            AVBruttoLfd = 0
            AVBruttoEin = 0
        End If

    End Sub

    ''' <summary>
    ''' Computes the PV shares like Kv, with three additions. In Sachsen part of the employer rate
    ''' moves to the employee, the surcharge zuschlagsatz is borne by the employee alone, and
    ''' members voluntarily insured in KV are charged on the monthly ceiling. gleitsatz is the
    ''' non-Sachsen employee rate used for the transition-zone total.
    ''' </summary>
    Private Sub PV(ByVal BBGPVant As Double, ByVal steuerbrutto As Double, ByVal vbbrutto As Double, ByVal gleitbrutto As Double, ByVal Sachsen As Boolean, ByVal Zuschlag As Boolean, ByVal einmalbrutto As Double, ByVal bisherbrutto As Double, ByVal BBGPVantEinmal As Double, ByVal gleitumlage As Double)
        Dim agzuschuss, freiwillig As Double
        Dim jahr As Integer
        Dim BGKV As String
        Dim zuschussmax, privpv, PVAGprozent, PVANprozent, pvaglfd, zuschusshoechst, pvanlfd, pvanvers, pvagein, pvanein, pvgleitag, pvgleitan As Double
        Dim BGPV As String
        Dim einmalbasis, bemessungpv, lfdbasis, PVANVB, bemesnungsgrenze, gleitsatz, PVAGprozentHalb, PVANprozentHalb, agsatz, ansatz As Double
        Dim PVAGprozentSachsen, PVANprozentSachsen, PVAGprozentHalbSachsen, PVANprozentHalbSachsen, zuschlagsatz, zuschlagbetrag As Double

        jahr = Form1.AbrechnungDateTimePicker.Value.Year
        BGKV = Form1.Test1DataSet.Personalstamm(index).BgruppeKV
        BGPV = Form1.Test1DataSet.Personalstamm(index).BgruppePV
        privpv = Form1.Test1DataSet.Personalstamm(index).PrivatePV

        einmalbasis = steuerbrutto
        PVANVB = vbbrutto
        lfdbasis = steuerbrutto

        If einmalbasis > BBGPVant Then einmalbasis = BBGPVant
        If PVANVB > BBGPVant Then PVANVB = BBGPVant

        'Bemessungsgrenze für Einmalbezüge
        bemesnungsgrenze = BBGPVantEinmal - einmalbasis - bisherbrutto
        If bemesnungsgrenze <= 0 Then
            bemessungpv = 0
        ElseIf bemesnungsgrenze < einmalbrutto Then
            bemessungpv = bemesnungsgrenze
        Else
            bemessungpv = einmalbrutto
        End If

        Select Case jahr

            Case 2010, 2011, 2012

                PVANprozent = 0.975
                PVAGprozent = 0.975
                PVANprozentSachsen = 1.475
                PVAGprozentSachsen = 0.475
                PVANprozentHalb = 0.4875
                PVAGprozentHalb = 0.4875
                PVANprozentHalbSachsen = 0.7375
                PVAGprozentHalbSachsen = 0.2375
                zuschlagsatz = 0.25

            Case 2013, 2014

                PVANprozent = 1.025
                PVAGprozent = 1.025
                PVANprozentSachsen = 1.525
                PVAGprozentSachsen = 0.525
                PVANprozentHalb = 0.5125
                PVAGprozentHalb = 0.5125
                PVANprozentHalbSachsen = 0.7625
                PVAGprozentHalbSachsen = 0.2625
                zuschlagsatz = 0.25

        End Select

        'Beitragssätze nach Beitragsgruppe
        Select Case BGPV

            Case "0 Kein Beitrag"

                ' Rates are set for group 0 as well, because the employer subsidy below uses them.
                If Sachsen = True Then
                    agsatz = PVAGprozentSachsen
                    ansatz = PVANprozentSachsen
                Else
                    agsatz = PVAGprozent
                    ansatz = PVANprozent
                End If

            Case "1 Voller Beitrag"
                If Sachsen = True Then
                    agsatz = PVAGprozentSachsen
                    ansatz = PVANprozentSachsen
                    gleitsatz = PVANprozent
                Else
                    agsatz = PVAGprozent
                    ansatz = PVANprozent
                    gleitsatz = PVANprozent
                End If

            Case "2 Halber Beitrag"
                If Sachsen = True Then
                    agsatz = PVAGprozentHalbSachsen
                    ansatz = PVANprozentHalbSachsen
                    gleitsatz = PVANprozentHalb
                Else
                    agsatz = PVAGprozentHalb
                    ansatz = PVANprozentHalb
                    gleitsatz = PVANprozentHalb
                End If

        End Select

        'Kenner Zuschlagberechnung für Kinderlose
        If Zuschlag = False Then
            zuschlagsatz = 0
        End If

        Select Case BGPV

            Case "0 Kein Beitrag"

                ' Minijob and transition-zone employees without PV pay nothing. Otherwise the
                ' employer subsidy is capped as in Kv, using the Sachsen employer rate when that
                ' flag is set.
                If Form1.Test1DataSet.Personalstamm(index).Minijob Or Form1.Test1DataSet.Personalstamm(index).Gleitzone Then

                    pvanlfd = 0
                    pvaglfd = 0
                    gleitbrutto = 0
                    gleitumlage = 0
                    agsatz = 0
                    ansatz = 0
                    zuschlagsatz = 0

                ElseIf Form1.Test1DataSet.Personalstamm(index).AGZuschuss And Not Sachsen Then
                    'höchstens Zuschuss aus der anteiligen Beitragsbemessungsgrenze
                    zuschussmax = myRound(BBGPVant * agsatz, 3)
                    zuschussmax = myRound(zuschussmax / 100, 2)
                    'höchstens die Hälfte des privaten Beitrags
                    zuschusshoechst = myRound(privpv / 2, 2)
                    pvaglfd = myRound(lfdbasis * PVAGprozent, 3)
                    pvaglfd = myRound(pvaglfd / 100, 2)

                    If pvaglfd > zuschusshoechst Then
                        pvaglfd = zuschusshoechst
                    End If
                    If pvaglfd > zuschussmax Then
                        pvaglfd = zuschussmax
                    End If

                    agzuschuss = pvaglfd
                    pvanlfd = 0

                ElseIf Form1.Test1DataSet.Personalstamm(index).AGZuschuss And Sachsen Then
                    zuschussmax = myRound(BBGPVant * PVAGprozentSachsen, 3)
                    zuschussmax = myRound(zuschussmax / 100, 2)
                    zuschusshoechst = myRound(privpv / 2, 2)
                    pvaglfd = myRound(lfdbasis * PVAGprozentSachsen, 3)
                    pvaglfd = myRound(pvaglfd / 100, 2)

                    If pvaglfd > zuschusshoechst Then
                        pvaglfd = zuschusshoechst
                    End If
                    If pvaglfd > zuschussmax Then
                        pvaglfd = zuschussmax
                    End If

                    agzuschuss = pvaglfd
                    pvanlfd = 0

                Else
                    pvanlfd = 0
                End If

            Case "1 Voller Beitrag", "2 Halber Beitrag"

                If BGKV <> "9 Freiw. Vers." Then

                    If gleitbrutto = 0 Then
                        ' Example 2013, 3000, not Sachsen, childless: employee 3000 × (1.025 +
                        ' 0.25) = 38.25 and employer 30.75. In Sachsen the employee pays 1.775%,
                        ' so 53.25, and the employer 0.525%, so 15.75.
                        pvanlfd = myRound(einmalbasis * (ansatz + zuschlagsatz), 3)
                        pvanlfd = myRound(pvanlfd / 100, 2)
                        pvanein = myRound(bemessungpv * (ansatz + zuschlagsatz), 3)
                        pvanein = myRound(pvanein / 100, 2)
                        pvaglfd = myRound(einmalbasis * agsatz, 3)
                        pvaglfd = myRound(pvaglfd / 100, 2)
                        pvagein = myRound(bemessungpv * agsatz, 3)
                        pvagein = myRound(pvagein / 100, 2)

                    Else
                        'Gleitzone: Gesamtbeitrag AG + AN zuzüglich Zuschlag
                        zuschlagbetrag = myRound(gleitbrutto * zuschlagsatz, 3)
                        ' In the transition zone the surcharge on the reduced gross is added to
                        ' the employee share on top of the split, and it stays with the employee
                        ' even when the employer carries the whole base contribution.
                        zuschlagbetrag = myRound(zuschlagbetrag / 100, 2)

                        pvanlfd = myRound(gleitbrutto * gleitsatz, 3)
                        pvanlfd = myRound(pvanlfd / 100, 2) * 2
                        pvaglfd = myRound((einmalbasis + einmalbrutto) * agsatz, 3)
                        pvaglfd = myRound(pvaglfd / 100, 2)

                        If myRound(pvanlfd - pvaglfd, 2) < 0 Then
                            pvaglfd = pvanlfd
                            pvanlfd = zuschlagbetrag
                        Else
                            pvanlfd = myRound(pvanlfd + zuschlagbetrag - pvaglfd, 2)
                        End If

                        'Gleitzonenanteil laufender Bezug
                        zuschlagbetrag = myRound(gleitumlage * zuschlagsatz, 3)
                        zuschlagbetrag = myRound(zuschlagbetrag / 100, 2)

                        pvgleitan = myRound(gleitumlage * gleitsatz, 3)
                        pvgleitan = myRound(pvgleitan / 100, 2) * 2
                        pvgleitag = myRound(einmalbasis * agsatz, 3)
                        pvgleitag = myRound(pvgleitag / 100, 2)

                        If myRound(pvgleitan - pvgleitag, 2) < 0 Then
                            pvgleitag = pvgleitan
                            pvgleitan = zuschlagbetrag
                        Else
                            pvgleitan = myRound(pvgleitan + zuschlagbetrag - pvgleitag, 2)
                        End If
                    End If

                Else
                    'freiwillig Versicherte: Gesamtbeitrag und AG-Zuschuss aus der Beitragsbemessungsgrenze
                    freiwillig = myRound(BBGPVant * (ansatz + agsatz + zuschlagsatz), 3)
                    ' Members voluntarily insured in KV pay the full premium including the
                    ' surcharge on the monthly ceiling; the employer subsidy is the employer rate
                    ' on that ceiling.
                    freiwillig = myRound(freiwillig / 100, 2)
                    pvaglfd = myRound(BBGPVant * agsatz, 3)
                    pvaglfd = myRound(pvaglfd / 100, 2)
                    agzuschuss = pvaglfd
                End If
        End Select

        'Beitrag aus Versorgungsbezug
        If vbbrutto > 0 Then
            Select Case BGPV
                Case "1 Voller Beitrag"
                    ' Pension contributions in group 1 carry both rates plus the surcharge, on the
                    ' pension capped at the monthly ceiling.
                    pvanvers = myRound(PVANVB * (ansatz + agsatz + zuschlagsatz), 3)
                    pvanvers = myRound(pvanvers / 100, 2)
                Case Else
                    PVANVB = 0
            End Select
        End If

        'Ausgabe pv
        PVANAnteil = pvanlfd + pvanein + pvanvers
        PVANAnteilLfd = pvanlfd + pvanvers
        PVANAnteilEin = pvanein

        PVAGAnteil = pvaglfd + pvagein
        PVAGAnteilLfd = pvaglfd
        PVAGAnteilEin = pvagein

        'Leistenausgabe
        PVGleitbrutto = gleitbrutto
        PVGleitLfd = gleitumlage
        PVGleitEin = gleitbrutto - gleitumlage

        'Informationen für das Ausgabesheet
        If vbbrutto > 0 And BGPV = "1 Voller Beitrag" And steuerbrutto = 0 Then
            PVAGproz = 0
            PVANproz = ansatz + agsatz + zuschlagsatz
        Else
            PVAGproz = agsatz
            PVANproz = ansatz + zuschlagsatz
        End If

        PVAGZuschuss = agzuschuss 'für Anzeige
        PVFreiwillig = freiwillig 'für Anzeige

        If gleitbrutto > 0 Then
            PVANAnteilLfd = pvgleitan
            PVAGAnteilLfd = pvgleitag
            PVANAnteilEin = pvanlfd - pvgleitan
            PVAGAnteilEin = pvaglfd - pvgleitag
        End If

        ' No PV gross is reported for group 0 or for members voluntarily insured in KV.
        If BGPV <> "0 Kein Beitrag" And BGKV <> "9 Freiw. Vers." Then
            PVBruttoGes = einmalbasis + bemessungpv + PVANVB
            PVBruttoLfd = einmalbasis + PVANVB
            PVBruttoEin = bemessungpv
        Else
            PVBruttoGes = 0
            PVBruttoLfd = 0
            PVBruttoEin = 0
        End If

    End Sub

End Class
