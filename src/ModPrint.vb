Imports System.Drawing.Printing

Module ModPrint
    Public WithEvents pd As New System.Drawing.Printing.PrintDocument
    Public img As Bitmap
    Public pageRectangle As Rectangle
    Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        'draw the bitmap at the upper left hand corner of the page

        Dim leftMargin As Single
        leftMargin = pd.DefaultPageSettings.PrintableArea.Left

        Dim topMargin As Single
        topMargin = pd.DefaultPageSettings.PrintableArea.Top

        Dim PrintWidth As Single
        PrintWidth = pd.DefaultPageSettings.PrintableArea.Width

        Dim printHeight As Single
        ' Height keeps the cut area's proportions at full printable width, so w must not be zero.
        ' For example, a 200 by 100 area on an 800-wide printable area prints 400 high.
        printHeight = pd.DefaultPageSettings.PrintableArea.Width * pageRectangle.Height / pageRectangle.Width
        If PrintWidth = 0 Then
            ' Mono leaves PrintableArea empty (0 x 0); the page's margin bounds stand in for it there.
            leftMargin = e.MarginBounds.Left : topMargin = e.MarginBounds.Top : PrintWidth = e.MarginBounds.Width
            printHeight = PrintWidth * pageRectangle.Height / pageRectangle.Width
        End If
        ' The source rectangle is in pixels of the captured panel image, so x, y, w and h are
        ' panel coordinates.
        e.Graphics.DrawImage(img, New RectangleF(leftMargin, topMargin, PrintWidth, printHeight), pageRectangle, GraphicsUnit.Pixel)
    End Sub
    Public Sub cmdPrintPage(ByVal Panel1 As Panel, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)

        'rectangle of the part of the page that is to be cut and drawn in pd_printPage event
        If img IsNot Nothing Then img.Dispose()
        img = New Bitmap(Panel1.Width, Panel1.Height)
        Panel1.DrawToBitmap(img, New Rectangle(Point.Empty, img.Size))
        ' This must be set before Print, because the PrintPage handler reads it.
        pageRectangle = New Rectangle(x, y, w, h)
        'color page setting
        pd.DefaultPageSettings.Color = True
        pd.Print()

    End Sub
    Public Sub cmdPrintPage1(ByVal Panel1 As TableLayoutPanel, ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)

        'rectangle of the part of the page that is to be cut and drawn in pd_printPage event
        If img IsNot Nothing Then img.Dispose()
        img = New Bitmap(Panel1.Width, Panel1.Height)
        Panel1.DrawToBitmap(img, New Rectangle(Point.Empty, img.Size))
        pageRectangle = New Rectangle(x, y, w, h)
        'color page setting
        pd.DefaultPageSettings.Color = True
        pd.Print()

    End Sub
End Module
