' Upgrades the Test1.sdf SQL Server Compact database: after confirming the file exists and copying
' it to a backup, it adds four columns to both Personalstamm and Lohnkonto, creates Firmenstamm
' with one seed row, then loads all three tables into one DataSet shown in three grids. Each
' schema statement runs through execNquery, which reuses the shared command and connection. A
' failing statement is reported and the run continues with the next one.
Imports System.Math
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Data
Imports System.Data.Common

Public Class Form1
    Dim conn As SqlCeConnection = New SqlCeConnection("Data Source =|DataDirectory|\Test1.sdf")
    ''' <summary>
    ''' Shared by every execNquery call; its Connection is assigned in Button1_Click before the
    ''' first call.
    ''' </summary>
    Dim cmd As New SqlCeCommand
    Dim ds As New DataSet
    ''' <summary>
    ''' These adapters select the added columns and table, so filling only succeeds once the ALTER
    ''' and CREATE statements have been applied.
    ''' </summary>
    Dim da As New SqlCeDataAdapter("Select PersNummer, Nachname, Vorname, VWLAG, VWLAN, Firmennummer, Mehrfach from Personalstamm", conn)
    Dim da1 As New SqlCeDataAdapter("Select Persnr, VWLAG, VWLAN, Firmennummer, Mehrfach from Lohnkonto", conn)
    Dim da2 As New SqlCeDataAdapter("Select * from Firmenstamm", conn)

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not My.Computer.FileSystem.FileExists("Test1.sdf") Then
            MessageBox.Show("Datenbankdatei Test1.sdf wurde nicht gefunden !", "Datenbankupdate abgebrochen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        cmd.Connection = conn

        Try
            ' File.Copy does not overwrite, so an existing backup raises IOException; that case
            ' only warns and the update continues, while any other exception stops it.
            File.Copy("Test1.sdf", "Sicherung_Test1.sdf")
        Catch iox As IOException
            MessageBox.Show("Die Sicherungsdatei ist bereits vorhanden !", "Kopieren abgebrochen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            'Nur zur Sicherheit
            MessageBox.Show(ex.Message, "Datenbankupdate abgebrochen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try


        ' NOT NULL columns need a DEFAULT so existing rows get a value, e.g. 0 here and
        ' Firmennummer 1.
        Dim alter1 As String = "ALTER TABLE Personalstamm ADD COLUMN VWLAG FLOAT NOT NULL DEFAULT (0)"
        execNquery(alter1)
        ' Zweite Zeile:
        Dim alter2 As String = "ALTER TABLE Personalstamm ADD COLUMN VWLAN FLOAT NOT NULL DEFAULT (0)"
        execNquery(alter2)
        Dim alter3 As String = "ALTER TABLE Personalstamm ADD COLUMN Firmennummer INT NOT NULL DEFAULT (1)"
        execNquery(alter3)
        Dim alter4 As String = "ALTER TABLE Personalstamm ADD COLUMN Mehrfach BIT NOT NULL DEFAULT (0)"
        execNquery(alter4)

        Dim alter1lko As String = "ALTER TABLE Lohnkonto ADD COLUMN VWLAG FLOAT NOT NULL DEFAULT (0)"
        execNquery(alter1lko)
        ' Zweite Zeile:
        Dim alter2lko As String = "ALTER TABLE Lohnkonto ADD COLUMN VWLAN FLOAT NOT NULL DEFAULT (0)"
        execNquery(alter2lko)
        Dim alter3lko As String = "ALTER TABLE Lohnkonto ADD COLUMN Firmennummer INT NOT NULL DEFAULT (1)"
        execNquery(alter3lko)
        Dim alter4lko As String = "ALTER TABLE Lohnkonto ADD COLUMN Mehrfach BIT NOT NULL DEFAULT (0)"
        execNquery(alter4lko)

        Dim create As String = "CREATE TABLE Firmenstamm (Firmennummer INT PRIMARY KEY, Firmenname NVARCHAR(50) NOT NULL, Strasse NVARCHAR(35) NOT NULL, PLZ NVARCHAR(5) NOT NULL, Ort NVARCHAR(35) NOT NULL, Telefon NVARCHAR(25) NOT NULL, Telefax NVARCHAR(25) NOT NULL, EMail NVARCHAR (25) NOT NUll);"
        execNquery(create)
        ' Company number 1 matches the Firmennummer default, so existing rows refer to this row.
        Dim insert As String = "INSERT INTO Firmenstamm VALUES (1, 'Mustermann GmbH', 'Musterstrasse 7', '99999', 'Musterstadt', '0999 99999', '0999 88888', 'Info@mustermann.de')"
        execNquery(insert)

        Try
            ' One open serves all three fills; Finally closes it even after Exit Sub.
            conn.Open()
            da.Fill(ds, "Stamm")
            da1.Fill(ds, "Lkto")
            da2.Fill(ds, "Firmenstamm")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            conn.Close()
        End Try
        ' Each grid shares the DataSet and picks its table by the name given to Fill.
        DataGridView1.DataSource = ds
        DataGridView2.DataSource = ds
        DataGridView3.DataSource = ds
        DataGridView3.DataMember = "Firmenstamm"
        DataGridView1.DataMember = "Stamm"
        DataGridView2.DataMember = "Lkto"


    End Sub
    Private Sub execNquery(ByVal cmdText As String)
        cmd.CommandText = cmdText
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch dtx As SqlCeException
            ' Every SqlCeException shows this same message, whatever the cause.
            MessageBox.Show("Datenbank bereits aktualisiert !", "Abbruch", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' Placed after Try so the connection is closed whether or not the statement failed.
        conn.Close()
    End Sub
End Class
