''' <summary>
''' Drives the memory forms through their controls the way a user would: it fills text boxes and
''' presses buttons with PerformClick. It then reads Brain.mdb directly with Query to see what was
''' stored. The base constructor gives each test a fresh database, so Rows(0) is always the only row
''' a form wrote.
''' </summary>
Public Class MemoryTests
    Inherits BrainTest

    <Fact>
    Public Sub SavingAMemoryWritesItAndQueuesItsMemo()
        ' The value is a Local time with zero seconds. New
        ' DateTimeOffset(picked).ToUnixTimeSeconds() applies the same local offset that
        ' ToUniversalTime applies in Form2, so the expected sn matches exactly.
        Dim picked As New DateTime(2027, 1, 2, 3, 4, 0, DateTimeKind.Local)
        Dim form As New Form2
        form.Show()
        form.TextBox1.Text = "Greek"
        form.TextBox2.Text = "alpha beta"
        form.DateTimePicker1.Value = picked
        form.Button1.PerformClick()
        Assert.Equal(New Object() {"Greek", "alpha beta"}, Query("select title, content from extract").Rows(0).ItemArray)
        Assert.Equal(New Object() {New DateTimeOffset(picked).ToUnixTimeSeconds(), "Greek" & vbCrLf & "alpha beta"},
                     Query("select sn, content from bp_task_queue").Rows(0).ItemArray)
        ' The form is disposed only if Close ran, and Close runs only after both inserts.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EmptyContentIsRefusedAndSavesNothing()
        Dim form As New Form2
        form.Show()
        form.TextBox1.Text = "Greek"
        Dim said As String = Nothing
        ' The message box is modal and blocks PerformClick. This timer still ticks inside the
        ' box's message loop after 100 ms. It takes the last open form as the box, records its
        ' caption and closes it so that the click returns. A non-null said therefore shows that a
        ' box appeared.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        AddHandler closer.Tick, Sub()
                                    Dim box As Form = Application.OpenForms.Cast(Of Form).Last()
                                    said = box.Text
                                    box.Close()
                                End Sub
        form.Button1.PerformClick()
        closer.Dispose()
        Assert.NotNull(said)
        ' A sum of zero means neither table got a row.
        Assert.Equal(0, Query("select * from extract").Rows.Count + Query("select * from bp_task_queue").Rows.Count)
        ' The window stays open because the handler exits before Close.
        Assert.False(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ReviewListsTheMemoriesAndTheNavigatorWalksThem()
        Query("insert into extract (title, content) values ('Greek', 'alpha'), ('Latin', 'beta')")
        Dim form As New Form3
        form.Show()
        Assert.Equal(2, form.ExtractDataGridView.Rows.Count)
        ' Cell 0 holds the title, and "Latin" in row 1 shows that the rows keep their insert
        ' order.
        Assert.Equal("Latin", form.ExtractDataGridView.Rows(1).Cells(0).Value)
        Assert.Equal(2, form.ExtractBindingNavigator.BindingSource.Count)
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal(1, form.ExtractBindingSource1.Position)
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub ManagingSavesAnEditedTitleAndADeletedMemory()
        Query("insert into extract (title, content) values ('Greek', 'alpha'), ('Latin', 'beta')")
        Dim form As New Form4
        form.Show()
        ' The cell edit stays pending until Button1 calls EndEdit. RemoveAt(1) marks Latin's row
        ' as Deleted, so a single Update both updates one row and deletes the other.
        form.ExtractDataGridView.Rows(0).Cells(0).Value = "Hellas"
        form.ExtractBindingSource.RemoveAt(1)
        form.Button1.PerformClick()
        Dim left As DataTable = Query("select title, content from extract")
        Assert.Equal(1, left.Rows.Count)
        Assert.Equal(New Object() {"Hellas", "alpha"}, left.Rows(0).ItemArray)
    End Sub
End Class
