' Stand-in for Microsoft.Office.Interop.PowerPoint: slides of text boxes, tables and pasted pictures, saved as a readable text file
Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Interop.PowerPoint

    Public Enum PpParagraphAlignment
        ppAlignCenter = 2
    End Enum
    Public Enum PpSaveAsFileType
        ppSaveAsDefault = 11
    End Enum
    Public Enum PpSlideLayout
        ppLayoutBlank = 12
    End Enum

    ' 1-based list, as Office collections are
    Public Class Items(Of T)
        Implements IEnumerable
        Friend ReadOnly List As New List(Of T)
        Default Public ReadOnly Property Item(Index As Integer) As T
            Get
                Return List(Index - 1)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    <ProgId("PowerPoint.Application")>
    Public Class Application
        Public ReadOnly Property Presentations As New Presentations(Me)
        Public Sub Quit()
            Presentations.List.Clear()
        End Sub
    End Class

    Public Class Presentations
        Inherits Items(Of Presentation)
        Private ReadOnly App As Application
        Friend Sub New(app As Application)
            Me.App = app
        End Sub
        ''' <summary>
        ''' WithWindow is ignored here, while PowerPoint opens a document window for the new
        ''' presentation when it is msoTrue.
        ''' </summary>
        Public Function Add(Optional WithWindow As MsoTriState = MsoTriState.msoTrue) As Presentation
            List.Add(New Presentation With {.Application = App})
            Return List.Last()
        End Function
    End Class

    Public Class PageSetup
        Public Property SlideWidth As Single = 960
        Public Property SlideHeight As Single = 540
    End Class

    Public Class Presentation
        Public Property Application As Application
        ''' <summary>
        ''' The password is only kept: SaveAs writes it nowhere, whereas PowerPoint write-protects
        ''' the saved file with it.
        ''' </summary>
        Public Property WritePassword As String = ""
        Public ReadOnly Property Slides As New Slides
        Public ReadOnly Property PageSetup As New PageSetup
        ' Writes FileName (".txt" added when it has no extension): slide by slide, each text box's text and each table row's
        ' cells joined by " | "; pictures go beside it as FileName_slide_shape.png
        Public Sub SaveAs(FileName As String, Optional FileFormat As PpSaveAsFileType = PpSaveAsFileType.ppSaveAsDefault, Optional EmbedTrueTypeFonts As MsoTriState = MsoTriState.msoFalse)
            ' FileFormat and EmbedTrueTypeFonts are ignored, unlike PowerPoint, which saves in the
            ' chosen format and embeds the fonts when asked.
            Dim f = If(Path.DirectorySeparatorChar = "/"c, FileName.Replace("\"c, "/"c), FileName)
            If Path.GetExtension(f) = "" Then f &= ".txt"
            Using w As New StreamWriter(f)
                For i = 1 To Slides.Count
                    w.WriteLine("Slide " & i)
                    For k = 1 To Slides(i).Shapes.Count
                        Dim s = Slides(i).Shapes(k)
                        If s.Table IsNot Nothing Then
                            For Each row As Row In s.Table.Rows
                                Dim shown As New List(Of Shape)
                                For Each c As Cell In row.Cells
                                    If Not shown.Contains(c.Shape) Then shown.Add(c.Shape)
                                Next
                                w.WriteLine("  | " & String.Join(" | ", shown.Select(Function(x) x.TextFrame.TextRange.Text.Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " "))))
                            Next
                        ElseIf s.Picture IsNot Nothing Then
                            Dim png = Path.ChangeExtension(f, Nothing) & "_" & i & "_" & k & ".png"
                            s.Picture.Save(png, Drawing.Imaging.ImageFormat.Png)
                            w.WriteLine("  [picture " & Path.GetFileName(png) & "]")
                        ElseIf s.Pasted Then
                            w.WriteLine("  [picture: the clipboard held none]")
                        Else
                            w.WriteLine("  " & s.TextFrame.TextRange.Text.Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf & "  "))
                        End If
                    Next
                Next
            End Using
        End Sub
        Public Sub Close()
            Application.Presentations.List.Remove(Me)
        End Sub
    End Class

    Public Class Slides
        Inherits Items(Of Slide)
        ''' <summary>
        ''' Layout is ignored and every slide starts empty, while PowerPoint applies the given
        ''' layout with its placeholders.
        ''' </summary>
        Public Function Add(Index As Integer, Layout As PpSlideLayout) As Slide
            List.Insert(Index - 1, New Slide)
            Return List(Index - 1)
        End Function
    End Class

    Public Class Slide
        Public ReadOnly Property Shapes As New Shapes
    End Class

    Public Class Shapes
        Inherits Items(Of Shape)
        ''' <summary>
        ''' Orientation is ignored here, while PowerPoint uses it to set the text direction of the
        ''' new box.
        ''' </summary>
        Public Function AddTextbox(Orientation As MsoTextOrientation, Left As Single, Top As Single, Width As Single, Height As Single) As Shape
            List.Add(New Shape With {.Left = Left, .Top = Top, .Width = Width, .Height = Height})
            Return List.Last()
        End Function
        Public Function AddTable(NumRows As Integer, NumColumns As Integer, Optional Left As Single = 0, Optional Top As Single = 0, Optional Width As Single = 0, Optional Height As Single = 0) As Shape
            List.Add(New Shape With {.Left = Left, .Top = Top, .Width = Width, .Height = Height, .Table = New Table(NumRows, NumColumns)})
            Return List.Last()
        End Function
        ' Pastes the picture on the clipboard (Mono's clipboard keeps none: the slide then notes that it got none)
        Public Function Paste() As Shape
            List.Add(New Shape With {.Pasted = True, .Picture = Windows.Forms.Clipboard.GetImage()})
            Return List.Last()
        End Function
    End Class

    Public Class Shape
        Friend Pasted As Boolean, Picture As Drawing.Image
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Table As Table
        Public ReadOnly Property TextFrame As New TextFrame
        Public ReadOnly Property Fill As New FillFormat
    End Class

    Public Class ColorFormat
        Public Property RGB As Integer
    End Class

    Public Class FillFormat
        Public ReadOnly Property ForeColor As New ColorFormat
    End Class

    Public Class TextFrame
        Public ReadOnly Property TextRange As New TextRange
        Public Property VerticalAnchor As MsoVerticalAnchor
        Public Property HorizontalAnchor As MsoHorizontalAnchor
    End Class

    Public Class TextRange
        Public Property Text As String = ""
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property ParagraphFormat As New ParagraphFormat
        ' The text keeps one format throughout, so any run of paragraphs is the whole range
        Public Function Paragraphs(Optional Start As Integer = -1, Optional Length As Integer = -1) As TextRange
            Return Me
        End Function
    End Class

    Public Class Font
        Public Property Name As String = "Calibri"
        Public Property Bold As MsoTriState
        Public Property Size As Single = 18
        Public Property Shadow As MsoTriState
        Public Property Underline As MsoTriState
        Public ReadOnly Property Color As New ColorFormat
    End Class

    Public Class ParagraphFormat
        Public Property Alignment As PpParagraphAlignment
    End Class

    Public Class Table
        Public ReadOnly Property Rows As New Items(Of Row)
        Public ReadOnly Property Columns As New Items(Of Column)
        Friend Sub New(rows As Integer, cols As Integer)
            For c = 1 To cols
                Columns.List.Add(New Column)
            Next
            For r = 1 To rows
                Me.Rows.List.Add(New Row)
                For c = 1 To cols
                    Me.Rows(r).Cells.List.Add(New Cell(Me, r, c))
                Next
            Next
        End Sub
        Public Function Cell(Row As Integer, Column As Integer) As Cell
            Return Rows(Row).Cells(Column)
        End Function
    End Class

    Public Class Row
        Public ReadOnly Property Cells As New Items(Of Cell)
        Public Property Height As Single
    End Class

    Public Class Column
        Public Property Width As Single
    End Class

    Public Class Cell
        Private ReadOnly Tbl As Table
        Private ReadOnly R, C As Integer
        Public Property Shape As New Shape
        Friend Sub New(t As Table, r As Integer, c As Integer)
            Tbl = t : Me.R = r : Me.C = c
        End Sub
        ' The merged cells share this cell's shape, so they show one text
        Public Sub Merge(MergeTo As Cell)
            For i = Math.Min(R, MergeTo.R) To Math.Max(R, MergeTo.R)
                For j = Math.Min(C, MergeTo.C) To Math.Max(C, MergeTo.C)
                    Tbl.Cell(i, j).Shape = Shape
                Next
            Next
        End Sub
    End Class
End Namespace
