Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' A fresh copy of the program's databases, made from src/Database/*.sql in a folder of its own,
''' with |DataDirectory| pointed at it, so the program's own connection code opens it.
''' </summary>
Public Module TestDatabase
    Public Function Fresh() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "egs-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim sqlDir As String = Path.Combine(TestContext.CurrentContext.TestDirectory, "Database")
        For Each name As String In {"AppData", "dbImportData"}
            Using con As New SqliteConnection("Data Source=" & Path.Combine(dir, name & ".accdb"))
                con.Open()
                Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(sqlDir, name & ".sql")), con)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Next
        EGramsevakPro.DisconnectDatabase()
        AppDomain.CurrentDomain.SetData("DataDirectory", dir)
        EGramsevakPro.cnn.ConnectionString = EGramsevakPro.CnnConnectionString
        Return dir
    End Function

    ''' <summary>Runs a statement on the fresh database through the program's own connection.</summary>
    Public Sub Exec(ByVal dir As String, ByVal sql As String)
        EGramsevakPro.ModifyData(sql)
    End Sub
End Module
