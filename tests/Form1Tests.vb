Imports System.Windows.Forms
Imports Xunit

'Drives Form1 on Xvfb as a user would, on a fresh database made from db.sql that holds two workers.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Form As Form1

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.sql")) &
            "INSERT INTO workers (WorkerName) VALUES ('Ann'); INSERT INTO workers (WorkerName) VALUES ('Bob');")
        Form = New Form1()
        Form.Show()
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub

    'Runs SQL on the test's database and returns the first value it selects.
    Private Function Sql(ByVal text As String) As Object
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "db.sqlite"))
            connection.Open()
            Return New Mono.Data.Sqlite.SqliteCommand(text, connection).ExecuteScalar()
        End Using
    End Function

    <Fact>
    Public Sub ListsTheWorkers()
        Assert.Equal({"Ann", "Bob"}, Enumerable.Range(0, Form.ListBox1.Items.Count).Select(Function(i) Form.ListBox1.GetItemText(Form.ListBox1.Items(i))))
    End Sub
End Class
