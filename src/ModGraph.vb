Imports System.Windows.Forms.DataVisualization.Charting
Imports Microsoft.Office.Core
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics
Imports System.Drawing.Color
Imports System.IO

Module ModGraph
    ''' <summary>
    ''' Holds the query text that GenGraph builds for the current series; the data adapter and the
    ''' data reader for that series both run this same text.
    ''' </summary>
    Dim sSQL As String
    ''' <summary>
    ''' GenGraph replaces this with a fresh ChartArea on every call and adds it as the chart's only
    ''' area, so each call starts from default axis settings.
    ''' </summary>
    Dim MainChartArea As System.Windows.Forms.DataVisualization.Charting.ChartArea
    Dim MainChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea
    Dim MainChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea
    Dim MainChartArea3 As System.Windows.Forms.DataVisualization.Charting.ChartArea
    ''' <summary>
    ''' GenGraph assigns a new Series here on each call, but the series that receive points are
    ''' created by name through SampleChart.Series.Add.
    ''' </summary>
    Dim Dataseries As System.Windows.Forms.DataVisualization.Charting.Series
    ''' <summary>
    ''' DrawGraph sets this and chartIDName for each chart definition it handles; chartIDName is the
    ''' control name it searches for in frmGraph.Panel1.
    ''' </summary>
    Dim currentChartID As Integer
    Dim chartIDName As String
    Dim seriesname As String = ""
    Dim Numsub As Integer
    Dim Numsub2 As Integer
    Dim l As Integer
    Dim ChartLegend As New Legend
    ''' <summary>
    ''' Shared by both public methods. GenGraph fills and later clears its "tblChartDef" table, and
    ''' DrawGraph reads its "tblChart" table, which must already be loaded before DrawGraph runs.
    ''' </summary>
    Public tblChart As New DataSet
    ''' <summary>
    ''' GenGraph fills this once per series only to count the rows the query returns, then clears it
    ''' before the rows are plotted from a data reader.
    ''' </summary>
    Dim DataSet_Graph As New DataSet
    Dim x As Integer

    ''' <summary>
    ''' Inside GenGraph these names are hidden by its Level parameter, so that method never reads or
    ''' writes this field.
    ''' </summary>
    Public Level, ID As String
    ''' <summary>
    ''' Adds the chart to frmGraph's own control collection and sets its top edge to Pos pixels, so
    ''' callers choose the vertical stacking.
    ''' </summary>
    Public Sub addcontrols(SampleChart As Chart, Pos As Integer)
        frmGraph.Controls.Add(SampleChart)
        SampleChart.Top = Pos
    End Sub
    ''' <summary>
    ''' Renders the chart as a BMP into memory and puts a Bitmap of it on the clipboard; AddSlide's
    ''' Paste then inserts that clipboard image into the slide.
    ''' </summary>
    Private Sub GraphCopy(GraphChart As Chart)
        Dim stream As New MemoryStream()
        GraphChart.SaveImage(stream, Imaging.ImageFormat.Bmp)
        Clipboard.SetDataObject(New Bitmap(stream))
    End Sub
    ''' <summary>
    ''' Builds one slide: a title table across the top and, under it, whatever image is on the
    ''' clipboard. GraphCopy must run just before this call, or the slide gets stale or missing
    ''' clipboard content.
    ''' </summary>
    Private Sub AddSlide(ByVal Pres As Microsoft.Office.Interop.PowerPoint.Presentation, ByVal SlideNumber As Integer, _
    ByVal strTitle As String, ByVal NumberOfRows As Integer, _
    ByVal NumberOfColumns As Integer, ByVal ChartTitle As String)

        Dim newSlide As Microsoft.Office.Interop.PowerPoint.Slide
        Dim newTable As Microsoft.Office.Interop.PowerPoint.Table
        Dim i As Integer = 0
        Dim j As Integer
        Dim oRow As Microsoft.Office.Interop.PowerPoint.Row

        ' A blank layout has no placeholders, so the table added next becomes Shapes(1) and the
        ' pasted picture becomes Shapes(2).
        newSlide = Pres.Slides.Add(SlideNumber, Microsoft.Office.Interop.PowerPoint.PpSlideLayout.ppLayoutBlank)
        ' The table is 60 points high and one point narrower than the slide. DrawGraph passes 1
        ' row and 1 column, which gives a single title cell.
        newTable = newSlide.Shapes.AddTable(NumberOfRows, NumberOfColumns, _
         0, 0, Pres.PageSetup.SlideWidth - 1, 60).Table

        newSlide.Shapes(1).Left = 1
        newSlide.Shapes(1).Height = 60
        newSlide.Shapes(1).Width = Pres.PageSetup.SlideWidth - 1
        ' Pastes the clipboard content as the slide's second shape and sizes it below, so the
        ' chart image starts at 61 points, just beneath the 60-point table.
        newSlide.Shapes.Paste()

        newSlide.Shapes(2).Top = 61
        newSlide.Shapes(2).Left = 2
        ' The picture is as tall as the whole slide but starts at 61 points, so its lower part
        ' extends past the slide edge.
        newSlide.Shapes(2).Height = Pres.PageSetup.SlideHeight - 1
        newSlide.Shapes(2).Width = Pres.PageSetup.SlideWidth - 1

        ' Every cell receives the same ChartTitle text, centred on both axes; i and j only count
        ' rows and columns.
        For Each oRow In newTable.Rows
            i = i + 1
            j = 0
            For Each oCell As Microsoft.Office.Interop.PowerPoint.Cell In oRow.Cells
                j = j + 1

                With oCell.Shape.TextFrame
                    .TextRange.Text = ChartTitle
                    .VerticalAnchor = MsoVerticalAnchor.msoAnchorMiddle
                    .HorizontalAnchor = MsoHorizontalAnchor.msoAnchorCenter
                    .TextRange.ParagraphFormat.Alignment = Microsoft.Office.Interop.PowerPoint.PpParagraphAlignment.ppAlignCenter
                    ' Only cell (1,1) gets the light grey fill and black text. With the 1×1 table
                    ' that DrawGraph requests, that cell is the whole title bar.
                    newTable.Cell(1, 1).Shape.Fill.ForeColor.RGB = RGB(238, 233, 233)
                    newTable.Cell(1, 1).Shape.TextFrame.TextRange.Font.Color.RGB = RGB(0, 0, 0)
                End With
            Next
        Next
    End Sub
    ''' <summary>
    ''' Draws one chart. It loads every definition row for ChartID, adds one series per row, fills
    ''' each series from a per-series SQL query, copies the finished chart to the clipboard, then
    ''' strips the series and clears the definitions. The ChartType argument is overwritten by each
    ''' row's own ChartType, and Level picks both how rows are grouped and the series name prefix.
    ''' </summary>
    Public Sub GenGraph(ByVal SampleChart As Chart, ByVal ChartID As Integer, ByVal chartNumber As Integer, ByVal Level As String, ByVal ChartType As String, ByVal Pallete As String, ByVal TrendType As String)
        ' New area objects on each call, so nothing set on a previous chart's area carries over
        ' after ChartAreas.Clear below.
        MainChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        MainChartArea1 = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        MainChartArea2 = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        MainChartArea3 = New System.Windows.Forms.DataVisualization.Charting.ChartArea
        Dataseries = New System.Windows.Forms.DataVisualization.Charting.Series
        Dim SQL4 As String
        ' ChartID is inserted inside IN (...), so a comma-separated list would load the
        ' definitions of several charts into one chart. ORDER BY SNo fixes the order in which the
        ' series are added.
        SQL4 = "SELECT * FROM tblChartDef where ChartID IN (" & ChartID & ") ORDER BY SNo"
        Dim DA12 As New SqlClient.SqlDataAdapter(SQL4, HSESDB)
        ' Fill appends to "tblChartDef"; the table is cleared at the end of this method so that
        ' the next call sees only its own definitions.
        DA12.Fill(tblChart, "tblChartDef")
        Dim DataRow As DataRow
        Dim DataTable As DataTable = tblChart.Tables("tblChartDef")

        ' Removes everything left from a previous use of the same control before the one legend
        ' and one area are rebuilt.
        SampleChart.Series.Clear()
        SampleChart.ChartAreas.Clear()
        SampleChart.Titles.Clear()
        SampleChart.Legends.Clear()
        SampleChart.Legends.Add("Default")
        SampleChart.Legends(0).BorderColor = Color.Black
        SampleChart.Legends(0).BackColor = Color.Transparent
        SampleChart.Legends(0).Docking = Docking.Bottom
        SampleChart.Legends(0).IsDockedInsideChartArea = False
        SampleChart.Legends(0).TableStyle = LegendTableStyle.Wide
        SampleChart.Legends(0).Alignment = StringAlignment.Center
        SampleChart.Legends(0).BorderWidth = 0
        SampleChart.Legends(0).TextWrapThreshold = 100
        SampleChart.ChartAreas.Add(MainChartArea)
        ' A fixed 960×480 size, so GraphCopy's bitmap has the same dimensions for every slide.
        SampleChart.Height = 480
        SampleChart.Width = 960
        SampleChart.ChartAreas(0).AxisY.Title = "Number of Clients"
        SampleChart.BackColor = Color.WhiteSmoke
        SampleChart.BorderSkin.SkinStyle = BorderSkinStyle.Sunken
        SampleChart.BorderlineDashStyle = ChartDashStyle.Solid
        SampleChart.BorderlineColor = Color.Blue
        SampleChart.BorderlineWidth = 2
        ' Palette names are matched exactly and case-sensitively; any other value leaves the
        ' chart's existing palette unchanged.
        If Pallete = "Berry" Then
            SampleChart.Palette = ChartColorPalette.Berry
        ElseIf Pallete = "Bright" Then
            SampleChart.Palette = ChartColorPalette.Bright
        ElseIf Pallete = "BrightPastel" Then
            SampleChart.Palette = ChartColorPalette.BrightPastel
        ElseIf Pallete = "Chocolate" Then
            SampleChart.Palette = ChartColorPalette.Chocolate
        ElseIf Pallete = "EarthTones" Then
            SampleChart.Palette = ChartColorPalette.EarthTones
        ElseIf Pallete = "Excel" Then
            SampleChart.Palette = ChartColorPalette.Excel
        ElseIf Pallete = "Fire" Then
            SampleChart.Palette = ChartColorPalette.Fire
        ElseIf Pallete = "Grayscale" Then
            SampleChart.Palette = ChartColorPalette.Grayscale
        ElseIf Pallete = "Light" Then
            SampleChart.Palette = ChartColorPalette.Light
        ElseIf Pallete = "None" Then
            SampleChart.Palette = ChartColorPalette.None
        ElseIf Pallete = "Pastel" Then
            SampleChart.Palette = ChartColorPalette.Pastel
        ElseIf Pallete = "SeaGreen" Then
            SampleChart.Palette = ChartColorPalette.SeaGreen
        ElseIf Pallete = "SemiTransparent" Then
            SampleChart.Palette = ChartColorPalette.SemiTransparent
        End If
        SampleChart.ChartAreas(0).BackColor = Color.LemonChiffon
        SampleChart.ChartAreas(0).BackGradientStyle = GradientStyle.LeftRight
        SampleChart.ChartAreas(0).BackHatchStyle = ChartHatchStyle.DarkUpwardDiagonal
        SampleChart.ChartAreas(0).AxisX.MajorGrid.Enabled = False
        SampleChart.ChartAreas(0).AxisY.MajorGrid.Enabled = False
        SampleChart.ChartAreas(0).AxisX.MinorGrid.Enabled = False
        SampleChart.ChartAreas(0).AxisY.MinorGrid.Enabled = False
        SampleChart.ChartAreas(0).AxisX.MajorTickMark.Enabled = True
        SampleChart.ChartAreas(0).AxisX.MinorTickMark.Enabled = False
        SampleChart.ChartAreas(0).AxisY.MinorTickMark.Enabled = False
        SampleChart.ChartAreas(0).AxisX2.MajorTickMark.Enabled = False
        SampleChart.ChartAreas(0).AxisX2.MinorGrid.Enabled = False
        SampleChart.ChartAreas(0).AxisX2.MajorGrid.Enabled = False
        ' The secondary Y axis is switched on for every chart. Only series whose SNo is above 99
        ' are moved onto it, and those series also set its title.
        SampleChart.ChartAreas(0).AxisY2.Enabled = AxisEnabled.True
        SampleChart.ChartAreas(0).AxisY2.LabelStyle.Enabled = True
        SampleChart.ChartAreas(0).AxisY2.MajorGrid.Enabled = False
        ki = 0
        Dim ChartSeriesName As String
        ' One definition row produces one series and one query. All series share the chart's
        ' single area and X axis.
        For Each DataRow In DataTable.Rows
            ki = ki + 1
            ' Series names join Level, SNo and ChartSeries; for example "Region", 101 and "Tested"
            ' give "Region101Tested". Two rows with the same SNo and ChartSeries would produce the
            ' same name, and adding the second would fail.
            ChartSeriesName = Level & DataRow.Item("SNo") & DataRow.Item("ChartSeries")
            SampleChart.Series.Add(ChartSeriesName)
            ' SNo above 99 marks a ratio series. It is plotted as a percentage on the right-hand
            ' axis, while lower SNo values plot raw numerator totals on the left axis.
            If DataRow.Item("SNo") > 99 Then
                SampleChart.Series(ChartSeriesName).YAxisType = AxisType.Secondary
                SampleChart.ChartAreas(0).AxisY2.Title = "Percentage %"
            End If
            SampleChart.Series(ChartSeriesName).LegendText = DataRow.Item("ChartSeries")
            ' The row's own type replaces the argument, so series in one chart can each use a
            ' different type.
            ChartType = DataRow.Item("ChartType")
            ' For these three levels the result is split by that tblFacilities column within each
            ' period, and FacName holds that column's value. For any other level, FacName holds
            ' the period itself.
            If Level = "Region" Or Level = "District" Or Level = "Facility" Then
                If TrendType = "Quarterly" Then
                    ' Numerator side: each value whose IndicatorName is in the positive list
                    ' counts as +Value, one in the negative list as -Value, and any other is
                    ' dropped by the IS NOT NULL filter. The sums are grouped per period and
                    ' URSID, and the denominator side is LEFT JOINed, so missing denominators come
                    ' back as NULL. OrderID joins YearName with the quarter index; for example
                    ' 2020 and 'Apr-Jun' give '20202', which makes quarters sort in calendar
                    ' order.
                    sSQL = "SELECT " & Level & " AS FacName, OrderID, ReportPeriodName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM tblFacilities INNER JOIN ( SELECT OrderID, DATA4.URSID, DATA4.ReportPeriodName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM (SELECT URSID, ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null))))AS OrderID, Quarter, YearName, sum(TotalValue) AS TotalValue_Num" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName, URSID) AS DATA4" _
                        & " LEFT JOIN" _
                        & " (SELECT URSID, ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName, URSID) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName AND DATA4.URSID=DATA5.URSID)" _
                        & " GROUP BY DATA4.ReportPeriodName, OrderID, DATA4.URSID) AS DATA6 ON (DATA6.URSID=tblFacilities.URSID)" _
                        & " GROUP BY " & Level & ", OrderID, ReportPeriodName" _
                        & " ORDER BY OrderID, " & Level & ""
                ElseIf TrendType = "Yearly" Then
                    ' Same numerator and denominator pipeline as the quarterly query, but the
                    ' outer query groups by YearName, so each row is one level value for one
                    ' calendar year.
                    sSQL = "SELECT " & Level & " AS FacName,  YearName As ReportPeriodName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM tblFacilities INNER JOIN ( SELECT OrderID, DATA4.URSID, DATA4.YearName,DATA4.FY, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM (SELECT URSID, ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null))))AS OrderID, Quarter, YearName, FY, sum(TotalValue) AS TotalValue_Num" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName,FY, URSID) AS DATA4" _
                        & " LEFT JOIN" _
                        & " (SELECT URSID, ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName, URSID) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName AND DATA4.URSID=DATA5.URSID)" _
                        & " GROUP BY DATA4.YearName, DATA4.FY, OrderID, DATA4.URSID) AS DATA6 ON (DATA6.URSID=tblFacilities.URSID)" _
                        & " GROUP BY " & Level & ", YearName" _
                        & " ORDER BY YearName, " & Level & ""
                ElseIf TrendType = "FY" Then
                    ' Groups by FY, where Oct-Dec counts toward the next year: Oct-Dec 2020 has FY
                    ' 2021, while Jan-Mar to Jul-Sep 2021 also have FY 2021.
                    sSQL = "SELECT " & Level & " AS FacName,  FY As ReportPeriodName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM tblFacilities INNER JOIN ( SELECT OrderID, DATA4.URSID, DATA4.YearName,DATA4.FY, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM (SELECT URSID, ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null))))AS OrderID, Quarter, YearName, FY, sum(TotalValue) AS TotalValue_Num" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName,FY, URSID) AS DATA4" _
                        & " LEFT JOIN" _
                        & " (SELECT URSID, ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName, URSID) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName AND DATA4.URSID=DATA5.URSID)" _
                        & " GROUP BY DATA4.YearName, DATA4.FY, OrderID, DATA4.URSID) AS DATA6 ON (DATA6.URSID=tblFacilities.URSID)" _
                        & " GROUP BY " & Level & ", FY" _
                        & " ORDER BY FY, " & Level & ""
                End If
            Else
                ' No facility split here: each row totals every selected URSID for one quarter,
                ' and ReportPeriodName, such as "Apr-Jun 2020", becomes the X value.
                If TrendType = "Quarterly" Then
                    sSQL = "SELECT DATA4.ReportPeriodName as FacName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM (SELECT ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null))))AS OrderID, Quarter, YearName, sum(TotalValue) AS TotalValue_Num" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName) AS DATA4" _
                        & " LEFT JOIN" _
                        & " (SELECT ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName)" _
                        & " GROUP BY DATA4.ReportPeriodName, OrderID" _
                        & " ORDER BY OrderID"
                ElseIf TrendType = "Yearly" Then
                    ' Totals per calendar year; YearName is both the X value and the sort key.
                    sSQL = "SELECT DATA4.YearName as FacName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM (SELECT ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null))))AS OrderID, Quarter, YearName, sum(TotalValue) AS TotalValue_Num" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName) AS DATA4" _
                        & " LEFT JOIN" _
                        & " (SELECT ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName)" _
                        & " GROUP BY DATA4.YearName" _
                        & " ORDER BY DATA4.YearName"
                ElseIf TrendType = "FY" Then
                    ' Totals per FY, using the same Oct-Dec shift as the grouped FY query, sorted
                    ' by FY.
                    sSQL = "SELECT DATA4.FY as FacName, sum(TotalValue_Num) AS TotalValue_Num, sum(TotalValue_Den) AS TotalValue_Den" _
                        & " FROM (SELECT ReportPeriodName, iif([Quarter]='Jan-Mar',CONCAT(YearName, 1),iif([Quarter]='Apr-Jun',CONCAT(YearName, 2),iif([Quarter]='Jul-Sep',CONCAT(YearName, 3),iif([Quarter]='Oct-Dec',CONCAT(YearName, 4),null))))AS OrderID, Quarter, YearName,FY, sum(TotalValue) AS TotalValue_Num" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Num") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Num") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName,FY) AS DATA4" _
                        & " LEFT JOIN" _
                        & " (SELECT ReportPeriodName, Quarter, YearName, sum(TotalValue) AS TotalValue_Den" _
                        & " FROM (SELECT *, CONCAT(SemiAnnual, ' ', FY)AS SemiYear" _
                        & " FROM (SELECT *, IIF([Quarter] IN ('Oct-Dec','Jan-Mar'), 'SAPR1', 'SAPR2') AS SemiAnnual, IIF([Quarter] IN ('Oct-Dec'), [YearName]+1, [YearName]) AS FY, IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null))AS TotalValue" _
                        & " FROM (SELECT DATA.*, PERIOD.ReportPeriodName, YearName, Quarter" _
                        & " FROM (SELECT AllDataValue.*, tblIndicatorDefinition.IndicatorName from AllDataValue INNER JOIN tblIndicatorDefinition ON (AllDataValue.IndicatorID=tblIndicatorDefinition.IndicatorID) WHERE AllDataValue.POS IN ( " & DataRow.Item("POS") & ") AND URSID IN (" & Facilities & ")) AS DATA INNER JOIN (SELECT CONCAT(YearID,PeriodID)AS ReportPeriodID, YearName, Quarter, CONCAT(Quarter, ' ' , YearName)AS ReportPeriodName from tblPeriods, tblPeriodYear WHERE  CONCAT(YearID,PeriodID) IN (" & ReportingPeriodQuarter & ")) AS PERIOD ON (DATA.ReportPeriod=PERIOD.ReportPeriodID)) AS DATA1) AS DATA2" _
                        & " WHERE IIF([IndicatorName] IN (" & DataRow.Item("Positive_variables_Den") & "), [Value], IIF([IndicatorName] IN (" & DataRow.Item("Negative_variables_Den") & "), -[Value], Null)) IS NOT NULL) AS DATA3  " _
                        & " GROUP BY ReportPeriodName, Quarter, YearName) AS DATA5 ON (DATA4.ReportPeriodName=DATA5.ReportPeriodName)" _
                        & " GROUP BY DATA4.FY" _
                        & " ORDER BY DATA4.FY"
                End If
            End If
            Dim DA As New SqlClient.SqlDataAdapter(sSQL, HSESDB)
            Dim n As Integer
            n = ki
            ' The same query runs twice. This filled copy is used only to learn rNum, the row
            ' count, which the label logic below needs to spot the last reader row.
            DA.Fill(DataSet_Graph, "tblGraph")
            Dim objTable As DataTable = DataSet_Graph.Tables("tblGraph")
            Dim Cmd As New SqlClient.SqlCommand(sSQL, HSESDB)
            Dim SrNo As Integer = 0
            Dim x As Integer = 0
            Dim i As Integer
            Dim rNum As Integer
            ' Fill manages the connection state itself, but ExecuteReader needs an open
            ' connection, so it is opened here if it is closed.
            If HSESDB.State = ConnectionState.Closed Then HSESDB.Open()
            Dim DR As SqlClient.SqlDataReader
            Dim rIndex As Integer
            Dim PrevioRe As String = "Nothing"
            Dim CurrentRe As String = "Nothing"
            Dim SumofCellValues As Integer = 0
            Dim [Step] As Integer = 0
            Dim Slice As Integer = 1
            Dim LastIndex As Integer = 0

            DR = Cmd.ExecuteReader
            Try
            ' rNum must match the number of rows the reader returns, since x = rNum is how the
            ' final row is detected.
            rNum = objTable.Rows.Count()

            For Each objRow As DataRow In objTable.Rows
                If CurrentRe = objRow("FacName").ToString Then
                    SumofCellValues = SumofCellValues + 1
                End If
                CurrentRe = objRow("FacName").ToString
            Next objRow
            ' Emptying "tblGraph" now means the next series' Fill starts from zero rows instead of
            ' adding to this series' count.
            DataSet_Graph.Tables("tblGraph").Clear()
            ' Each reader row adds exactly one point, so SrNo, which counts from 0, stays equal to
            ' the index of the point just added.
            Do While (DR.Read())
                x = x + 1
                If DataRow.Item("SNo") > 99 Then
                    ' A ratio needs both sums. If either is NULL, a placeholder point at 0 is
                    ' added and marked IsEmpty, so the X position stays but no value is drawn.
                    If IsDBNull(DR("TotalValue_Num")) OrElse IsDBNull(DR("TotalValue_Den")) Then
                        SampleChart.Series(ChartSeriesName).Points(SampleChart.Series(ChartSeriesName).Points.AddXY(DR("FacName").ToString, 0)).IsEmpty = True
                    Else
                        ' For example, numerator 45 and denominator 60 plot 75. A denominator that
                        ' is zero rather than NULL is not caught here.
                        SampleChart.Series(ChartSeriesName).Points.AddXY(DR("FacName").ToString, DR("TotalValue_Num") / DR("TotalValue_Den") * 100)
                    End If
                Else
                    ' Count series plot the numerator total as text; the chart control converts it
                    ' to a Y value.
                    SampleChart.Series(ChartSeriesName).Points.AddXY(DR("FacName").ToString, DR("TotalValue_Num").ToString)
                End If
                ' Grouped results arrive sorted by period and then by level value, so consecutive
                ' rows share a period. Custom labels on the second label row draw one boxed period
                ' caption spanning each run of points; Step is where the current run starts and
                ' Slice is its length.
                If Level = "Region" Or Level = "District" Or Level = "Facility" Then
                    ' Same period as the previous row, so the current run grows by one point.
                    If PrevioRe = DR("ReportPeriodName").ToString Then
                        Slice = Slice + 1
                        If (x = rNum) Then
                            ' The final row continues a run, so that run is closed here. For
                            ' example, rows (Q1,A), (Q1,B), (Q2,A), (Q2,B) end with Step 2 and
                            ' Slice 2, which gives a Q2 label from 2.5 to 4.5.
                            SampleChart.ChartAreas(0).AxisX.CustomLabels.Add([Step] + 0.5, [Step] + Slice + 0.5,
                                                                             DR("ReportPeriodName").ToString, 1, LabelMarkStyle.Box,
                                                                             GridTickTypes.Gridline)
                        End If
                        LastIndex = 0
                        GoTo Nexto
                    Else
                        ' A period change closes the previous run. In the four-row example, row 3
                        ' labels Q1 from 0.5 to 2.5 and moves Step to 2.
                        If (x > 1 And x <> rNum) Then
                            SampleChart.ChartAreas(0).AxisX.CustomLabels.Add([Step] + 0.5, [Step] + Slice + 0.5,
                                                                             PrevioRe, 1,
                                                                             LabelMarkStyle.Box,
                                                                             GridTickTypes.Gridline)
                            [Step] = [Step] + Slice
                            Slice = 1
                            LastIndex = 0
                        End If
                    End If
                    ' LastIndex covers runs of one point. With rows (Q1,A), (Q2,A), (Q3,A), row 2
                    ' labels Q1 in the branch above. Row 3 skips that branch because x = rNum, so
                    ' LastIndex reaches 2 and Q2 is labelled from 1.5 to 2.5 here.
                    If (Slice = 1) Then
                        LastIndex = LastIndex + 1
                        If (LastIndex > 1) Then
                            SampleChart.ChartAreas(0).AxisX.CustomLabels.Add([Step] + 0.5, [Step] + Slice + 0.5,
                                                                             PrevioRe, 1, LabelMarkStyle.Box,
                                                                             GridTickTypes.Gridline)
                            [Step] = [Step] + Slice
                            Slice = 1
                        End If
                        ' Still in the single-point case, the final row then labels its own
                        ' period; in the three-row example Q3 spans 2.5 to 3.5.
                        If (rNum = x) Then
                            SampleChart.ChartAreas(0).AxisX.CustomLabels.Add([Step] + 0.5, [Step] + Slice + 0.5,
                                                                             DR("ReportPeriodName").ToString, 1,
                                                                             LabelMarkStyle.Box,
                                                                             GridTickTypes.Gridline)
                        End If
                    End If
Nexto:
                    ' Records this row's period so the next row can tell whether it continues the
                    ' run.
                    PrevioRe = DR("ReportPeriodName").ToString
                End If
                SampleChart.Series(ChartSeriesName).IsValueShownAsLabel = True
                ' The type comes from the definition row. An unrecognised name leaves the series
                ' at its existing type, and "Pie" is drawn as a doughnut.
                If ChartType = "Spline" Then
                    SampleChart.Series(ChartSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Spline
                ElseIf ChartType = "Line" Then
                    SampleChart.Series(ChartSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Line
                ElseIf ChartType = "Column" Then
                    SampleChart.Series(ChartSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Column
                ElseIf ChartType = "Pie" Then
                    SampleChart.Series(ChartSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.Doughnut
                    SampleChart.Series(ChartSeriesName)("PieDrawingStyle") = "SoftEdge"
                    SampleChart.Series(ChartSeriesName)("DoughnutRadius") = "80"
                ElseIf ChartType = "StackedColumn" Then
                    SampleChart.Series(ChartSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn
                ElseIf ChartType = "StackedColumn100" Then
                    SampleChart.Series(ChartSeriesName).ChartType = DataVisualization.Charting.SeriesChartType.StackedColumn100
                End If
                SampleChart.Series(ChartSeriesName).BorderWidth = 3
                ' The custom "DrawingStyle" attribute only affects series types that support it,
                ' such as the column types.
                SampleChart.Series(ChartSeriesName)("DrawingStyle") = "Cylinder"
                ' Point labels overwrite the values shown by IsValueShownAsLabel. A ratio series
                ' shows "(75%)", while a count series shows the percentage, a line break and the
                ' numerator, for example "(75%)" then "45". Points with a NULL sum keep their
                ' default label.
                If DataRow.Item("SNo") > 99 Then
                    If Not IsDBNull(DR("TotalValue_Num")) And Not IsDBNull(DR("TotalValue_Den")) Then
                        ' FormatPercent with 0 digits turns 45/60 into "75%", using the current
                        ' culture's percent format.
                        SampleChart.Series(ChartSeriesName).Points(SrNo).Label = "(" & FormatPercent(DR("TotalValue_Num") / DR("TotalValue_Den"), 0) & ")"
                    End If
                Else
                    If Not IsDBNull(DR("TotalValue_Num")) And Not IsDBNull(DR("TotalValue_Den")) Then
                        SampleChart.Series(ChartSeriesName).Points(SrNo).Label = "(" & FormatPercent(DR("TotalValue_Num") / DR("TotalValue_Den"), 0) & ")" & vbNewLine & DR("TotalValue_Num").ToString
                    End If
                End If

                ' Advanced for every row, including empty points, so labels stay on the right
                ' point.
                SrNo = SrNo + 1
            Loop
            SampleChart.ChartAreas(0).AxisX.IsLabelAutoFit = True
            ' An interval of 1 puts a label under every point rather than letting the axis skip
            ' some.
            SampleChart.ChartAreas(0).AxisX.Interval = 1
            SampleChart.ChartAreas(0).AxisX.LabelAutoFitStyle = LabelAutoFitStyles.IncreaseFont Or LabelAutoFitStyles.DecreaseFont Or LabelAutoFitStyles.WordWrap
            Finally
            ' The reader is closed even if plotting throws, which frees the connection for the
            ' next series' Fill and ExecuteReader.
            DR.Close()
            End Try
            Cmd.Dispose()
        Next
        ' The chart is copied to the clipboard while all its series are still present; the series
        ' are removed immediately afterwards.
        GraphCopy(SampleChart)
        ci = SampleChart.Series.Count - 1
        ' Removes series from the last index down to 0, so each removal leaves the lower indices
        ' unchanged.
        If SampleChart.Series.Count > 0 Then
            For j As Integer = ci To 0 Step -1
                SampleChart.Series.Remove(SampleChart.Series(j))
            Next
            ci = ki - 1
        End If
        ' Without this clear, the next GenGraph's Fill would add its definitions to this chart's
        ' rows and draw both sets.
        tblChart.Tables("tblChartDef").Clear()
    End Sub
    ''' <summary>
    ''' Exports every chart selected in frmImportExport to a new PowerPoint deck, one slide per
    ''' chart. It creates the Chart controls first, then draws each one with GenGraph and turns it
    ''' into a slide with AddSlide. Nothing happens unless the user confirms a folder.
    ''' </summary>
    Public Sub DrawGraph(FolderBrowserDialog1 As FolderBrowserDialog, TrendType As String)
        Dim ppt As Microsoft.Office.Interop.PowerPoint.Application
        Dim objP As Microsoft.Office.Interop.PowerPoint.Presentation
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            ' Starts or attaches to PowerPoint through late-bound COM. msoFalse below creates the
            ' presentation without opening a window for it.
            ppt = CreateObject("Powerpoint.Application")
            objP = ppt.Presentations.Add(MsoTriState.msoFalse)
            Dim slideNumber, NumberOfRows, NumberOfColumns As Integer
            Dim SelChartType As String
            Dim SelectedChartName As String
            Dim dRow As DataRow
            Dim rowsarray As DataRow()
            Dim arraycount As Integer
            ' Selects the chart definitions whose ChartID is in the POSID list. The same set of
            ' rows is repeated for every checked program in the list.
            rowsarray = tblChart.Tables("tblChart").Select("ChartID IN (" & POSID & ")")
            arraycount = rowsarray.Count
            Dim ChartName As String
            Dim n As Integer = 0
            frmImportExport.ProgressBar1.Value = 0
            Dim h As Integer
            h = 0
            ' Indexes 0 to 1000 exist and n starts at 1, so at most 1000 charts can be created
            ' across all checked items.
            Dim MyChart(1000) As Chart
            Dim mChart As Chart
            ' First pass: creates and names one empty Chart per checked item and definition row,
            ' then parks it on frmGraph.Panel1 so the second pass can find it by name.
            For Each listItem As Object In frmImportExport.ListProgram.Items
                If listItem.Checked = True Then
                    SelectedChartName = listItem.SubItems(1).Text
                    For Each dRow In rowsarray
                        n = n + 1
                        MyChart(n) = New Chart
                        frmGraph.Panel1.Controls.Add(MyChart(n))
                        ' The name joins the item's second-column text with ChartID; for example
                        ' "Region" and 5 give "Region5".
                        MyChart(n).Name = SelectedChartName & dRow.Item("ChartID")
                    Next dRow
                End If
            Next
            ' Second pass: same loops in the same order, so each name built here matches a chart
            ' created above.
            n = 0
            For Each listItem As Object In frmImportExport.ListProgram.Items
                If listItem.Checked = True Then
                    SelectedChartName = listItem.SubItems(1).Text
                    For Each dRow In rowsarray
                        ' Val turns ChartID into a number, so the text matches the first pass only
                        ' when ChartID's own text is that plain number.
                        chartIDName = SelectedChartName & Val(dRow.Item("ChartID"))
                        currentChartID = Val(dRow.Item("ChartID"))
                        ChartName = dRow.Item("ChartName")
                        SelChartType = dRow.Item("ChartType")
                        Dim Pallete As String = dRow.Item("ColorType")
                        ' h counts the definitions processed and becomes the slide position, so
                        ' slides are inserted in the same order as the charts.
                        h = h + 1
                        ' Each control in Panel1 is read as a Chart, so the panel must hold only
                        ' Chart controls.
                        For Each mChart In frmGraph.Panel1.Controls
                            If (mChart.Name = chartIDName) Then
                                ' The selected item's text is passed as GenGraph's Level, so
                                ' "Region", "District" or "Facility" split the data by that
                                ' column, and any other text totals by period only.
                                GenGraph(mChart, currentChartID, h, SelectedChartName, SelChartType, Pallete, TrendType)
                                Dim r As Integer = 1
                                Dim c As Integer = 1
                                slideNumber = h
                                ' Must follow GenGraph, whose last step put this chart's image on
                                ' the clipboard. The slide gets a one-cell title table holding
                                ' ChartName.
                                AddSlide(objP, slideNumber, "Description", r, c, ChartName)
                                Exit For
                            End If
                        Next
                        mChart = Nothing
                        n = n + 1
                    Next dRow
                End If
            Next
            ' Saves into the chosen folder under the name "Master Slides"; PowerPoint adds its
            ' default extension.
            objP.SaveAs(FolderBrowserDialog1.SelectedPath & "\Master Slides")
            MsgBox("Master Slides ppt generated at " & FolderBrowserDialog1.SelectedPath)
            objP.Close()
            ' Quits only when no presentation is still open, so a PowerPoint session that has
            ' other decks open is left running.
            If ppt.Presentations.Count = 0 Then ppt.Quit()
        End If
    End Sub
End Module
