Public Class FormTabelle

    Private Sub FormTabelle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedItem = "2014"
        ComboBox2.SelectedItem = "Monat"
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' paptab2012 reads this form's default instance and parses the three text boxes with the
    ''' current culture, so they are checked the same way first.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim wert As Double
        For Each t As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3}
            If Not Double.TryParse(t.Text, wert) Then
                MessageBox.Show("Bitte bei Arbeitslohn von, bis und Schrittweite eine Zahl eingeben.", "Lohnsteuertabellen", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                t.Focus()
                Exit Sub
            End If
        Next
        Dim tabelle As New Tabellenberechnung
        tabelle.paptab2012()
    End Sub
End Class
