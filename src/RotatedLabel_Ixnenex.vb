''' <summary>
''' A user control that paints its own caption and optional bitmap, turned by 0, 90, 180 or 270
''' degrees. Every property setter stores its value and calls Invalidate, so any change leads to a
''' fresh Paint. The Paint handler lays out a text box and an image point as if the control were
''' unrotated, using a rectangle with swapped sides for quarter turns. It then sets a rotation and
''' shift on the Graphics and draws both. Alignment is resolved in two passes: LineAlign fixes
''' vertical positions, then Align fixes horizontal ones, each relative to where ImageAlign puts the
''' image.
''' </summary>
Public Class RotatedLabel_Ixnenex
    Public Enum LabelAlign
        Left
        Right
        Center
    End Enum
    Public Enum LabelImageAlign
        Left
        Right
        Top
        Bottom
    End Enum
    Public Enum LabelLineAlign
        Top
        Bottom
        Center
    End Enum
    Public Enum LabelRotate
        None = 0
        Degree90 = 1
        Degree180 = 2
        Degree270 = 3
    End Enum

    ''' <summary>
    ''' Backing fields for the properties. Their defaults give left-aligned, vertically centred,
    ''' unrotated text with any image to its right.
    ''' </summary>
    Dim _Text As String = ""
    Dim _Image As Bitmap = Nothing
    Dim _Align As LabelAlign = LabelAlign.Left
    Dim _Rotate As LabelRotate = LabelRotate.None
    Dim _LineAlign As LabelLineAlign = LabelLineAlign.Center
    Dim _ImageAlign As LabelImageAlign = LabelImageAlign.Right

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Public Property Caption As String
        Get
            Return _Text
        End Get
        Set(ByVal Value As String)
            _Text = Value
            Invalidate()
        End Set
    End Property
    Public Property Align As LabelAlign
        Get
            Return _Align
        End Get
        Set(ByVal Value As LabelAlign)
            _Align = Value
            Invalidate()
        End Set
    End Property
    Public Property Rotate As LabelRotate
        Get
            Return _Rotate
        End Get
        Set(ByVal Value As LabelRotate)
            _Rotate = Value
            Invalidate()
        End Set
    End Property
    Public Property LineAlign As LabelLineAlign
        Get
            Return _LineAlign
        End Get
        Set(ByVal Value As LabelLineAlign)
            _LineAlign = Value
            Invalidate()
        End Set
    End Property
    Public Property ImageAlign As LabelImageAlign
        Get
            Return _ImageAlign
        End Get
        Set(ByVal Value As LabelImageAlign)
            _ImageAlign = Value
            Invalidate()
        End Set
    End Property
    Public Property Image As Bitmap
        Get
            Return _Image
        End Get
        Set(ByVal Value As Bitmap)
            _Image = Value
            Invalidate()
        End Set
    End Property
    ''' <summary>
    ''' Computes the text rectangle rf and the image point pf in unrotated layout space, then
    ''' applies the rotation and draws.
    ''' </summary>
    Private Sub Label_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        Dim g As Graphics = e.Graphics
        Dim textBrush As Brush = New SolidBrush(ForeColor)
        Dim sf As StringFormat = New StringFormat()

        ' For quarter turns the layout rectangle swaps width and height because the text runs
        ' along the control's height, so a control 30 wide and 120 tall at Degree90 lays out in
        ' 120 by 30.
        Dim rec As Rectangle
        If _Rotate = LabelRotate.Degree90 Then
            rec.X = 0
            rec.Y = 0
            rec.Width = Height
            rec.Height = Width
        ElseIf _Rotate = LabelRotate.Degree180 Then
            rec.X = 0
            rec.Y = 0
            rec.Width = Width
            rec.Height = Height
        ElseIf _Rotate = LabelRotate.Degree270 Then
            rec.X = 0
            rec.Y = 0
            rec.Width = Height
            rec.Height = Width
        Else
            rec.X = 0
            rec.Y = 0
            rec.Width = Width
            rec.Height = Height
        End If

        ' rf starts as the room left for text after taking away the image's height (image above or
        ' below) or its width (image left or right).
        Dim rf As RectangleF
        If _Image Is Nothing Then
            rf.X = 0
            rf.Y = 0
            rf.Width = rec.Width
            rf.Height = rec.Height
        Else
            If _ImageAlign = LabelImageAlign.Top Or _ImageAlign = LabelImageAlign.Bottom Then
                rf.X = 0
                rf.Y = 0
                rf.Width = rec.Width
                rf.Height = rec.Height - _Image.Height
            Else
                rf.X = 0
                rf.Y = 0
                rf.Width = rec.Width - _Image.Width
                rf.Height = rec.Height
            End If
        End If

        ' MeasureString wraps the text within that room and returns the size it actually needs, so
        ' rf becomes a tight box whose position is set below. The same StringFormat is used for
        ' drawing, so the wrap matches.
        rf.Size = g.MeasureString(_Text, Font, rf.Size, sf)

        Dim pf As New PointF
        ' Vertical pass: with an image on Top the text sits directly under it, and with an image
        ' on Bottom the image sits directly under the text.
        If _LineAlign = LabelLineAlign.Top Then
            If Not _Image Is Nothing Then
                If _ImageAlign = LabelImageAlign.Bottom Then
                    pf.Y = rf.Height
                Else
                    pf.Y = 0
                End If
                If _ImageAlign = LabelImageAlign.Top Then
                    rf.Y = _Image.Height
                Else
                    rf.Y = 0
                End If
            Else
                rf.Y = 0
            End If
        ElseIf _LineAlign = LabelLineAlign.Center Then
            If Not _Image Is Nothing Then
                If _ImageAlign = LabelImageAlign.Top Then
                    ' Image and text are centred as one stack: with rec.Height 100, image 20 and
                    ' text 30, the image starts at 25 and the text at 45, filling 25 to 75.
                    pf.Y = (rec.Height - _Image.Height - rf.Height) / 2
                    rf.Y = pf.Y + _Image.Height
                ElseIf _ImageAlign = LabelImageAlign.Bottom Then
                    rf.Y = (rec.Height - _Image.Height - rf.Height) / 2
                    pf.Y = rf.Y + _Image.Height
                Else
                    ' With the image beside the text, each is centred vertically on its own.
                    pf.Y = (rec.Height - _Image.Height) / 2
                    rf.Y = (rec.Height - rf.Height) / 2
                End If
            Else
                rf.Y = (rec.Height - rf.Height) / 2
            End If
        ElseIf _LineAlign = LabelLineAlign.Bottom Then
            If Not _Image Is Nothing Then
                If _ImageAlign = LabelImageAlign.Top Then
                    ' The stack is pushed to the bottom edge, and for a Top image the image ends
                    ' where the text begins.
                    pf.Y = rec.Height - _Image.Height - rf.Height
                    rf.Y = rec.Height - rf.Height
                ElseIf _ImageAlign = LabelImageAlign.Bottom Then
                    pf.Y = rec.Height - _Image.Height
                    rf.Y = rec.Height - rf.Height - _Image.Height
                Else
                    pf.Y = rec.Height - _Image.Height
                    rf.Y = rec.Height - rf.Height
                End If
            Else
                rf.Y = rec.Height - rf.Height
            End If
        End If

        ' Horizontal pass: an image above or below is centred over the text's measured width.
        If _Align = LabelAlign.Left Then
            If Not (_Image Is Nothing) Then
                If _ImageAlign = LabelImageAlign.Right Then
                    rf.X = 0
                    pf.X = rf.Width
                ElseIf _ImageAlign = LabelImageAlign.Top Or _ImageAlign = LabelImageAlign.Bottom Then
                    pf.X = (rf.Width - _Image.Width) / 2
                    rf.X = 0
                Else
                    pf.X = 0
                    rf.X = _Image.Width
                End If
            Else
                rf.X = 0
            End If
        ElseIf _Align = LabelAlign.Right Then
            If Not (_Image Is Nothing) Then
                If _ImageAlign = LabelImageAlign.Left Then
                    ' For Right align the text is flush right and a Left image sits immediately
                    ' before it, while a Right image is flush right with the text just before it.
                    rf.X = rec.Width - rf.Width
                    pf.X = rf.X - _Image.Width
                ElseIf _ImageAlign = LabelImageAlign.Right Then
                    pf.X = rec.Width - _Image.Width
                    rf.X = pf.X - rf.Width
                Else
                    rf.X = rec.Width - rf.Width
                    pf.X = rf.X + ((rf.Width - _Image.Width) / 2)
                End If
            Else
                rf.X = rec.Width - rf.Width
            End If
        ElseIf _Align = LabelAlign.Center Then
            If Not _Image Is Nothing Then
                If _ImageAlign = LabelImageAlign.Left Then
                    ' Centred as one row: with rec.Width 200, image 16 and text 100, the image
                    ' starts at 42 and the text at 58.
                    pf.X = (rec.Width - _Image.Width - rf.Width) / 2
                    rf.X = pf.X + Image.Width
                ElseIf _ImageAlign = LabelImageAlign.Right Then
                    rf.X = (rec.Width - _Image.Width - rf.Width) / 2
                    pf.X = rf.X + rf.Width
                Else
                    rf.X = (rec.Width - rf.Width) / 2
                    pf.X = (rec.Width - _Image.Width) / 2
                End If
            Else
                rf.X = (rec.Width - rf.Width) / 2
            End If
        End If

        ' TranslateTransform prepends by default, so the shift applies in layout space before the
        ' rotation. For Degree90 a layout point (x, y) lands at (rec.Height - y, x), which keeps
        ' the turned text inside the control and reads top to bottom.
        If _Rotate = LabelRotate.Degree90 Then
            g.RotateTransform(90)
            g.TranslateTransform(0, 0 - rec.Height)
        ElseIf _Rotate = LabelRotate.Degree180 Then
            g.RotateTransform(180)
            ' For Degree180 a point (x, y) lands at (rec.Width - x, rec.Height - y).
            g.TranslateTransform(0 - rec.Width, 0 - rec.Height)
        ElseIf _Rotate = LabelRotate.Degree270 Then
            g.RotateTransform(270)
            ' For Degree270 a point (x, y) lands at (y, rec.Width - x), so the text reads bottom
            ' to top.
            g.TranslateTransform(0 - rec.Width, 0)
        End If

        If Not _Image Is Nothing Then
            g.DrawImage(_Image, pf)
        End If
        ' The image is drawn at its natural size at pf, and the text is drawn inside rf with the
        ' same format used to measure it.
        g.DrawString(_Text, Font, textBrush, rf, sf)
        ' The brush and format are created on each paint and disposed here. The Graphics belongs
        ' to the paint event and is not disposed.
        sf.Dispose()
        textBrush.Dispose()

    End Sub
End Class
