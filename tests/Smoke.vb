Imports Xunit
Public Class Smoke
    <Fact>
    Public Sub Sqlite_Works()
        Using c As New Mono.Data.Sqlite.SqliteConnection("Data Source=:memory:")
            c.Open()
            Using cmd = c.CreateCommand()
                cmd.CommandText = "select 1+1"
                Assert.Equal(2L, CLng(cmd.ExecuteScalar()))
            End Using
        End Using
    End Sub
End Class
