''' <summary>
''' Clicking Button2 runs an empty handler, so the click changes nothing.
''' </summary>
Public Class frmGraph

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

    End Sub
End Class
