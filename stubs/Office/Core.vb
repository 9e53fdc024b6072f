' Stand-in for Microsoft.Office.Core (office.dll): the shared Office enums and command bars the project uses
Namespace Microsoft.Office.Core

    Public Enum MsoTriState
        msoTrue = -1
        msoFalse = 0
        msoCTrue = 1
    End Enum
    Public Enum MsoTextOrientation
        msoTextOrientationHorizontal = 1
    End Enum
    Public Enum MsoVerticalAnchor
        msoAnchorMiddle = 3
    End Enum
    Public Enum MsoHorizontalAnchor
        msoAnchorCenter = 2
    End Enum

    Public Class CommandBar
        Public Property Visible As Boolean
    End Class

    Public Class CommandBars
        Private ReadOnly Bars As New Dictionary(Of String, CommandBar)(StringComparer.OrdinalIgnoreCase)
        Default Public ReadOnly Property Item(Index As Object) As CommandBar
            Get
                ' Unknown names get a new bar here; Office raises an error for them.
                If Not Bars.ContainsKey(CStr(Index)) Then Bars(CStr(Index)) = New CommandBar
                Return Bars(CStr(Index))
            End Get
        End Property
    End Class
End Namespace
