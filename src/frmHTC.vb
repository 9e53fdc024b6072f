Imports System.Data.OleDb

Partial Public Class frmHTC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a modal message box with fixed text naming this form.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs)
        MsgBox("This is htc form")
    End Sub
End Class
