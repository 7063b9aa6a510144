Imports System.Windows.Forms
Imports Xunit

'Drives Form1 on Xvfb as a user would, on a fresh database made from db.sql that holds two workers.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own random temp folder, so every test starts on a fresh
    ''' db.sqlite, and Dispose deletes the folder again.
    ''' </summary>
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly Form As Form1

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        ' This value replaces |DataDirectory| in connection strings, so it must be set before
        ' Form1 is built for such a string to resolve into Folder.
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        ' The whole schema script and both inserts run as one command; later tests rely on Ann
        ' getting WorkerID 1 and Bob 2, the order of these inserts.
        Sql(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "db.sql")) &
            "INSERT INTO workers (WorkerName) VALUES ('Ann'); INSERT INTO workers (WorkerName) VALUES ('Bob');")
        Form = New Form1()
        Form.Show()
        ' Lets queued window messages run so the shown form settles before a test reads its
        ' controls.
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub

    'Runs SQL on the test's database and returns the first value it selects.
    Private Function Sql(ByVal text As String) As Object
        ' Opening a missing SQLite file creates it, so the constructor's first call creates the
        ' database.
        Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Folder, "db.sqlite"))
            connection.Open()
            ' ExecuteScalar gives the first column of the first row, Nothing when no row comes
            ' back, and count(*) as a Long, hence the 0L asserts.
            Return New Mono.Data.Sqlite.SqliteCommand(text, connection).ExecuteScalar()
        End Using
    End Function

    'Clicks button and answers the dialogs it opens: an InputBox gets reason and OK; a message box is
    'closed. Returns the messages shown.
    Private Function Click(ByVal button As Button, Optional ByVal reason As String = "") As List(Of String)
        Dim messages As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it still fires inside a modal dialog's
        ' message loop while PerformClick is blocked.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' Every open form other than the main one counts as a dialog; ToArray
                    ' snapshots the list because closing a dialog changes OpenForms.
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Form).ToArray()
                        ' A form with a private msgbox_text field is treated as a message box, and
                        ' that field holds its text.
                        Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                        If message IsNot Nothing Then
                            messages.Add(CStr(message.GetValue(dialog)))
                            dialog.Close()
                        Else
                            ' Any other dialog must have exactly one TextBox, or Single throws,
                            ' and an OK button.
                            dialog.Controls.OfType(Of TextBox)().Single().Text = reason
                            dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                        End If
                    Next
                End Sub
            timer.Start()
            ' Ticks keep coming every 50 ms until the click returns, so a chain such as an
            ' InputBox followed by a message box is answered step by step.
            button.PerformClick()
        End Using
        Return messages
    End Function

    'The grid's rows as "date minutes".
    Private Function Grid() As String()
        ' CDate then the format drops any time part, so a row reads like "2026-03-02 510".
        Return Form.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CDate(r.Cells(0).Value).ToString("yyyy-MM-dd") & " " & CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub ListsTheWorkers()
        ' GetItemText returns the displayed text, so bound items compare as names.
        Assert.Equal({"Ann", "Bob"}, Enumerable.Range(0, Form.ListBox1.Items.Count).Select(Function(i) Form.ListBox1.GetItemText(Form.ListBox1.Items(i))))
    End Sub

    <Fact>
    Public Sub SelectingAWorkerShowsTheirMinutesPerDay()
        ' For Bob, 08:00 to 16:30 is 510 minutes and 08:00 to 09:00 is 60.
        Sql("INSERT INTO [Time] (WorkerID, EnterTime, ExitTime, TheDate) VALUES (2, '2026-03-02 08:00:00', '2026-03-02 16:30:00', '2026-03-02'), " &
            "(2, '2026-03-03 08:00:00', '2026-03-03 09:00:00', '2026-03-03')")
        Form.ListBox1.SelectedIndex = 1
        Assert.Equal({"2026-03-02 510", "2026-03-03 60"}, Grid())
        Form.ListBox1.SelectedIndex = 0
        ' Ann has no rows, so switching to her must clear the grid.
        Assert.Empty(Grid())
    End Sub

    <Fact>
    Public Sub EnterRecordsTheSelectedWorkersArrival()
        Form.ListBox1.SelectedIndex = 1
        Assert.Equal({"Entry recorded"}, Click(Form.Button1))
        ' Each comparison yields 1 when true: no exit or action yet, EnterTime within one minute
        ' of now (days times 1440), and TheDate set to today at midnight.
        Assert.Equal("2 1 1 1 1", Sql("SELECT WorkerID || ' ' || (ExitTime IS NULL) || ' ' || (Action IS NULL) || ' ' || " &
            "(abs(julianday('now', 'localtime') - julianday(EnterTime)) * 1440 < 1) || ' ' || (TheDate = date('now', 'localtime') || ' 00:00:00') FROM [Time]"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheOpenEntryAndShowsTheMinutes()
        Form.ListBox1.SelectedIndex = 1
        Click(Form.Button1)
        ' Moving the entry back 30 minutes makes the exit produce 30 minutes.
        Sql("UPDATE [Time] SET EnterTime = datetime(EnterTime, '-30 minutes')")
        Assert.Equal({"Exit recorded"}, Click(Form.Button2, "lunch"))
        Assert.Equal("lunch 1", Sql("SELECT Action || ' ' || (abs(julianday('now', 'localtime') - julianday(ExitTime)) * 1440 < 1) FROM [Time]"))
        Assert.Equal({Today.ToString("yyyy-MM-dd") & " 30"}, Grid())
    End Sub

    <Fact>
    Public Sub SaveWritesAddedChangedAndDeletedWorkers()
        Form.DbDataSet.workers.AddworkersRow(7, "Cy")
        Form.DbDataSet.workers(0).WorkerName = "Anna"
        Form.DbDataSet.workers(1).Delete()
        ' One insert, one update and one delete give 3 affected rows.
        Assert.Equal(3, Form.TableAdapterManager.UpdateAll(Form.DbDataSet))
        Assert.Equal("1 Anna, 7 Cy", Sql("SELECT group_concat(WorkerID || ' ' || WorkerName, ', ') FROM (SELECT * FROM workers ORDER BY WorkerID)"))
    End Sub

    <Fact>
    Public Sub EnterWithNoWorkerSelectedRecordsNothing()
        Form.ListBox1.SelectedIndex = -1
        Assert.Equal({"Select a worker first"}, Click(Form.Button1))
        Assert.Equal(0L, Sql("SELECT count(*) FROM [Time]"))
    End Sub

    <Fact>
    Public Sub ExitWithNoOpenEntryRecordsNothing()
        Sql("INSERT INTO [Time] (WorkerID, EnterTime, ExitTime, TheDate) VALUES (1, '2026-03-02 08:00:00', '2026-03-02 09:00:00', '2026-03-02')")
        Form.ListBox1.SelectedIndex = -1
        ' With no worker selected, Exit must report the missing open entry.
        Assert.Equal({"No open entry for the selected worker"}, Click(Form.Button2, "lunch"))
        Form.ListBox1.SelectedIndex = 0
        ' Ann's only row is already closed, so Exit finds nothing open, and the check below
        ' confirms the row is unchanged.
        Assert.Equal({"No open entry for the selected worker"}, Click(Form.Button2, "lunch"))
        Assert.Equal(0L, Sql("SELECT count(*) FROM [Time] WHERE Action IS NOT NULL OR ExitTime > '2026-03-02 09:00:00'"))
    End Sub

    <Fact>
    Public Sub MinutesPerDayAddsUpStaysAndCountsNoOpenEntry()
        ' 240 minutes plus 45 make 285, and the row still open from 14:00 adds nothing.
        Sql("INSERT INTO [Time] (WorkerID, EnterTime, ExitTime, TheDate) VALUES (1, '2026-03-02 08:00:00', '2026-03-02 12:00:00', '2026-03-02'), " &
            "(1, '2026-03-02 13:00:00', '2026-03-02 13:45:00', '2026-03-02'), (1, '2026-03-02 14:00:00', NULL, '2026-03-02')")
        Form.DayTA.FillByWorkerID(Form.DbDataSet.MinutesPerDay, 1)
        Assert.Equal(285.0, Form.DbDataSet.MinutesPerDay.Single().MinutesPerDay)
    End Sub
End Class
