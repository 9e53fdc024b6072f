''' <summary>
''' An empty form class: it declares no members or event handlers.
''' </summary>
Public Class frmPresentation
End Class
