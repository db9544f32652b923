Imports System.Data.SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A fresh LP.db made from LP.sql, in the folder the program runs in, as the start command makes it.
''' </summary>
Public Module TestDb

    Public Sub Reset()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Dim dbFile As String = Path.Combine(folder, "LP.db")
        If File.Exists(dbFile) Then File.Delete(dbFile)
        Exec(File.ReadAllText(Path.Combine(folder, "LP.sql")))
        LP.Globals.Spaltendaten = New DataTable
    End Sub

    Public Function Exec(ByVal sql As String, ParamArray values() As Object) As Object
        Using conn As New SQLiteConnection(LP.My.MySettings.Default.LPConnectionString)
            conn.Open()
            Using cmd As SQLiteCommand = conn.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
