' Test helper: a copy of the shipped Test1.sdf in a temp folder, which the programs then open as their DataDirectory.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestDatabase
    ''' <summary>Copies Test1.sdf into a new temp folder, makes it the DataDirectory and working folder, and returns the folder.</summary>
    Public Function CopyOfTest1() As String
        Dim folder As String = NewFolder()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Test1.sdf"), Path.Combine(folder, "Test1.sdf"))
        Return folder
    End Function

    ''' <summary>A new empty temp folder as the DataDirectory and working folder.</summary>
    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "test1db" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return folder
    End Function
End Module

Public Module RowDefaults
    ''' <summary>Gives every required column of a new row a plain value of its type (0, "", False, today).</summary>
    Public Sub FillDefaults(ByVal row As DataRow)
        For Each column As DataColumn In row.Table.Columns
            If column.AllowDBNull OrElse column.AutoIncrement Then Continue For
            If column.DataType Is GetType(String) Then
                row(column) = ""
            ElseIf column.DataType Is GetType(Boolean) Then
                row(column) = False
            ElseIf column.DataType Is GetType(Date) Then
                row(column) = Date.Today
            Else
                row(column) = Convert.ChangeType(0, column.DataType)
            End If
        Next
    End Sub
End Module

Public Module MessageBoxes
    ''' <summary>Runs action and closes each message box it shows; returns their captions.</summary>
    Public Function Answered(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)()
        Using timer As New Timer() With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name.Contains("MessageBox")).ToList()
                                           texts.Add(box.Text)
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function
End Module
