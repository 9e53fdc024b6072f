''' <summary>
''' An empty form class: it declares no members or event handlers.
''' </summary>
Public Class frmProgressbar
End Class
