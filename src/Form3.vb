''' <summary>
''' Defines a form where clicking Label1 runs an empty handler, so nothing happens.
''' </summary>
Public Class Form3
    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub
End Class
