''' <summary>
''' Fills the dataset's extract table when the form loads, and closes the form when its button is
''' clicked.
''' </summary>
Public Class Form3

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ExtractTableAdapter.Fill(Me.BrainDataSet.extract)

    End Sub
End Class
