''' <summary>
''' Records work times for the worker selected in the list box, whose SelectedValue supplies the ID
''' for every time query. One button inserts a time row stamped with the current time and date. The
''' other prompts for a reason and writes it, with the exit time, into the time rows fetched for
''' that worker. Workers are loaded once on form load, and MinutesPerDay is refilled for the worker
''' on each selection change and after each saved exit.
''' </summary>
Public Class Form1

    Private Sub WorkersBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Validate and EndEdit push pending control and binding-source edits into the dataset
        ' first, so UpdateAll sees them.
        Me.Validate()
        Me.WorkersBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DbDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WorkersTableAdapter.Fill(Me.DbDataSet.workers)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListBox1.SelectedValue Is Nothing Then MsgBox("Select a worker first") : Exit Sub
        Me.TimeTA.Insert(CType(ListBox1.SelectedValue, Integer?), Now(), Nothing, Now.Date, Nothing)
        MsgBox("Entry recorded")

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ThisAction As String = InputBox("Enter reason for exit")
        'find the correct row in TimeTable
        Dim d As dbDataSet.TimeDataTable
        d = Me.TimeTA.GetDataByWorkerID(CType(ListBox1.SelectedValue, Integer?))
        ' Only the first returned row is changed.
        If d.Rows.Count = 0 Then MsgBox("No open entry for the selected worker") : Exit Sub
        d.Rows(0).BeginEdit()
        d.Rows(0).Item("Action") = ThisAction
        d.Rows(0).Item("ExitTime") = Now()
        d.Rows(0).EndEdit()
        ' BeginEdit and EndEdit leave that row marked modified, so Update writes it back.
        Me.TimeTA.Update(d)
        MsgBox("Exit recorded")
        ' Refilled after Update so the grid includes the minutes from the exit just saved.
        Me.DayTA.FillByWorkerID(Me.DbDataSet.MinutesPerDay, CType(ListBox1.SelectedValue, Integer?))
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Me.DayTA.FillByWorkerID(Me.DbDataSet.MinutesPerDay, CType(ListBox1.SelectedValue, Integer?))
    End Sub
End Class
