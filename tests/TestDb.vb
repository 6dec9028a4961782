Imports System.IO
Imports Mono.Data.Sqlite

' Makes a new database from the program's schema in a folder of its own and points
' |DataDirectory| at it, as the program's connection string expects.
Public Module TestDb
    Public Function Nuovo() As String
        Dim cartella As String = Path.Combine(Path.GetTempPath(), "pq-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cartella)
        Dim percorso As String = Path.Combine(cartella, "DBPreventiviPrivirio.mdb")
        Using cn As New SqliteConnection("Data Source=" & percorso)
            cn.Open()
            Using cmd As New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DBPreventiviPrivirio.sql")), cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        AppDomain.CurrentDomain.SetData("DataDirectory", cartella)
        Return percorso
    End Function

    ' Runs SQL straight on the test database, to set up or read back what a job wrote.
    Public Function Sql(percorso As String, testo As String, ParamArray valori() As Object) As DataTable
        Using cn As New SqliteConnection("Data Source=" & percorso)
            cn.Open()
            Using cmd As New SqliteCommand(testo, cn)
                For Each v In valori
                    cmd.Parameters.Add(New SqliteParameter() With {.Value = v})
                Next
                Dim t As New DataTable()
                Using rd = cmd.ExecuteReader()
                    t.Load(rd)
                End Using
                Return t
            End Using
        End Using
    End Function
End Module
