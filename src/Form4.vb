''' <summary>
''' Lets the user review, edit and delete memories in a grid bound through ExtractBindingSource.
''' Load fills extract with every stored row. Button1 first commits the edit still open in the grid
''' with EndEdit, so that Update sees it. Button2 closes the window without saving.
''' </summary>
Public Class Form4

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExtractTableAdapter.Fill(Me.BrainDataSet.extract)
    End Sub

    ' Writes the edited and the deleted memories back to Brain.mdb.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Me.ExtractBindingSource.EndEdit()
        Me.ExtractTableAdapter.Update(Me.BrainDataSet.extract)
    End Sub
End Class
