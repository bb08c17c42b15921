Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>A fresh database made from the shipped schema, in a folder of its own.</summary>
Public Module TestDatabase
    ''' <summary>
    ''' Any old database file is removed, and the shipped schema script is run as one command on a
    ''' fresh SQLite file in a temp folder.
    ''' </summary>
    Public Sub Reset()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "zaldalin-tests")
        Directory.CreateDirectory(folder)
        ' DataDirectory is what connection strings naming |DataDirectory| resolve to, so this
        ' process's data access uses this file.
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Dim file As String = Path.Combine(folder, "ZaldaLin.db")
        If System.IO.File.Exists(file) Then System.IO.File.Delete(file)
        Using connection As New SqliteConnection("Data Source=" & file), command As SqliteCommand = connection.CreateCommand()
            connection.Open()
            command.CommandText = System.IO.File.ReadAllText(Path.Combine(SourceRoot(), "src", "App_Data", "schema.sql"))
            command.ExecuteNonQuery()
        End Using
    End Sub

    Public Function SourceRoot() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        ' The search walks up from the test binaries' folder until it finds a folder containing
        ' src/App_Data, and that folder is taken as the source root.
        While Not Directory.Exists(Path.Combine(dir.FullName, "src", "App_Data"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function
End Module
