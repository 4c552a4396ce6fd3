Imports Mono.Data.Sqlite

' The UI tests share My.Settings and the display: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Data files made from src/myPNDB.sql, and the main window started on one as the program starts it.
Module TestData

    Function NewDataFile() As String
        Dim file As String = IO.Path.GetTempFileName()
        Exec(file, IO.File.ReadAllText(IO.Path.Combine(SourceDir(), "myPNDB.sql")))
        Return file
    End Function

    Function SourceDir() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(dir, "src", "myPNDB.sql"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Return IO.Path.Combine(dir, "src")
    End Function

    ' Runs sql on the data file with the values as @p0, @p1, ...; gives the first value of the first row.
    Function Exec(ByVal file As String, ByVal sql As String, ByVal ParamArray values As Object()) As Object
        Using connection As New SqliteConnection("Data Source=" & file)
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ' The main window at its start, set to open the file given.
    Function OpenGrid(ByVal file As String) As myPNDBpc.frmGrid
        myPNDBpc.My.Settings.OpenAuto = True
        myPNDBpc.My.Settings.LastFile = file
        Dim grid As New myPNDBpc.frmGrid
        grid.Show()
        Return grid
    End Function

    ' Opens 設定 on the main window and runs act in the settings window.
    Sub InOptions(ByVal grid As myPNDBpc.frmGrid, ByVal act As Action(Of myPNDBpc.frmOption))
        WhenShown(Of myPNDBpc.frmOption)(act)
        grid.tsbOption.PerformClick()
    End Sub

    ' Runs act on the modal dialog of type T once it shows; call it before the command that opens the dialog.
    Function WhenShown(Of T As Form)(ByVal act As Action(Of T)) As Timer
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim dialog As T = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                                   If dialog IsNot Nothing Then
                                       timer.Dispose()
                                       act(dialog)
                                   End If
                               End Sub
        timer.Start()
        Return timer
    End Function

End Module
