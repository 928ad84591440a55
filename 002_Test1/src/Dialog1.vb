' Shows a dialog with two grids of yearly figures for the year chosen in ComboBox1. The first grid
' lists annual ceilings together with monthly and daily values derived from them, and the second
' lists rate pairs with their sums. Loading the form selects the current year's string in the
' combo box, and that selection change is what fills the grids. The per-year values live in class
' fields, which the selection handler overwrites and then reads back. Button1 only closes the
' form.
Option Explicit On
Option Infer Off
Option Strict On

Public Class Dialog1

    ''' <summary>
    ''' Annual ceilings for DataGridView1 rows. The Monat and Tag fields are never assigned
    ''' directly; they are derived from the Jahr fields after each year selection.
    ''' </summary>
    Dim bbgKVJahr As Double
    Dim bbgKVMonat As Double
    Dim bbgKVTag As Double

    Dim bbgPVJahr As Double
    Dim bbgPVMonat As Double
    Dim bbgPVTag As Double

    ''' <summary>
    ''' West and Ost values are kept separately because they differ within a year, e.g. 66000
    ''' against 55800 in 2010, and each gets its own grid row.
    ''' </summary>
    Dim bbgRVWestJahr As Double
    Dim bbgRVOstJahr As Double
    Dim bbgRVWestMonat As Double
    Dim bbgRVOstMonat As Double
    Dim bbgRVWestTag As Double
    Dim bbgRVOstTag As Double

    Dim bbgAVWestJahr As Double
    Dim bbgAVOstJahr As Double
    Dim bbgAVWestMonat As Double
    Dim bbgAVOstMonat As Double
    Dim bbgAVWestTag As Double
    Dim bbgAVOstTag As Double

    ''' <summary>
    ''' Rate values are stored as displayed (7.9, not 0.079). Each pair feeds one DataGridView2 row
    ''' whose first number is the pair's sum, while InsolProz is a single value with no partner.
    ''' </summary>
    Dim KVprozAN As Double
    Dim KVprozAG As Double
    Dim KVprozANE As Double
    Dim KVprozAGE As Double
    Dim PVprozAN As Double
    Dim PVprozAG As Double
    Dim PVSachsenAN As Double
    Dim PVSachsenAG As Double
    Dim RVprozAN As Double
    Dim RVprozAG As Double
    Dim AVprozAN As Double
    Dim AVprozAG As Double
    Dim InsolProz As Double

    ''' <summary>
    ''' Only closes the form. The fields are private, so nothing computed here is visible to the
    ''' caller.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()
    End Sub

    Private Sub Dialog1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Setting SelectedItem raises SelectedIndexChanged when this string is among the items,
        ' which fills both grids on open. Items are matched by equality, so the list must hold
        ' years as strings for the current year to be found.
        ComboBox1.SelectedItem = Today.Year.ToString

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim Jahr As Integer

        ' The item's text must parse as a whole number, since CInt converts it for the Select Case
        ' below.
        Jahr = CInt(ComboBox1.SelectedItem.ToString)

        ' Only 2010 through 2014 have cases. Any other year matches nothing, so the fields keep
        ' the previous selection's values (zero if no year was loaded before), and the grids are
        ' still rebuilt from them.
        Select Case Jahr
            Case 2010
                bbgKVJahr = 45000.0
                bbgPVJahr = 45000.0

                bbgRVWestJahr = 66000.0
                bbgAVWestJahr = 66000.0
                bbgRVOstJahr = 55800.0
                bbgAVOstJahr = 55800.0

                KVprozAG = 7.0
                KVprozAN = 7.9
                KVprozAGE = 6.7
                KVprozANE = 7.6
                PVprozAG = 0.975
                PVprozAN = 0.975

                PVSachsenAG = 0.475
                PVSachsenAN = 1.475
                RVprozAG = 9.95
                RVprozAN = 9.95
                AVprozAG = 1.4
                AVprozAN = 1.4

                InsolProz = 0.41

            Case 2011
                bbgKVJahr = 44550.0
                bbgPVJahr = 44550.0

                bbgRVWestJahr = 66000.0
                bbgAVWestJahr = 66000.0
                bbgRVOstJahr = 57600.0
                bbgAVOstJahr = 57600.0

                KVprozAG = 7.3
                KVprozAN = 8.2
                KVprozAGE = 7.0
                KVprozANE = 7.9
                PVprozAG = 0.975
                PVprozAN = 0.975

                PVSachsenAG = 0.475
                PVSachsenAN = 1.475
                RVprozAG = 9.95
                RVprozAN = 9.95
                AVprozAG = 1.5
                AVprozAN = 1.5

                InsolProz = 0.0

            Case 2012
                bbgKVJahr = 45900.0
                bbgPVJahr = 45900.0

                bbgRVWestJahr = 67200.0
                bbgAVWestJahr = 67200.0
                bbgRVOstJahr = 57600.0
                bbgAVOstJahr = 57600.0

                KVprozAG = 7.3
                KVprozAN = 8.2
                KVprozAGE = 7.0
                KVprozANE = 7.9
                PVprozAG = 0.975
                PVprozAN = 0.975

                PVSachsenAG = 0.475
                PVSachsenAN = 1.475
                RVprozAG = 9.8
                RVprozAN = 9.8
                AVprozAG = 1.5
                AVprozAN = 1.5

                InsolProz = 0.04

            Case 2013
                bbgKVJahr = 47250.0
                bbgPVJahr = 47250.0

                bbgRVWestJahr = 69600.0
                bbgAVWestJahr = 69600.0
                bbgRVOstJahr = 58800.0
                bbgAVOstJahr = 58800.0

                KVprozAG = 7.3
                KVprozAN = 8.2
                KVprozAGE = 7.0
                KVprozANE = 7.9
                PVprozAG = 1.025
                PVprozAN = 1.025

                PVSachsenAG = 0.525
                PVSachsenAN = 1.525
                RVprozAG = 9.45
                RVprozAN = 9.45
                AVprozAG = 1.5
                AVprozAN = 1.5

                InsolProz = 0.15

            Case 2014
                bbgKVJahr = 48600.0
                bbgPVJahr = 48600.0

                bbgRVWestJahr = 71400.0
                bbgAVWestJahr = 71400.0
                bbgRVOstJahr = 60000.0
                bbgAVOstJahr = 60000.0

                KVprozAG = 7.3
                KVprozAN = 8.2
                KVprozAGE = 7.0
                KVprozANE = 7.9
                PVprozAG = 1.025
                PVprozAN = 1.025

                PVSachsenAG = 0.525
                PVSachsenAN = 1.525
                RVprozAG = 9.45
                RVprozAN = 9.45
                AVprozAG = 1.5
                AVprozAN = 1.5

                InsolProz = 0.15

        End Select

        ' Monthly values are the annual figure over 12 and daily values over 360. For example,
        ' 45000 for 2010 gives 3750 per month and 125 per day, and 71400 for 2014 gives 5950 and
        ' about 198.33.
        bbgKVMonat = bbgKVJahr / 12.0
        bbgKVTag = bbgKVJahr / 360.0

        bbgPVMonat = bbgPVJahr / 12.0
        bbgPVTag = bbgPVJahr / 360.0


        bbgRVWestMonat = bbgRVWestJahr / 12.0
        bbgRVWestTag = bbgRVWestJahr / 360.0
        bbgAVWestMonat = bbgAVWestJahr / 12.0
        bbgAVWestTag = bbgAVWestJahr / 360.0
        bbgRVOstMonat = bbgRVOstJahr / 12.0
        bbgRVOstTag = bbgRVOstJahr / 360.0
        bbgAVOstMonat = bbgAVOstJahr / 12.0
        bbgAVOstTag = bbgAVOstJahr / 360.0

        ' Clearing first makes each selection replace the rows instead of appending a second set.
        Me.DataGridView1.Rows.Clear()
        Me.DataGridView2.Rows.Clear()

        ' Each row holds label, annual, monthly and daily values in that column order, so the grid
        ' must have four columns.
        Me.DataGridView1.Rows.Add(New Object() {"Krankenversicherung", bbgKVJahr, bbgKVMonat, bbgKVTag})

        Me.DataGridView1.Rows.Add(New Object() {"Pflegeversicherung", bbgPVJahr, bbgPVMonat, bbgPVTag})

        Me.DataGridView1.Rows.Add(New Object() {"Rentenversicherung West", bbgRVWestJahr, bbgRVWestMonat, bbgRVWestTag})
        Me.DataGridView1.Rows.Add(New Object() {"Rentenversicherung Ost", bbgRVOstJahr, bbgRVOstMonat, bbgRVOstTag})

        Me.DataGridView1.Rows.Add(New Object() {"Arbeitslosenversicherung West", bbgAVWestJahr, bbgAVWestMonat, bbgAVWestTag})
        Me.DataGridView1.Rows.Add(New Object() {"Arbeitslosenversicherung Ost", bbgAVOstJahr, bbgAVOstMonat, bbgAVOstTag})

        ' Row layout is label, sum, then the AN and AG values. For 2010 the first row is 7.9 + 7.0
        ' = 14.9, and for 2013 the Sachsen row is 1.525 + 0.525 = 2.05.
        Me.DataGridView2.Rows.Add(New Object() {"Krankenversicherung allgemein", KVprozAN + KVprozAG, KVprozAN, KVprozAG})
        Me.DataGridView2.Rows.Add(New Object() {"Krankenversicherung ermäßigt", KVprozANE + KVprozAGE, KVprozANE, KVprozAGE})

        Me.DataGridView2.Rows.Add(New Object() {"Pflegeversicherung allgemein", PVprozAN + PVprozAG, PVprozAN, PVprozAG})
        Me.DataGridView2.Rows.Add(New Object() {"Pflegeversicherung Sachsen", PVSachsenAN + PVSachsenAG, PVSachsenAN, PVSachsenAG})


        Me.DataGridView2.Rows.Add(New Object() {"Rentenversicherung", RVprozAN + RVprozAG, RVprozAN, RVprozAG})
        Me.DataGridView2.Rows.Add(New Object() {"Arbeitslosenversicherung", AVprozAN + AVprozAG, AVprozAN, AVprozAG})
        ' This row has no pair: InsolProz fills both the sum column and the last column, and the
        ' middle cell is an empty string, so that column mixes Double and String cells.
        Me.DataGridView2.Rows.Add(New Object() {"Insolvenzgeldumlage", InsolProz, "", InsolProz})

    End Sub
End Class
