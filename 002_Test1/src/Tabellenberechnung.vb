''' <summary>
''' Builds a wage tax table in FormTabelle.DataGridView1. For every wage band from the entered start
''' to the entered end amount, and for every ticked tax class, it computes the period wage tax,
''' solidarity surcharge and church tax, both without children and for each ticked child allowance.
''' The routines take no parameters and read and write the shared class fields, so the call order is
''' fixed: paptab2012 sets the band with upanteil2, then berech runs mztabfb, mlstjahr (upevp, which
''' calls mvsp, then upmlst and a tariff routine) and msolz. The band's upper bound is annualized
''' and taxed on the yearly tariff, and upanteil turns each result back into a pay-period amount,
''' working in cents. Each tax class adds one grid row per band, and only the first row of a band
''' shows the band bounds and is highlighted.
''' </summary>
Public Class Tabellenberechnung
    ' datag uebergabewerte an tab2 schon konvertiert
    '*************************************************'
    Dim jahr As Integer, krv As Integer, lzz As Integer, pvs As Integer, pkv As Integer, zre4 As Double, zre4bis As Double, schritt As Double, zre4o As Double, zre4vp As Double, stkl As Integer, zkf As Double, lzalug As Double, lzalog As Double, kztab As Integer, kfb As Double, ztabfb As Double, vsp As Double, vsp1 As Double, vsp2 As Double, bvsp As Double, zve As Double, x As Double, st As Double, zx As Double
    ''' <summary>
    ''' These fields are the only channel between the routines: each routine leaves its result in a
    ''' field that a later one reads, and values persist between calls of paptab2012 on the same
    ''' instance. The suffixed solzlzz and kistlzz fields hold the results for the child allowances
    ''' that msolz matches (05 for 0.5 up to 40 for 4).
    ''' </summary>
    Dim anteil1 As Double, jw As Double, tagz As Double, jbmg As Double, lstbzu As Double, solzlzz As Double, solzlzz05 As Double, solzlzz10 As Double, solzlzz15 As Double, solzlzz20 As Double, solzlzz25 As Double, solzlzz30 As Double, solzlzz35 As Double, solzlzz40 As Double, kistlzz As Double, kistlzz05 As Double, kistlzz10 As Double, kistlzz15 As Double, kistlzz20 As Double, kistlzz25 As Double, kistlzz30 As Double, kistlzz35 As Double, kistlzz40 As Double, kistproz As Double

    ''' <summary>
    ''' Reads every setting from FormTabelle, clears the grid and fills it band by band. Both a step
    ''' of zero or less and non-numeric text (Double.Parse throws) end the run with the grid already
    ''' cleared.
    ''' </summary>
    Public Sub paptab2012()

        ' jahr selects the rate tables in every routine below; a null SelectedItem makes ToString
        ' throw.
        jahr = Integer.Parse(FormTabelle.ComboBox1.SelectedItem.ToString)

        ' With no item selected (index -1), krv keeps the value from the previous run, which is 0
        ' on the first run.
        Select Case FormTabelle.ComboBox3.SelectedIndex
            Case 0
                krv = 0
            Case 1
                krv = 1
            Case 2
                krv = 2
        End Select

        ' Maps the list position to the period code read by upanteil2 and upanteil: 1 yearly, 2
        ' monthly, 3 weekly, 4 daily (factors 1, 12, 360/7, 360). With no selection lzz keeps its
        ' old value, 0 on first use, which matches no case in either routine.
        Select Case FormTabelle.ComboBox2.SelectedIndex
            Case 0
                lzz = 4
            Case 1
                lzz = 3
            Case 2
                lzz = 2
            Case 3
                lzz = 1
        End Select

        If (FormTabelle.CheckBox15.Checked) Then
            pvs = 1
        Else
            pvs = 0
        End If

        If FormTabelle.CheckBox16.Checked Then
            pkv = 1
        Else
            pkv = 0
        End If

        ' kistproz is the church tax rate in percent used by msolz; with no selection it keeps its
        ' previous value.
        Select Case FormTabelle.ComboBox4.SelectedIndex
            Case 0
                kistproz = 8
            Case 1
                kistproz = 9
        End Select


        ' rzaehler starts at 0 on each call, so clearing the grid here keeps row indexes in step
        ' with it.
        FormTabelle.DataGridView1.Rows.Clear()

        Dim listeSteuerklassen As List(Of Integer) = New List(Of Integer)()
        Dim listeZkf As List(Of Double)

        'Steuerklasse
        If FormTabelle.CheckBox1.Checked Then
            listeSteuerklassen.Add(1)
        End If
        If FormTabelle.CheckBox2.Checked Then
            listeSteuerklassen.Add(2)
        End If
        If FormTabelle.CheckBox9.Checked Then
            listeSteuerklassen.Add(3)
        End If
        If FormTabelle.CheckBox10.Checked Then
            listeSteuerklassen.Add(4)
        End If
        If FormTabelle.CheckBox11.Checked Then
            listeSteuerklassen.Add(5)
        End If
        If FormTabelle.CheckBox12.Checked Then
            listeSteuerklassen.Add(6)
        End If

        'Kinderfreibeträge
        listeZkf = New List(Of Double)()
        ' Zero children is always computed first, because berech fills the no-child values
        ' (lstbzu, solzlzz, kistlzz) only on the zkf = 0 pass.
        listeZkf.Add(0)
        If FormTabelle.CheckBox3.Checked Then
            listeZkf.Add(0.5)
        End If
        If FormTabelle.CheckBox4.Checked Then
            listeZkf.Add(1)
        End If
        If FormTabelle.CheckBox5.Checked Then
            listeZkf.Add(1.5)
        End If
        If FormTabelle.CheckBox6.Checked Then
            listeZkf.Add(2)
        End If
        If FormTabelle.CheckBox7.Checked Then
            listeZkf.Add(2.5)
        End If
        If FormTabelle.CheckBox8.Checked Then
            listeZkf.Add(3)
        End If
        If FormTabelle.CheckBox13.Checked Then
            listeZkf.Add(3.5)
        End If
        If FormTabelle.CheckBox14.Checked Then
            listeZkf.Add(4)
        End If


        ' Start, end and step are per-pay-period amounts, the same unit as the band bounds shown
        ' in the grid.
        zre4 = Double.Parse(FormTabelle.TextBox1.Text)
        zre4bis = Double.Parse(FormTabelle.TextBox2.Text)
        schritt = Double.Parse(FormTabelle.TextBox3.Text)
        If schritt <= 0 Then Exit Sub

        ' Child columns start at zero for the whole table and are not cleared between classes. A
        ' column keeps its last value until msolz or the class 5/6 reset below overwrites it.
        solzlzz05 = 0
        solzlzz20 = 0
        solzlzz35 = 0
        solzlzz10 = 0
        solzlzz25 = 0
        solzlzz40 = 0
        solzlzz15 = 0
        solzlzz30 = 0
        kistlzz05 = 0
        kistlzz20 = 0
        kistlzz35 = 0
        kistlzz10 = 0
        kistlzz25 = 0
        kistlzz40 = 0
        kistlzz15 = 0
        kistlzz30 = 0


        Dim lzalugstring, lzalogstring As String
        Dim rzaehler As Integer
        Dim tab As Boolean
        ' The last band may start up to one step above zre4bis.
        While zre4 <= zre4bis + schritt

            ' upanteil2 rounds lzalug down to a multiple of schritt and leaves zre4 untouched.
            lzalug = zre4
            tab = True
            upanteil2()

            For Each i As Integer In listeSteuerklassen

                stkl = i

                For Each j As Double In listeZkf

                    zkf = j

                    berech()


                    ' For tax class 2, the no-child surcharge and church tax are set to zero after
                    ' the zero-allowance pass.
                    If stkl = 2 And j = 0 Then
                        solzlzz = 0
                        kistlzz = 0
                    End If
                    ' And binds tighter than Or, so this holds on every class 5 pass and on class
                    ' 6 passes with an allowance. As a result, rows for classes 5 and 6 show zero
                    ' in every child column.
                    If stkl = 5 Or stkl = 6 And j > 0 Then
                        ' hier da ja beim entsprechenden kinderfreibetrag der soli null sein soll
                        solzlzz05 = 0
                        solzlzz20 = 0
                        solzlzz35 = 0
                        solzlzz10 = 0
                        solzlzz25 = 0
                        solzlzz40 = 0
                        solzlzz15 = 0
                        solzlzz30 = 0
                        kistlzz05 = 0
                        kistlzz20 = 0
                        kistlzz35 = 0
                        kistlzz10 = 0
                        kistlzz25 = 0
                        kistlzz40 = 0
                        kistlzz15 = 0
                        kistlzz30 = 0
                    End If
                Next


                ' Only the first row of a band shows its bounds; the later classes in the same
                ' band get empty strings.
                If tab Then
                    lzalugstring = FormatNumber(lzalug, 2)
                    lzalogstring = FormatNumber(lzalog, 2)
                Else
                    lzalugstring = ""
                    lzalogstring = ""
                End If

                ' lstbzu, solzlzz and kistlzz were written only on the zkf = 0 pass, so these
                ' columns hold no-child values even though the loop ended on the last allowance.
                FormTabelle.DataGridView1.Rows.Add(lzalugstring, lzalogstring, stkl, lstbzu, solzlzz, kistlzz, solzlzz05, kistlzz05, solzlzz10, kistlzz10, solzlzz15, kistlzz15, solzlzz20, kistlzz20, solzlzz25, kistlzz25, solzlzz30, kistlzz30, solzlzz35, kistlzz35, solzlzz40, kistlzz40)
                rzaehler = rzaehler + 1
                If tab Then
                    ' rzaehler - 1 is the index of the row just added, since the grid was emptied
                    ' at the start and each Add appends one row.
                    FormTabelle.DataGridView1.Rows(rzaehler - 1).DefaultCellStyle.BackColor = Color.GreenYellow
                End If
                tab = False

            Next

            tab = True

            ' Bands are rebuilt from zre4 each time, so an unaligned start still gives aligned
            ' bands. With start 1234.56, step 50 and end 1300, the loop visits 1234.56, 1284.56
            ' and 1334.56 (still ≤ 1350), giving bands from 1200, 1250 and 1300, and stops at
            ' 1384.56.
            zre4 = zre4 + schritt


        End While


    End Sub

    ''' <summary>
    ''' Turns the current wage into band bounds and annualizes the upper bound, so each band is
    ''' taxed at its highest wage.
    ''' </summary>
    Private Sub upanteil2()
        'Anteil für BEmessungslohn

        Select Case lzz
            Case 4
                ' Example, monthly, step 50, wage 1234.56: lzalug = 24 × 50 = 1200, lzalog =
                ' 1249.99 and zre4o = 1249.99 × 12 = 14999.88.
                lzalug = Math.Floor(lzalug / schritt) * schritt
                lzalog = lzalug + schritt - 0.01
                zre4o = lzalog * 360
            Case 3
                lzalug = Math.Floor(lzalug / schritt) * schritt
                lzalog = lzalug + schritt - 0.01
                zre4o = lzalog * 360 / 7
            Case 2
                lzalug = Math.Floor(lzalug / schritt) * schritt
                lzalog = lzalug + schritt - 0.01
                zre4o = lzalog * 12
            Case 1
                lzalug = Math.Floor(lzalug / schritt) * schritt
                lzalog = lzalug + schritt - 0.01
                zre4o = lzalog
        End Select

    End Sub

    ''' <summary>
    ''' Runs the whole calculation for one class and allowance: the table allowances, the annual tax
    ''' on zve, the period wage tax, then the base for the surcharge and church tax.
    ''' </summary>
    Private Sub berech()

        ' mztabfb must run first, because it sets kztab, kfb and ztabfb, which mlstjahr and upmlst
        ' read.
        mztabfb()
        'bei ende kfb wieder im dim hochzaehlen kann ja innerhalb einer schleife oder ähnliches verwendet werden

        mlstjahr()
        Dim wst As Double
        ' st is the annual tax in whole euros; jw carries it in cents, because upanteil divides by
        ' 100 after rounding down.
        wst = st
        jw = wst * 100

        upanteil()
        ' The wage tax column is taken only without children. With an allowance, zve is lowered by
        ' kfb and the tariff runs again, so st changes only the surcharge and church tax base.
        ' Example: class 1 with zkf 1 in 2012 takes zve from 11457.88 down to 4449.88, which is
        ' below 8005, so uptab10 gives st = 0.
        If zkf = 0 Then
            lstbzu = anteil1
        Else
            zve = zve - kfb
            upmlst()
        End If


        ' bvsp and tagz arrive from upevp/mvsp as annual cents and are replaced by their
        ' pay-period share in euros.
        jw = bvsp
        upanteil()
        bvsp = anteil1
        jw = tagz
        upanteil()
        tagz = anteil1

        ' jbmg is the yearly base for msolz; after an allowance pass it is the tax after kfb.
        jbmg = st

        msolz()

    End Sub

    ''' <summary>
    ''' Sets the table allowances for the current class: ztabfb (subtracted from the annual wage in
    ''' mlstjahr), kfb (subtracted in berech when a child allowance is set) and kztab (divisor in
    ''' upmlst, multiplier in the tariff routines).
    ''' </summary>
    Private Sub mztabfb()
        kztab = 1
        Dim ztab, entlastung, zfreib, ew As Double
        ' Years before 2010 match no case and leave ew at 0.
        Dim jahr5 As Integer = jahr

        Select Case jahr5
            Case 2010, 2011
                ew = 920
            Case Is >= 2012
                ew = 1000
        End Select

        ' Class 4 gets half the child amount of classes 1 to 3, class 5 gets no child amount, and
        ' class 6 (Case Else) gets no allowance at all.
        Select Case stkl
            Case 1
                zfreib = 36
                kfb = zkf * 7008
                ztab = ew
            Case 2
                entlastung = 1308
                zfreib = 36
                kfb = zkf * 7008
                ztab = ew
            Case 3
                ' kztab 2 makes upmlst halve zve and the tariff routines double their result; it
                ' also doubles the surcharge limit in msolz.
                kztab = 2
                zfreib = 36
                kfb = zkf * 7008
                ztab = ew
            Case 4
                zfreib = 36
                kfb = zkf * 3504
                ztab = ew
            Case 5
                zfreib = 36
                kfb = 0
                ztab = ew
            Case Else
                zfreib = 0
                kfb = 0
                ztab = 0
        End Select
        ' entlastung is set only for class 2, so the other classes add 0. For 2012, class 2 gives
        ' 1308 + 1000 + 36 = 2344, classes 1, 3, 4 and 5 give 1036, and class 6 gives 0.
        ztabfb = entlastung + ztab + zfreib
    End Sub

    ''' <summary>
    ''' upevp must run first because it sets vsp. zve is the annual taxable amount before child
    ''' allowances, and upmlst then sets st from it.
    ''' </summary>
    Private Sub mlstjahr()
        upevp()
        'Mathematische Formel für die Ermittlung der ESt (§32a EStG)

        zve = zre4o - ztabfb - vsp

        upmlst()

    End Sub

    ''' <summary>
    ''' Computes the annual provision allowance vsp as the larger of two results: vspn, built here
    ''' from the pension part vsp1 and the 12% part vsp2, and the social insurance value from mvsp.
    ''' </summary>
    Private Sub upevp()
        'Von dem Arbeitslohn, der nach Anwendung der Freibeträge/Hinzurechnungs- beträge verbleibt und auf den Lohnzahlungszeitraum entfällt, sind die Vorsorgepauschalen wie folgt abzuziehen:  
        zre4vp = zre4o

        Dim bgrv, bgrv1, rv, vsp1fak, prkv As Double

        ' Years outside 2010 to 2014 leave all four values at 0, so vsp1 is 0. With krv 0 or 1,
        ' zre4vp is then also capped to 0, which makes vsp2 0 as well.
        Select Case jahr
            Case 2010
                bgrv = 55800
                bgrv1 = 66000
                vsp1fak = 0.4
                prkv = 0.0995
            Case 2011
                bgrv = 57600
                bgrv1 = 66000
                vsp1fak = 0.44
                prkv = 0.0995
            Case 2012
                bgrv = 57600
                bgrv1 = 67200
                vsp1fak = 0.48
                prkv = 0.098
            Case 2013
                bgrv = 58800
                bgrv1 = 69600
                vsp1fak = 0.52
                prkv = 0.0945
            Case 2014
                bgrv = 60000
                bgrv1 = 71400
                vsp1fak = 0.56
                prkv = 0.0945
        End Select

        ' krv 0 caps at bgrv1 and krv 1 at the lower bgrv. Any other value sets vsp1 to 0 and
        ' leaves zre4vp uncapped.
        If krv = 0 Then
            If zre4vp > bgrv1 Then zre4vp = bgrv1
            vsp1 = vsp1fak * zre4vp * prkv
        ElseIf krv = 1 Then
            If zre4vp > bgrv Then zre4vp = bgrv
            vsp1 = vsp1fak * zre4vp * prkv
        Else
            vsp1 = 0
        End If

        ' vsp2 is taken from zre4vp after the krv cap.
        vsp2 = 0.12 * zre4vp

        Dim vsphg As Double
        If stkl = 3 Then
            vsphg = 3000
        Else
            vsphg = 1900
        End If
        ' The cap is 3000 for class 3 and 1900 for every other class.
        If vsp2 > vsphg Then vsp2 = vsphg
        ' When pkv is 1, mvsp runs afterwards and sets bvsp to 0, so this value does not last.
        If pkv = 1 Then
            bvsp = Math.Floor(vsp2 * 100)
        End If

        Dim vspn As Double
        ' Example, 2012, krv 0, zre4o 14999.88: vsp1 = 0.48 × 14999.88 × 0.098 ≈ 705.59, vsp2 =
        ' 1799.99, so vspn = 2506.
        vspn = Math.Ceiling(vsp1 + vsp2)

        mvsp()
        ' For that band with pkv and pvs at 0, mvsp gives 2037, so vsp = 2506. Class 1 then gets
        ' zve = 14999.88 − 1036 − 2506 = 11457.88.
        If vspn > vsp Then vsp = vspn


    End Sub

    ''' <summary>
    ''' Computes the social insurance based allowance into vsp, plus bvsp and tagz. It reads vsp1
    ''' and vsp2 from upevp and caps the field zre4vp in place at its own bgrv.
    ''' </summary>
    Private Sub mvsp()
        'Soziv

        'Basisfaktoren, Beitragsbemeesungsgrenzwert (oberer)
        Dim prv, prva, bgrv, pr, pra, pr0, pr0a, tagzs As Double

        Dim pz As Double

        ' All rates are locals, so the pvs swaps of pr0 and pr0a below do not carry into the next
        ' call. Years outside 2010 to 2014 leave every rate at 0.
        Select Case jahr
            Case 2010
                prv = 0.076
                prva = 0.067
                bgrv = 45000

                'ZUSATZBEITRAG PKV
                pz = 0.01475
                pr0 = 0.00975
                pr = 0.00475
                pr0a = 0.00975
            Case 2011
                prv = 0.079
                prva = 0.07
                bgrv = 44550

                'ZUSATZBEITRAG PKV
                pz = 0.01475
                pr0 = 0.00975
                pr = 0.00475
                pr0a = 0.00975
            Case 2012
                prv = 0.079
                prva = 0.07
                bgrv = 45900

                'ZUSATZBEITRAG PKV
                pz = 0.01475
                pr0 = 0.00975
                pr = 0.00475
                pr0a = 0.00975
            Case 2013
                prv = 0.079
                prva = 0.07
                bgrv = 47250

                'ZUSATZBEITRAG PKV
                pz = 0.01525
                pr0 = 0.01025
                pr = 0.00525
                pr0a = 0.01025
            Case 2014
                prv = 0.079
                prva = 0.07
                bgrv = 48600

                'ZUSATZBEITRAG PKV
                pz = 0.01525
                pr0 = 0.01025
                pr = 0.00525
                pr0a = 0.01025

        End Select

        'Ermittlung des zu berücksichtigenden Arbeitslohns:
        If zre4vp > bgrv Then zre4vp = bgrv

        'dann die Vorsorgepauschale zur Rentenversicherung (1. Schritt):
        'vsp1 = vsp1fak x zre4vp x prkv --> vsp1 = 0,4 x zre4vp x 8,95% (siehe §10c EStG)

        'Dann die Vorsorgepauschale zur Sozialversicherung allgemeine Berechnung (2. Schritt):
        'Bemessungsgrundlage x 20% (11,9% + 8,1% Beitragssatz AV/KV getrennt, siehe § 39b iVm. § 41 StVerfV)

        If pkv = 0 Then
            pra = prv
            If pvs = 1 Then
                pr0 = pz
            End If

            ' With pvs 1, the rate adds pz instead of pr0. Example, 2012, pvs 0: 14999.88 × (0.079
            ' + 0.00975) ≈ 1331.24.
            vsp = zre4vp * (pra + pr0)

            ' bvsp takes the smaller of vsp and vsp2, in cents rounded down; in the example,
            ' 1331.24 < 1799.99 gives 133123.
            If vsp2 > vsp Then
                bvsp = Math.Floor(vsp * 100)
            Else
                bvsp = Math.Floor(vsp2 * 100)
            End If
        Else
            ' With pkv 1, only vsp1 counts toward vsp.
            vsp = 0
            bvsp = 0
        End If


        'Tägliche Zuschüsse

        'Basisfaktoren

        tagzs = prva
        If pvs = 1 Then
            pr0a = pr
        End If
        ' tagz uses prva plus pr0a (pr when pvs is 1) on the capped wage, in cents rounded down.
        tagz = Math.Floor(zre4vp * (tagzs + pr0a) * 100)

        ' Adds the pension part and rounds up: ceil(1331.24 + 705.59) = 2037 in the example.
        vsp = Math.Ceiling(vsp + vsp1)


    End Sub

    ''' <summary>
    ''' Sets x, the per-person taxable amount, and st, the annual tax, from zve. A zve below 1
    ''' becomes 0, so the tariff yields 0.
    ''' </summary>
    Private Sub upmlst()
        'Tarifliche Einkommensteuer (§32a EStG)
        If zve < 1 Then
            zve = 0
            x = 0
        Else
            ' For class 3 (splitting), zve 30000 gives x = 15000, and the tariff routine doubles
            ' its result.
            x = Math.Floor(zve / kztab)
        End If

        ' Classes 1 to 4 use the year's tariff directly, while 5 and 6 go through mst5_6. Before
        ' 2010 no tariff runs for classes 1 to 4, so st keeps its last value.
        Select Case stkl
            Case Is < 5
                Select Case jahr
                    Case 2010, 2011, 2012
                        uptab10()
                    Case 2013
                        uptab13()
                    Case Is >= 2014
                        uptab14()
                End Select
            Case Else
                mst5_6()

        End Select


    End Sub

    ''' <summary>
    ''' Tax for classes 5 and 6: up5_6 gives the tax on an amount, and above the limits the excess
    ''' is taxed at 42% or 45%. grenze stays 0 for years before 2010.
    ''' </summary>
    Private Sub mst5_6()
        Dim mist, miste, mst5 As Double
        mist = x
        Dim grenze As Integer
        Select Case jahr
            Case 2010, 2011, 2012
                grenze = 9429
            Case 2013
                grenze = 9550
            Case Is >= 2014
                grenze = 9763
        End Select

        ' Above 26441, the tax is up5_6 at 26441 plus 42% of the excess. Above 200584, 73140.06 (=
        ' 0.42 × (200584 − 26441)) is added and 45% applies to the part above 200584.
        If mist > 26441 Then
            zx = 26441
            Call up5_6()
            If mist > 200584 Then
                st = st + 73140.06
                st = Math.Floor(st + (mist - 200584) * 0.45)
            Else
                st = Math.Floor(st + (mist - 26441) * 0.42)
            End If
        Else
            ' Up to 26441, the tax is up5_6 on the whole amount, and at or below grenze that
            ' result stands.
            zx = mist
            Call up5_6()
            If mist <= grenze Then Exit Sub
            miste = st
            zx = grenze 'Formelwert
            Call up5_6()
            ' Above grenze, the result is the smaller of up5_6 on the whole amount and up5_6 at
            ' grenze plus 42% of the excess.
            mst5 = Math.Floor(st + (mist - grenze) * 0.42)
            If mst5 < miste Then
                st = mst5
            Else
                st = miste
            End If
        End If
    End Sub

    ''' <summary>
    ''' Annual tariff for 2010 to 2012 on x per person: zero below 8005, then two zones where the
    ''' tax is a quadratic in y = (x − zone start)/10000, then linear 42% and 45% zones.
    ''' </summary>
    Private Sub uptab10()
        Dim x2, rwert As Double

        ' Example: x = 11457 gives y = 0.3453. Then 0.3453 × 912.17 rounded down to three decimals
        ' is 314.972, and floor((314.972 + 1400) × 0.3453) = 592.
        If x < 8005 Then
            st = 0
        ElseIf x < 13470 Then
            x2 = (x - 8004) / 10000
            rwert = x2 * 912.17
            rwert = Math.Floor(rwert * 1000) / 1000
            rwert = rwert + 1400
            st = Math.Floor(rwert * x2)
        ElseIf x < 52882 Then
            x2 = (x - 13469) / 10000
            rwert = x2 * 228.74
            rwert = Math.Floor(rwert * 1000) / 1000
            rwert = rwert + 2397
            rwert = rwert * x2
            st = Math.Floor(rwert + 1038)
        ElseIf x < 250731 Then
            st = Math.Floor(x * 0.42 - 8172)
        Else
            st = Math.Floor(x * 0.45 - 15694)
        End If
        ' Multiplies by kztab to undo the halving done in upmlst for class 3.
        st = st * kztab
    End Sub

    ''' <summary>
    ''' Same shape as uptab10, with the 2013 zero-zone limit, first-zone factor and constants.
    ''' </summary>
    Private Sub uptab13()
        Dim x2, rwert As Double

        If x < 8131 Then
            st = 0
        ElseIf x < 13470 Then
            x2 = (x - 8130) / 10000
            rwert = x2 * 933.7
            rwert = Math.Floor(rwert * 1000) / 1000
            rwert = rwert + 1400
            st = Math.Floor(rwert * x2)
        ElseIf x < 52882 Then
            x2 = (x - 13469) / 10000
            rwert = x2 * 228.74
            rwert = Math.Floor(rwert * 1000) / 1000
            rwert = rwert + 2397
            rwert = rwert * x2
            st = Math.Floor(rwert + 1014)
        ElseIf x < 250731 Then
            st = Math.Floor(x * 0.42 - 8196)
        Else
            st = Math.Floor(x * 0.45 - 15718)
        End If
        st = st * kztab
    End Sub

    ''' <summary>
    ''' Same shape as uptab10, with the 2014 values.
    ''' </summary>
    Private Sub uptab14()
        Dim x2, rwert As Double

        If x < 8355 Then
            st = 0
        ElseIf x < 13470 Then
            x2 = (x - 8354) / 10000
            rwert = x2 * 974.58
            rwert = Math.Floor(rwert * 1000) / 1000
            rwert = rwert + 1400
            st = Math.Floor(rwert * x2)
        ElseIf x < 52882 Then
            x2 = (x - 13469) / 10000
            rwert = x2 * 228.74
            rwert = Math.Floor(rwert * 1000) / 1000
            rwert = rwert + 2397
            rwert = rwert * x2
            st = Math.Floor(rwert + 971)
        ElseIf x < 250731 Then
            st = Math.Floor(x * 0.42 - 8239)
        Else
            st = Math.Floor(x * 0.45 - 15761)
        End If
        st = st * kztab
    End Sub

    ''' <summary>
    ''' Tax for classes 5 and 6 on zx: twice the difference between the tariff on 125% and on 75% of
    ''' zx, but at least 14% of zx. It overwrites x.
    ''' </summary>
    Private Sub up5_6()
        Dim dwert, st1, st2 As Double

        ' x, betrag und st abwechselnd für programme verwendbar

        x = zx * 1.25


        Select Case jahr
            Case 2010, 2011, 2012
                uptab10()
            Case 2013
                uptab13()
            Case Is >= 2014
                uptab14()
        End Select

        ' kztab is 1 for classes 5 and 6, so the tariff result here is unscaled.
        st1 = st

        x = zx * 0.75

        Select Case jahr
            Case 2010, 2011, 2012
                uptab10()
            Case 2013
                uptab13()
            Case Is >= 2014
                uptab14()
        End Select

        st2 = st

        ' Example for 2012 with zx = 10000: the tariff is 813 on 12500 and 0 on 7500, so dwert =
        ' 1626, which exceeds floor(1400) = 1400.
        dwert = (st1 - st2) * 2 'Unterschiedsbetrag zur Lohnsteuer nach Grundtabelle
        st = Math.Floor(zx * 0.14)
        If st > dwert Then
            st = st
        Else
            st = dwert
        End If
    End Sub

    ''' <summary>
    ''' Converts an annual amount in cents (jw) into the pay-period amount in euros; every period
    ''' except yearly rounds down to a whole cent.
    ''' </summary>
    Private Sub upanteil()
        'Anteil für solz und zukünftig bvmbg 

        Select Case lzz
            Case 1
                anteil1 = jw / 100
            Case 2
                ' Example: 59200 cents a year gives floor(4933.33) / 100 = 49.33 a month, the wage
                ' tax for the example band.
                anteil1 = Math.Floor(jw / 12) / 100
            Case 3
                ' Example: 59200 cents a year gives floor(59200 × 7 / 360) / 100 = 11.51 a week.
                anteil1 = Math.Floor(jw * 7 / 360) / 100
            Case 4
                anteil1 = Math.Floor(jw / 360) / 100
        End Select

    End Sub

    '#######################################################################################################################################################'

    Private Sub msolz()

        Dim solzfs, solzs, solzt As Double

        ' The limit doubles for class 3, and at or below it the surcharge for this allowance is 0.
        solzfs = 972 * kztab

        If jbmg > solzfs Then

            'Solidaritätszuschlag (§3 Abs.3 und 4, § 3a SolzG)
            solzs = Math.Floor(jbmg * 5.5) / 100

            'Milderungszone (§4 SolzG)
            solzt = (jbmg - solzfs) * 20 / 100

            ' Takes the lesser of 5.5% and 20% of the excess over the limit. Example: jbmg 1500 in
            ' class 1 gives 82.50 against (1500 − 972) × 0.2 = 105.60, so 82.50 a year, or 6.87 a
            ' month.
            If solzt < solzs Then solzs = solzt

            jw = solzs * 100

            upanteil()
            ' zkf is compared exactly; the half steps from listeZkf are exact in Double, and any
            ' other value fills no column.
            If zkf = 0 Then
                solzlzz = anteil1
            End If

            'kinder05
            If zkf = 0.5 Then
                solzlzz05 = anteil1
            End If
            'kinder1
            If zkf = 1 Then
                solzlzz10 = anteil1
            End If
            'kinder1.5
            If zkf = 1.5 Then
                solzlzz15 = anteil1
            End If
            'kinder2
            If zkf = 2 Then
                solzlzz20 = anteil1
            End If
            'kinder2.5
            If zkf = 2.5 Then
                solzlzz25 = anteil1
            End If
            'kinder3
            If zkf = 3 Then
                solzlzz30 = anteil1
            End If
            'kinder3.5
            If zkf = 3.5 Then
                solzlzz35 = anteil1
            End If
            'kinder4
            If zkf = 4 Then
                solzlzz40 = anteil1
            End If
        Else
            'kinder0
            If zkf = 0 Then
                ' Below the limit, only the field for the current allowance is cleared.
                solzlzz = 0
            End If
            If zkf = 0.5 Then
                solzlzz05 = 0
            End If
            If zkf = 1 Then
                solzlzz10 = 0
            End If
            If zkf = 1.5 Then
                solzlzz15 = 0
            End If
            If zkf = 2 Then
                solzlzz20 = 0
            End If
            If zkf = 2.5 Then
                solzlzz25 = 0
            End If
            If zkf = 3 Then
                solzlzz30 = 0
            End If
            If zkf = 3.5 Then
                solzlzz35 = 0
            End If
            If zkf = 4 Then
                solzlzz40 = 0
            End If
        End If

        'KiST nach Jahresbemessungsgrundlage

        jw = jbmg * 100
        ' Church tax uses jbmg with no limit, taken as the period share of the tax.
        upanteil()
        Dim wert As Double
        wert = anteil1
        If zkf = 0 Then
            ' Example from the monthly band: 49.33 × 9 = 443.97, rounded down to 443 cents, gives
            ' 4.43.
            kistlzz = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 0.5 Then
            kistlzz05 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 1 Then
            kistlzz10 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 1.5 Then
            kistlzz15 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 2 Then
            kistlzz20 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 2.5 Then
            kistlzz25 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 2.5 Then
            kistlzz25 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 3 Then
            kistlzz30 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 3.5 Then
            kistlzz35 = Math.Floor(wert * kistproz) / 100
        End If
        If zkf = 4 Then
            kistlzz40 = Math.Floor(wert * kistproz) / 100
        End If


    End Sub


End Class
